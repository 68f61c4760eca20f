' Module-level solvers for fluid outflow formulas and a set of numbered structural and force
' equations. Each solver finds the text box marked "?", computes that unknown from the other
' values, and leaves the number in the private field sum1. The potential_atvejis wrappers read the
' boxes with Val and pass the values to bu or bv, while distans is given an equation number that
' picks its formula. Every solver ends at err_, so error_pro runs after each call whether or not
' an error occurred.
Option Strict Off
Option Explicit On
Partial Module mod_common
    ''' <summary>
    ''' Holds the last solved value for this part of the module. Each branch builds a string with
    ''' CStr, and under Option Strict Off it is converted back to Double. A branch that only shows a
    ''' message leaves the previous value in place.
    ''' </summary>
    Private sum1 As Double
 ''' <summary>
 ''' Solves h_1 = h_2 * Sqrt(2 * h_3 * h_4) for whichever of the first four boxes holds "?"; h_5 is
 ''' not used. For example, h_2 = 0.97, h_3 = 9.81 and h_4 = 2 give 0.97 * Sqrt(39.24) ≈ 6.08.
 ''' Defaults of 1 keep an omitted argument from zeroing a product.
 ''' </summary>
 Public Sub bu(Optional ByVal h_1 As Double = 1, Optional ByVal h_2 As Double = 1, _
            Optional ByVal h_3 As Double = 1, Optional ByVal h_4 As Double = 1, Optional ByVal h_5 As Double = 1)
        ' Any runtime error jumps to err_. Normal flow also falls through to that label, so
        ' error_pro is called in both cases.
        On Error GoTo err_

        With MainForm.DefInstance

            ' The boxes are tested in order and ElseIf stops at the first "?". If several boxes
            ' show "?", only the lowest-numbered one is solved, and if none does, sum1 is
            ' unchanged.
            If .TextBox_equ1.Text = "?" Then
                sum1 = CStr(h_2 * Math.Sqrt(2 * h_3 * h_4))
            ElseIf .TextBox_equ2.Text = "?" Then
                sum1 = CStr(h_1 / Math.Sqrt(2 * h_3 * h_4))
            ElseIf .TextBox_equ3.Text = "?" Then
                ' Squaring both sides isolates the product term: h_3 = h_1² / (h_2² · 2 · h_4). If
                ' the product under Sqrt is negative, Math.Sqrt returns NaN instead of raising an
                ' error.
                sum1 = CStr((h_1 ^ 2) / ((h_2 ^ 2) * 2 * h_4))
            ElseIf .TextBox_equ4.Text = "?" Then
                sum1 = CStr((h_1 ^ 2) / ((h_2 ^ 2) * 2 * h_3))
            End If
        End With
err_:
    error_pro()
