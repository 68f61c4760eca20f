' Solves series, compound and simple interest, annuity, and triangle formulas for whichever
' quantity on MainForm has its equation text box set to "?". Operands come from the shared values
' q0 to q5 and the answer goes to the shared sum1, or to strans1 for the two-root arithmetic case.
' The caller must load the q values and mark the unknown box before calling, and passes intmathder
' to pick the formula family. Within each family the boxes are tested in a fixed order, so the
' first "?" found decides which formula runs. Trigonometric angles are in radians.
Partial Module mod_common

    ''' <summary>
    ''' Selector 0 and 1 are arithmetic term and sum, 2 to 4 are geometric term, finite sum and
    ''' infinite sum, 5 and 6 are permutation and combination counts.
    ''' </summary>
    Sub maths_series(ByVal intmathder As Integer)
        On Error GoTo error_init
        Dim workcomp As Double
        Dim firstpart As Double
        Dim secondpart As Double
        With MainForm.DefInstance
            Select Case intmathder
                Case 0 'arithmetic series
                    If .TextBox_equ1.Text = "?" Then 'solves for the a
                        ' The double minus is addition, so this is q1 + (q2 - 1) * q3; with q1 =
                        ' 2, q2 = 5, q3 = 3 it gives 14.
                        sum1 = CStr(q1 - -(q2 - 1) * q3)
                    ElseIf .TextBox_equ2.Text = "?" Then  'solves for the l
                        sum1 = CStr(q0 - (q2 - 1) * q3)
                    ElseIf .TextBox_equ3.Text = "?" Then  'solves for the d
                        ' Inverts the term formula for the count: with q0 = 14, q1 = 2, q3 = 3 it
                        ' gives 12 / 3 + 1 = 5.
                        sum1 = CStr((q0 - q1) / q3 - -1)
                    ElseIf .TextBox_equ4.Text = "?" Then  'solves for the n
                        sum1 = CStr((q0 - q1) / (q2 - 1))
                    End If
                Case 1 'arithmetic series
                    If .TextBox_equ1.Text = "?" Then 'solves for the a
                        ' Arithmetic sum q2 / 2 * (2 * q1 + (q2 - 1) * q3); with q1 = 2, q2 = 5,
                        ' q3 = 3 it gives 2.5 * 16 = 40.
                        sum1 = CStr(q2 / 2 * (2 * q1 - -(q2 - 1) * q3))
                    ElseIf .TextBox_equ2.Text = "?" Then  'solves for the l
                        sum1 = CStr((q0 * 2 / q2 - (q2 - 1) * q3) / 2)
                    ElseIf .TextBox_equ3.Text = "?" Then  'solves for the d
                        ' The CStr result is converted back to Double on assignment, so firstpart
                        ' holds 2 * q1 - q3 as a number.
                        firstpart = CStr((2 * q1) - q3)
                        ' Solves q3 * n^2 + firstpart * n - 2 * q0 = 0; with q0 = 40, q1 = 2, q3 =
                        ' 3 the discriminant is 1 + 960 = 961 and its root is 31.
                        workcomp = Math.Sqrt(Math.Pow(firstpart, 2) - 4 * q3 * -2 * q0)
                        If workcomp < 0 Then
                            MsgBox("No solution can be found, due to insoluable quadratic equation")
                            strans1 = ""
                        Else
                            ' Both quadratic roots go to strans1 as text, here -5.333 and 5, and
                            ' sum1 is left unchanged in this branch.
                            strans1 = (-firstpart - workcomp) / (2 * q3) & " or  " & (-firstpart + workcomp) / (2 * q3)
                        End If
                    ElseIf .TextBox_equ4.Text = "?" Then  'solves for the n
                        firstpart = q0 * 2 / q2
                        secondpart = firstpart - 2 * q1
                        ' With q0 = 40, q1 = 2, q2 = 5 this is (16 - 4) / 4 = 3.
                        sum1 = CStr(secondpart / (q2 - 1))
                    End If
                Case 2 'geometric series
                    If .TextBox_equ1.Text = "?" Then 'solves for the a
                        ' Geometric term q1 * q3^(q2 - 1); with q1 = 3, q3 = 2, q2 = 4 it gives
                        ' 24.
                        sum1 = CStr(q1 * Math.Pow(q3, q2 - 1))
                    ElseIf .TextBox_equ2.Text = "?" Then  'solves for the l
                        sum1 = CStr(q0 / Math.Pow(q3, q2 - 1))
                    ElseIf .TextBox_equ3.Text = "?" Then  'solves for the r
                        ' Recovers the exponent by logarithms: log(24 / 3) / log(2) + 1 = 4.
                        sum1 = CStr(Math.Log(q0 / q1) / Math.Log(q3) + 1)
                    ElseIf .TextBox_equ4.Text = "?" Then  'solves for the n
                        sum1 = CStr(Math.Pow(q0 / q1, 1 / (q2 - 1)))
                    End If
                Case 3 'finite geometric series
                    If .TextBox_equ1.Text = "?" Then 'solves for the a
                        ' Finite geometric sum; with q1 = 3, q3 = 2, q2 = 4 it gives 3 * (1 - 16)
                        ' / (1 - 2) = 45.
                        sum1 = CStr(q1 * (1 - Math.Pow(q3, q2)) / (1 - q3))
                    ElseIf .TextBox_equ2.Text = "?" Then  'solves for the l
                        sum1 = CStr(q0 * (1 - q3) / (1 - Math.Pow(q3, q2)))
                    ElseIf .TextBox_equ3.Text = "?" Then  'solves for the r
                        ' With q0 = 45, q1 = 3, q3 = 2 the argument is 1 + 15 = 16 and log(16) /
                        ' log(2) = 4; there is no fourth-box branch, so sum1 keeps its earlier
                        ' value then.
                        sum1 = CStr(Math.Log(1 - q0 * (1 - q3) / q1) / Math.Log(q3))
                    End If
                Case 4 'converging geometric series (inifinite)
                    If .TextBox_equ1.Text = "?" Then 'solves for the a
                        ' Infinite sum q1 / (1 - q3); with q1 = 2, q3 = 0.5 it gives 4.
                        sum1 = CStr(q1 / (1 - q3))
                    ElseIf .TextBox_equ2.Text = "?" Then  'solves for the l
                        sum1 = CStr(q0 * (1 - q3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' sum1 is not assigned here, so it keeps whatever value it held before the
                        ' call.
                        MsgBox("Wrong Variable", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Maths")
                    ElseIf .TextBox_equ4.Text = "?" Then  'solves for the n
                        ' Inverts the infinite sum for the ratio: with q0 = 4, q1 = 2 it gives
                        ' 0.5.
                        sum1 = CStr(1 - q1 / q0)
                    End If
                Case 5
                    ' Permutation count q2! / (q2 - q3)!; with q2 = 5, q3 = 2 it is 120 / 6 = 20.
                    ' When q2 equals q3 the loop does not run and workcomp stays 1.
                    secondpart = q2 - q3
                    workcomp = 1
                    For k = 1 To secondpart
                        workcomp = workcomp * k
                    Next
                    sum1 = 1
                    For k = 1 To q2
                        sum1 = sum1 * k
                    Next
                    sum1 = CStr(sum1 / workcomp)
                Case 6
                    ' Combination count q2! / ((q2 - q3)! * q3!), using sum2 for q3!; with q2 = 5,
                    ' q3 = 2 it is 120 / (6 * 2) = 10.
                    secondpart = q2 - q3
                    workcomp = 1
                    For k = 1 To secondpart
                        workcomp = workcomp * k
                    Next
                    sum1 = 1
                    For k = 1 To q2
                        sum1 = sum1 * k
                    Next
                    sum2 = 1
                    For k = 1 To q3
                        sum2 = sum2 * k
                    Next
                    sum1 = CStr(sum1 / (workcomp * sum2))
            End Select
        End With
' Normal completion falls through into this label, so error_pro runs after every calculation as
' well as after a runtime error; only the Exit Sub paths skip it.
error_init:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Selector 0 is compound growth, 1 is simple interest, 2 and 3 add a periodic payment q4 that
    ''' is subtracted or added.
    ''' </summary>
    Sub maths_interest(ByVal intmathder As Integer)
        On Error GoTo error_init
        Dim firstpart As Double
        Dim secondpart As Double
        Dim thirdpart As Double
        With MainForm.DefInstance
            Select Case intmathder
                Case 0
                    If .TextBox_equ1.Text = "?" Then 'solve for the terminal value or future value
                        ' q1 * (1 + q3)^q2; with q1 = 1000, q3 = 0.1, q2 = 2 it gives 1210.
                        sum1 = q1 * Math.Pow(1 + q3, q2)
                    ElseIf .TextBox_equ3.Text = "?" Then  'solving for the interest rate
                        firstpart = q0 / q1
                        ' The base-10 logs cancel in the ratio below, so the result is log(q0 /
                        ' q1) / log(1 + q3), the exponent: log(1.21) / log(1.1) = 2.
                        secondpart = Math.Log(firstpart) / Math.Log(10)
                        thirdpart = Math.Log(1 + q3) / Math.Log(10)
                        sum1 = secondpart / thirdpart
                    ElseIf .TextBox_equ2.Text = "?" Then  'solving for the initial value
                        sum1 = q0 / Math.Pow(1 + q3, q2)
                    ElseIf .TextBox_equ4.Text = "?" Then  'solving for the time period
                        firstpart = q0 / q1
                        ' Takes the q2-th root of the growth ratio: 1.21^(1 / 2) - 1 = 0.1.
                        sum1 = Math.Pow(firstpart, 1 / q2) - 1
                    End If
                Case 1
                    If .TextBox_equ1.Text = "?" Then 'solve for the terminal value or future value
                        ' With q1 = 1000, q3 = 0.05, q2 = 4 it gives 1000 * 1.2 = 1200.
                        sum1 = q1 * (1 + q3 * q2)
                    ElseIf .TextBox_equ3.Text = "?" Then  'solving for the interest rate
                        ' With q0 = 1200 and q1 = 1000 it gives 0.2 / q3, so 0.2 / 0.05 = 4.
                        sum1 = ((q0 / q1) - 1) / q3
                    ElseIf .TextBox_equ2.Text = "?" Then  'solving for the initial value
                        sum1 = q0 / (1 + q3 * q2)
                    ElseIf .TextBox_equ4.Text = "?" Then  'solving for the time period
                        sum1 = ((q0 / q1) - 1) / q2
                    End If
                Case 2
                    If .TextBox_equ1.Text = "?" Then 'solve for the terminal value when annuity is due
                        ' (1 + q3 - 1) is just q3, so the payment term is q4 * (1 + q3) * ((1 +
                        ' q3)^q2 - 1) / q3, a growth with payments made at the start of each
                        ' period.
                        sum1 = q1 * Math.Pow(1 + q3, q2) - q4 * (1 + q3) * ((Math.Pow(1 + q3, q2) - 1) / (1 + q3 - 1))
                    ElseIf .TextBox_equ5.Text = "?" Then  'solving for the present value
                        ' Rearranges the same equation to isolate q4.
                        sum1 = (q1 * Math.Pow(1 + q3, q2) - q0) * (1 + q3 - 1) / ((Math.Pow(1 + q3, q2) - 1) * (1 + q3))
                    ElseIf .TextBox_equ3.Text = "?" Then  'solving for the interest rate
                        ' Multiplying the equation through by q3 gives q4(1 + q3) - q0 * q3 = (1 +
                        ' q3)^q2 * (q4(1 + q3) - q1 * q3), so the log of this ratio over log(1 +
                        ' q3) returns q2.
                        firstpart = q4 * (1 + q3) - q0 * (1 + q3 - 1)
                        secondpart = q4 * (1 + q3) - q1 * (1 + q3 - 1)
                        thirdpart = firstpart / secondpart
                        sum1 = Math.Log(thirdpart) / Math.Log(10)
                        sum1 = sum1 / (Math.Log(1 + q3) / Math.Log(10))
                    ' This pair is tested last, so a "?" in an earlier box in the chain is solved
                    ' first even if box 2 or 4 also holds "?".
                    ElseIf .TextBox_equ4.Text = "?" Or .TextBox_equ2.Text = "?" Then  'solving for the time period or the cash flow
                        MsgBox("Cannot solve", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Maths")
                        sum1 = 0
                    End If
                Case 3
                    If .TextBox_equ1.Text = "?" Then 'solve for the terminal value when annuity is regular
                        ' Same as the case above, but the payment growth is added instead of
                        ' subtracted.
                        sum1 = q1 * Math.Pow(1 + q3, q2) + q4 * (1 + q3) * ((Math.Pow(1 + q3, q2) - 1) / (1 + q3 - 1))
                    ElseIf .TextBox_equ5.Text = "?" Then  'solving for the present value
                        sum1 = (q0 - q1 * Math.Pow(1 + q3, q2)) * (1 + q3 - 1) / ((Math.Pow(1 + q3, q2) - 1) * (1 + q3))
                    ElseIf .TextBox_equ3.Text = "?" Then  'solving for the interest rate
                        ' The sign of the q4 term is reversed, giving the ratio (q0 * q3 + q4(1 +
                        ' q3)) / (q1 * q3 + q4(1 + q3)) = (1 + q3)^q2.
                        firstpart = q0 * (1 + q3 - 1) - (-q4 * (1 + q3))
                        secondpart = q1 * (1 + q3 - 1) - (-q4 * (1 + q3))
                        thirdpart = firstpart / secondpart
                        sum1 = Math.Log(thirdpart) / Math.Log(10)
                        sum1 = sum1 / (Math.Log(1 + q3) / Math.Log(10))
                    ElseIf .TextBox_equ4.Text = "?" Or .TextBox_equ2.Text = "?" Then  'solving for the time period or the cash flow
                        MsgBox("Cannot solve", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Maths")
                        sum1 = 0
                    End If
            End Select
        End With

error_init:
        Call error_pro()

    End Sub

    ''' <summary>
    ''' q3, q4 and q5 act as sides with q0, q1 and q2 as the angles opposite them; selector 0 uses
    ''' the cosine rule, 1 the sine rule, 2 and 3 area formulas.
    ''' </summary>
    Sub maths_tri(ByVal intmathder As Integer)
        On Error GoTo error_init
        Dim w, x, b, c, d As Double
        With MainForm.DefInstance
            Select Case intmathder
                Case 0
                    If .TextBox_equ1.Text = "?" Then
                        ' d is the cosine of the angle opposite q3, and atan(-d / sqrt(1 - d^2)) +
                        ' pi / 2 equals arccos(d); with all three sides 1, d = 0.5 and the result
                        ' is about 1.0472.
                        d = (q3 ^ 2 - q4 ^ 2 - q5 ^ 2) / (-2 * q4 * q5)   ' q3 is the oppsite side
                        sum1 = Math.Atan(-d / Math.Sqrt(-d * d + 1)) + 2 * Math.Atan(1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        d = (-(q3 ^ 2) + q4 ^ 2 - q5 ^ 2) / (-2 * q3 * q5)
                        sum1 = Math.Atan(-d / Math.Sqrt(-d * d + 1)) + 2 * Math.Atan(1)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        d = (-(q3 ^ 2) - q4 ^ 2 + q5 ^ 2) / (-2 * q4 * q3)
                        sum1 = Math.Atan(-d / Math.Sqrt(-d * d + 1)) + 2 * Math.Atan(1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' A value of zero or less counts as not supplied, and the first known pair
                        ' of sides plus angle in this order decides the formula.
                        If Val(q4) > 0 And Val(q5) > 0 And Val(q2) > 0 Then
                            b = -2 * Val(q4) * Math.Cos(Val(q2))
                            c = (Math.Pow(Val(q4), 2) - Math.Pow(Val(q5), 2))
                            ' Solves s^2 + b * s + c = 0 from the cosine rule for the unknown side
                            ' next to angle q2, keeping only the + root; with q4 = 3, q5 = 4,
                            ' cos(q2) = 0.6 it gives b = -3.6, c = -7 and w = (3.6 + 6.4) / 2 = 5.
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        ElseIf Val(q4) > 0 And Val(q5) > 0 And Val(q1) > 0 Then
                            b = -2 * Val(q5) * Math.Cos(Val(q1))
                            c = (Math.Pow(Val(q5), 2) - Math.Pow(Val(q4), 2))
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        ElseIf Val(q4) > 0 And Val(q5) > 0 And Val(q0) > 0 Then
                            ' When the known angle lies between the two known sides, the cosine
                            ' rule gives the third side directly.
                            sum1 = Math.Sqrt(q4 ^ 2 + q5 ^ 2 - 2 * q4 * q5 * Math.Cos(q0))
                        Else
                            MsgBox("Incorrect information has been specified ! Check information and retry !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                            Exit Sub
                        End If
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' Same quadratic method with q3 as the known side next to the angle.
                        If Val(q3) > 0 And Val(q5) > 0 And Val(q2) > 0 Then
                            b = -2 * Val(q3) * Math.Cos(Val(q2))
                            c = (Math.Pow(Val(q3), 2) - Math.Pow(Val(q5), 2))
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        ElseIf Val(q3) > 0 And Val(q5) > 0 And Val(q1) > 0 Then
                            ' The angle q1 lies between q3 and q5 here, so no quadratic is needed.
                            sum1 = Math.Sqrt(q3 ^ 2 + q5 ^ 2 - 2 * q3 * q5 * Math.Cos(q1))
                        ElseIf Val(q3) > 0 And Val(q5) > 0 And Val(q0) > 0 Then
                            b = -2 * Val(q5) * Math.Cos(Val(q0))
                            c = (Math.Pow(Val(q5), 2) - Math.Pow(Val(q3), 2))
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        Else
                            MsgBox("Incorrect information has been specified ! Check information and retry !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                            Exit Sub
                        End If
                    ElseIf .TextBox_equ6.Text = "?" Then
                        ' Third-side cases follow the same three patterns as the two blocks above.
                        If Val(q4) > 0 And Val(q3) > 0 And Val(q1) > 0 Then
                            b = -2 * Val(q3) * Math.Cos(Val(q1))
                            c = (Math.Pow(Val(q3), 2) - Math.Pow(Val(q4), 2))
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        ElseIf Val(q4) > 0 And Val(q3) > 0 And Val(q2) > 0 Then
                            sum1 = Math.Sqrt(q3 ^ 2 + q4 ^ 2 - 2 * q4 * q3 * Math.Cos(q2))
                        ElseIf Val(q3) > 0 And Val(q4) > 0 And Val(q0) > 0 Then
                            b = -2 * Val(q4) * Math.Cos(Val(q0))
                            c = (Math.Pow(Val(q4), 2) - Math.Pow(Val(q3), 2))
                            w = (-b + Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            x = (-b - Math.Sqrt(Math.Pow(b, 2) - 4 * c)) / 2
                            sum1 = w
                        Else
                            MsgBox("Incorrect information has been specified ! Check information and retry !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                            Exit Sub
                        End If
                    End If
                Case 1
                    If .TextBox_equ1.Text = "?" Then
                        If Val(q1) > 0 And Val(q3) > 0 And Val(q4) > 0 Then
                            d = Math.Sin(q1) * q3 / q4
                            ' The test is true when d^2 >= 1; at exactly 1 the arcsine form below
                            ' would divide by zero, so both that and an impossible sine are
                            ' rejected.
                            If -d * d <= -1 Then
                                MsgBox("Solution can not be found for the values specified, Adjust values and try again", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                                Exit Sub
                            Else
                                ' atan(d / sqrt(1 - d^2)) is arcsin(d), which is always between
                                ' -pi / 2 and pi / 2, so only the acute candidate angle is
                                ' returned; with q1 = pi / 6 and q3 = q4 it gives pi / 6.
                                sum1 = Math.Atan((d) / (Math.Sqrt(-d * d + 1)))
                            End If
                        ElseIf Val(q2) > 0 And Val(q3) > 0 And Val(q5) > 0 Then
                            d = Math.Sin(q2) * q3 / q5
                            If -d * d <= -1 Then
                                MsgBox("Solution can not be found for the values specified, Adjust values and try again", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                                Exit Sub
                            Else
                                sum1 = Math.Atan((d) / (Math.Sqrt(-d * d + 1)))
                            End If
                        Else
                            MsgBox("Incorrect information has been specified ! Check information and retry !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                            Exit Sub
                        End If
                    ElseIf .TextBox_equ2.Text = "?" Then
                        If Val(q0) > 0 And Val(q3) > 0 And Val(q4) > 0 Then
                            d = Math.Sin(q0) * q4 / q3
                            If -d * d <= -1 Then
                                MsgBox("Solution can not be found for the values specified, Adjust values and try again", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                                Exit Sub
                            Else
                                sum1 = Math.Atan(d / Math.Sqrt(-d * d + 1))
                            End If
                        ElseIf Val(q2) > 0 And Val(q5) > 0 And Val(q4) > 0 Then
                            d = Math.Sin(q2) * q4 / q5
                            If -d * d <= -1 Then
                                MsgBox("Solution can not be found for the values specified, Adjust values and try again", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                                Exit Sub
                            Else
                                sum1 = Math.Atan(d / Math.Sqrt(-d * d + 1))
                            End If
                        Else
                            MsgBox("Incorrect information has been specified ! Check information and retry !", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Triangle")
                            Exit Sub
                        End If
                    ElseIf .TextBox_equ3.Text = "?" Then
                        ' Unlike the branches above, there is no range test, and Math.Asin returns
                        ' NaN when the argument lies outside -1 to 1.
                        sum1 = Math.Asin(Math.Sin(q0) * q5 / q3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        ' Sine rule for side q3, opposite q0, from side q4 and its opposite angle
                        ' q1.
                        sum1 = q4 * Math.Sin(q0) / Math.Sin(q1)
                    End If
                Case 2
                    ' Half the product of the two values, as in the area of a right triangle from
                    ' its two legs.
                    sum1 = 0.5 * Val(q0) * Val(q1)
                Case 3
                    ' Area from two sides and the angle between them; with 3, 4 and pi / 2 it
                    ' gives 6.
                    sum1 = 0.5 * Val(q0) * Val(q1) * Math.Sin(q2)
            End Select

        End With

' Reached by fall-through after each calculation as well as after a runtime error; the message-box
' branches leave by Exit Sub and skip it.
error_init:
        Call error_pro()
    End Sub


End Module