End Sub
''' <summary>
''' Solves h_1 = h_2 * h_3 * Sqrt(2 * h_4 * h_5) for the box holding "?". For example, 0.6 * 0.01 *
''' Sqrt(2 * 9.81 * 4) ≈ 0.0531. The two factors in front of the root are interchangeable, so boxes
''' 2 and 3 use the same shape of formula, as do boxes 4 and 5.
''' </summary>
Public Sub bv(Optional ByVal h_1 As Double = 1, Optional ByVal h_2 As Double = 1, _
                Optional ByVal h_3 As Double = 1, Optional ByVal h_4 As Double = 1, Optional ByVal h_5 As Double = 1)
        On Error GoTo err_

        With MainForm.DefInstance

            If .TextBox_equ1.Text = "?" Then
                sum1 = CStr(h_2 * h_3 * Math.Sqrt(2 * h_4 * h_5))
            ElseIf .TextBox_equ2.Text = "?" Then
                sum1 = CStr(h_1 / (h_3 * Math.Sqrt(2 * h_4 * h_5)))
            ElseIf .TextBox_equ3.Text = "?" Then
                sum1 = CStr(h_1 / (h_2 * Math.Sqrt(2 * h_4 * h_5)))
            ElseIf .TextBox_equ4.Text = "?" Then
                sum1 = CStr((h_1 ^ 2) / (h_2 ^ 2 * h_3 ^ 2 * 2 * h_5))
            ElseIf .TextBox_equ5.Text = "?" Then
                sum1 = CStr((h_1 ^ 2) / (h_2 ^ 2 * h_3 ^ 2 * 2 * h_4))
            End If
        End With
err_:
    error_pro()
End Sub

''' <summary>
''' Outlet velocity u = phi * Sqrt(2 * g * h) (boxes u, phi, g, h), solved by bu for the "?" box.
''' The caller's arguments are placeholders: the values are read from the boxes.
''' </summary>
Public Sub potential_atvejis(ByVal h_1 As Double, ByVal h_2 As Double, ByVal h_3 As Double, ByVal h_4 As Double, ByVal h_5 As Double)
    With MainForm.DefInstance
        ' The sub's own parameters are ignored and the values come from the boxes. Val returns 0
        ' for the "?" box, but the branch chosen in bu never reads that argument. Only four values
        ' are passed, so h_5 takes its default.
        bu(Val(.TextBox_equ1.Text), Val(.TextBox_equ2.Text), Val(.TextBox_equ3.Text), Val(.TextBox_equ4.Text))
    End With
End Sub
''' <summary>
''' Outlet volume V = mu * A * Sqrt(2 * g * h) (boxes V, mu, A, g, h), solved by bv for the "?" box.
''' </summary>
Public Sub potential_atvejis2(ByVal h_1 As Double, ByVal h_2 As Double, ByVal h_3 As Double, ByVal h_4 As Double, ByVal h_5 As Double)
    With MainForm.DefInstance
        ' All five boxes are read, matching the five quantities that bv uses.
        bv(Val(.TextBox_equ1.Text), Val(.TextBox_equ2.Text), Val(.TextBox_equ3.Text), Val(.TextBox_equ4.Text), Val(.TextBox_equ5.Text))
    End With
End Sub

''' <summary>
''' distft selects the equation. dis0 through dis6 map in order to boxes 1 to 7, and dis0 is the
''' left-hand side of each equation. Select Case runs only the first Case that matches, and a number
''' with no matching Case leaves sum1 unchanged.
''' </summary>
Public Sub distans(ByVal distft As Integer, _
   Optional ByVal dis0 As Double = 1, _
     Optional ByVal dis1 As Double = 1, _
      Optional ByVal dis2 As Double = 1, _
      Optional ByVal dis3 As Double = 1, _
      Optional ByVal dis4 As Double = 1, _
      Optional ByVal dis5 As Double = 1, _
      Optional ByVal dis6 As Double = 1)


        On Error GoTo err_

        With MainForm.DefInstance
            Select Case distft
                ' Only the left-hand side is solved here. Any other "?" shows a message and leaves
                ' sum1 as it was.
                Case 293 'Paraboliske søyle
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = CStr(dis1 * dis2 * dis3)
                    Else
                        MsgBox("Only Fa is solved for in this equation")
                    End If
                Case 290 'Almindelig søyle
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = CStr(dis1 * dis2 * dis3 + dis1 * dis4 * dis5)
                    Else
                        MsgBox("Only Fa is solved for in this equation")
                    End If
                Case 288 'U-Form, konturperimeter
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses Fa = dis1 + dis2·dis3·dis4; each later branch rearranges it by
                        ' subtracting dis1 and dividing by the other two factors. With 10 + 2·3·4
                        ' the result is 34, and solving box 3 from 34 gives (34 − 10)/(3·4) = 2.
                        sum1 = dis1 + dis2 * dis3 * dis4
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = dis0 - dis2 * dis3 * dis4
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((dis0 - dis1) / (dis3 * dis4))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((dis0 - dis1) / (dis2 * dis4))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr((dis0 - dis1) / (dis2 * dis3))
                    End If
                Case 289 'Skvær For Rundd F Given
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = dis1 + dis2 * dis3 * (dis4 - dis5)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = dis0 - dis2 * dis3 * (dis4 - dis5)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((dis0 - dis1) / (dis3 * (dis4 - dis5)))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((dis0 - dis1) / (dis2 * (dis4 - dis5)))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        ' Boxes 5 and 6 are the two terms of the difference (dis4 − dis5), so each
                        ' adds back or subtracts the quotient. For example, dis0 = 34, dis1 = 10
                        ' and dis2·dis3 = 6 give a difference of 4, so box 5 is dis5 + 4.
                        sum1 = CStr((dis0 - dis1) / (dis2 * dis3) + dis5)
                    ElseIf .TextBox_equ6.Text = "?" Then
                        sum1 = CStr(-(dis0 - dis1) / (dis2 * dis3) + dis4)
                    End If

                Case 290 'Almindelig søyle
                    If .TextBox_equ1.Text = "?" Then
                        sum1 = CStr(dis1 * dis2 * dis3 + dis1 * dis4 * dis5)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((dis0 - dis1 * dis4 * dis5) / (dis2 * dis3))
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((dis0 - dis1 * dis4 * dis5) / (dis1 * dis3))
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((dis0 - dis1 * dis4 * dis5) / (dis1 * dis2))
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr((dis0 - dis1 * dis2 * dis3) / (dis1 * dis5))
                    ElseIf .TextBox_equ6.Text = "?" Then
                        sum1 = CStr((dis0 - dis1 * dis2 * dis3) / (dis1 * dis4))
                    End If

                Case 291 'Buet Bøyle
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses dis0 = dis1 / (1 − dis2/(dis3·dis4)), and box 2 multiplies back by
                        ' the same factor. When dis2 equals dis3·dis4, the Double division by zero
                        ' gives infinity and does not raise an error by itself.
                        sum1 = CStr(dis1 * (1 / (1 - (dis2 / ((dis3 * dis4))))))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(dis0 * (1 - (dis2 / (dis3 * dis4))))
                    ElseIf .TextBox_equ3.Text = "?" Or .TextBox_equ4.Text = "?" Or .TextBox_equ5.Text = "?" Then
                        MsgBox("This variable is not solved for in this equation", MsgBoxStyle.Information)
                        ' For an unknown that has no rearrangement here, sum1 is set to 0
                        ' explicitly rather than left with the previous result.
                        sum1 = CStr(0)
                    End If

                Case 292 'Forhøyet Bøyle
                    If .TextBox_equ1.Text = "?" Then
                        ' Same structure as case 291, but with the factor 1 + (dis2 −
                        ' dis3)/(dis4·dis5), so boxes 2 to 6 are not solved beyond the left-hand
                        ' side.
                        sum1 = CStr(dis1 * (1 / (1 + ((dis2 - dis3) / (dis4 * dis5)))))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(dis0 * (1 + ((dis2 - dis3) / (dis4 * dis5))))
                    ElseIf .TextBox_equ3.Text = "?" Or .TextBox_equ4.Text = "?" Or .TextBox_equ5.Text = "?" Or .TextBox_equ6.Text = "?" Then
                        MsgBox("This variable is not solved for in this equation", MsgBoxStyle.Information)
                        sum1 = CStr(0)
                    End If
                Case 175 'Friksjon
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses dis0 = dis1 / dis2, and the two other branches are the direct
                        ' inversions.
                        sum1 = CStr(dis1 / dis2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(dis0 * dis2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(dis1 / dis0)
                    End If

                Case 176 'Normalkraft
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses dis0 = dis1·dis2 / dis3. Box 4 sits in the denominator, so it is
                        ' dis1·dis2 / dis0.
                        sum1 = CStr(dis1 * dis2 / dis3)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(dis0 * dis3 / dis2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(dis0 * dis3 / dis1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr(dis1 * dis2 / dis0)
                    End If
                Case 177 'Moment ved søyle
                    If .TextBox_equ1.Text = "?" Then
                        ' The result is the average of dis2 and dis4 weighted by dis1 and dis3:
                        ' (dis1·dis2 + dis3·dis4)/(dis1 + dis3). For example, 2, 10, 3 and 20 give
                        ' (20 + 60)/5 = 16. Solving box 3 removes the second term and multiplies
                        ' by the total weight.
                        sum1 = CStr(dis1 * dis2 / (dis1 + dis3) + dis3 * dis4 / (dis1 + dis3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        ' The weights appear in both the numerator and the denominator, so only
                        ' the weighted values are rearranged. Asking for a weight shows this
                        ' message and leaves sum1 unchanged.
                        MsgBox("Only yn+1, xn and xd can be solved for in this equation")
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(((dis0 - (dis3 * dis4 / ((dis1 + dis3)))) * (dis1 + dis3)) / dis1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        MsgBox("Only yn+1, xn and xd can be solved for in this equation")
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr(((dis0 - (dis1 * dis2 / ((dis1 + dis3)))) * (dis1 + dis3)) / dis3)
                    End If

                Case 178 'Maxmoment søyle/bjelke
                    If .TextBox_equ1.Text = "?" Then
                        ' Same formulas and messages as case 177.
                        sum1 = CStr(dis1 * dis2 / (dis1 + dis3) + dis3 * dis4 / (dis1 + dis3))
                    ElseIf .TextBox_equ2.Text = "?" Then
                        MsgBox("Only yn+1, xn and xd can be solved for in this equation")
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(((dis0 - (dis3 * dis4 / ((dis1 + dis3)))) * (dis1 + dis3)) / dis1)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        MsgBox("Only yn+1, xn and xd can be solved for in this equation")
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr(((dis0 - (dis1 * dis2 / ((dis1 + dis3)))) * (dis1 + dis3)) / dis3)
                    End If
                Case 179 'Normalspenning
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses dis0·dis1 = dis2·dis3 + dis4·dis5 + dis6. Each factor is found by
                        ' subtracting the other terms from dis0·dis1 and dividing by its partner,
                        ' and dis6 is the bare remainder.
                        sum1 = CStr((dis2 * dis3 + dis4 * dis5 + dis6) / dis1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((dis2 * dis3 + dis4 * dis5 + dis6) / dis0)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis4 * dis5 - dis6) / dis3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis4 * dis5 - dis6) / dis2)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis2 * dis3 - dis6) / dis5)
                    ElseIf .TextBox_equ6.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis2 * dis3 - dis6) / dis4)
                    ElseIf .TextBox_equ7.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis2 * dis3 - dis4 * dis5))
                    End If
                Case 180 'Moment, punktlast, en side inn. Side 34
                    If .TextBox_equ1.Text = "?" Then
                        ' Uses dis0 = dis1 + dis2, a plain sum with subtraction for either part.
                        sum1 = CStr(dis1 + dis2)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr(dis0 - dis2)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr(dis0 - dis1)
                    End If
                Case 181 'Normalspenning, bøyning
                    If .TextBox_equ1.Text = "?" Then
                        ' Same rearrangements as case 179 without the constant term dis6, so box 7
                        ' is never examined.
                        sum1 = CStr((dis2 * dis3 + dis4 * dis5) / dis1)
                    ElseIf .TextBox_equ2.Text = "?" Then
                        sum1 = CStr((dis2 * dis3 + dis4 * dis5) / dis0)
                    ElseIf .TextBox_equ3.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis4 * dis5) / dis3)
                    ElseIf .TextBox_equ4.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis4 * dis5) / dis2)
                    ElseIf .TextBox_equ5.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis2 * dis3) / dis5)
                    ElseIf .TextBox_equ6.Text = "?" Then
                        sum1 = CStr((dis0 * dis1 - dis2 * dis3) / dis4)
                    End If

            End Select
        End With
err_:
        error_pro()
    End Sub
End Module
