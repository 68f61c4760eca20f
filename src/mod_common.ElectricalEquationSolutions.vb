' Solves one chosen equation for whichever of its quantities the user marked as unknown, and
' leaves the answer as text in the shared variable sum1. The caller passes a code in heat_ans that
' selects the equation. Within it, the first entry box on MainForm whose text is exactly "?"
' decides which rearrangement runs. Known values come from three places: the boxes themselves
' through CDbl, the shared q0–q5 values, or the optional h_1–h_6 arguments. Cases that read q or h
' values depend on the caller having filled those with the current box values beforehand. Several
' cases also label the answer row on frmsolutions, and a few hand off to potential_atvejis or
' potential_atvejis2 instead of computing here.
Option Strict Off
Option Explicit On
Imports MSFlexGridLib
Imports System.Math
Partial Module mod_common

	''' <summary>
	''' Each h_k stands for entry box k; for example, case 53 solves box 1 from h_2, h_3 and h_4.
	''' Every h_k defaults to 1, so a caller that omits them makes the h-based cases compute with
	''' ones. The shared q values follow a different offset: qN is used where box N+1 is an input,
	''' and q0 stands for box 1. Only one unknown is solved per call, and the result goes to sum1
	''' rather than being returned.
	''' </summary>
	Public Sub elect_equs_solutions(ByVal heat_ans As Integer, Optional ByVal h_1 As Double = 1, Optional ByVal h_2 As Double = 1, Optional ByVal h_3 As Double = 1, Optional ByVal h_4 As Double = 1, Optional ByVal h_5 As Double = 1, Optional ByVal h_6 As Double = 1)
        ' Any runtime error, such as CDbl failing on empty or non-numeric box text, jumps straight
        ' to err_proc, and the remaining branches are skipped.
        On Error GoTo err_proc
        ' Every .TextBox_equN reference below reads the default MainForm instance. Only the box
        ' being solved for may hold "?", because all the other boxes it reads are parsed as
        ' numbers.
        With MainForm.DefInstance
            ' A code that matches no Case does nothing, and sum1 keeps whatever value it held
            ' before the call. Inside each case, the If/ElseIf chain tests box 1 first. If several
            ' boxes hold "?", the lowest-numbered one is solved and the rest are ignored. If none
            ' does, sum1 is left untouched except in cases with an Else branch.
            Select Case heat_ans
                ' Box 1 equals 2π·q1·q2·q3 divided by ln(q4/q5). Only boxes 1 to 3 can be solved.
                ' Example: q1 = q2 = q3 = 1, with q4/q5 = e, gives ln = 1 and a result of 2π ≈
                ' 6.283.
                Case 274
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(2 * pi * q1 * q2 * (q3 / System.Math.Log(q4 / q5)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(q0 / (2 * pi * q2 * (q3 / System.Math.Log(q4 / q5))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q0 / (2 * pi * q1 * (q3 / System.Math.Log(q4 / q5))))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        ' Style 64 shows the information icon. Setting sum1 to "0" makes the
                        ' caller see a defined value instead of a stale one.
                        MsgBox("The Variable R2 is not solved for", 64)
                        sum1 = CStr(0)
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        MsgBox("The Variable R1 is not solved for", 64)
                        sum1 = CStr(0)
                    End If
                ' Keeps h_1·h_4 = h_2·h_3, and each branch isolates one factor. Example: h_2 = 6,
                ' h_3 = 4, h_4 = 3 gives h_1 = 8; solving box 2 from h_1 = 8, h_4 = 3, h_3 = 4
                ' gives 6 back.
                Case 53
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(h_2 * h_3 / h_4)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(h_1 * h_4 / h_3)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(h_1 * h_4 / h_2)
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(h_2 * h_3 / h_1)
                    End If
                ' Keeps box1·box5 = box2·box3·box4, reading the boxes directly. Example: boxes 2,
                ' 3, 4, 5 = 3, 2, 4, 6 give box 1 = 24/6 = 4.
                Case 273
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ5.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ2.Text)))
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ1.Text))
                    End If
                ' Keeps q0 = √3·q1·q2·cos(q3), where q3 is passed to Cos as an angle in radians.
                ' In the label text, "@" stands for the angle.
                Case 272
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        ' Each branch names the solved quantity in the answer row before computing.
                        ' Math.Cos takes radians. With q1 = 400, q2 = 10 and q3 = 0 the result is
                        ' 1.732 * 4000 ≈ 6928.2.
                        frmsolutions.DefInstance.lab_ans_1.Text = "P ="
                        sum1 = CStr(Math.Sqrt(3) * q1 * q2 * System.Math.Cos(q3))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "V ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q2 * System.Math.Cos(q3)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "I ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q1 * System.Math.Cos(q3)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        ' This branch returns the ratio q0/(√3·q1·q2), which is the cosine value
                        ' itself, not an angle. Example: q0 = 6928.2, q1 = 400, q2 = 10 gives 1.0.
                        frmsolutions.DefInstance.lab_ans_1.Text = "cos(@) ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q1 * q2))
                    End If
                ' Same structure as case 272, but with Sin in place of Cos. The fourth branch
                ' returns the sine value q0/(√3·q1·q2), not an angle.
                Case 271
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "P ="
                        sum1 = CStr(Math.Sqrt(3) * q1 * q2 * System.Math.Sin(q3))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "V ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q2 * System.Math.Sin(q3)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "I ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q1 * System.Math.Sin(q3)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "sin(@) ="
                        sum1 = CStr(q0 / (Math.Sqrt(3) * q1 * q2))
                    End If
                ' Relates box 1 to box 2 by a factor of √3. Example: q1 = 10 gives 17.32 for box
                ' 1, and q0 = 17.32 gives about 10 for box 2.
                Case 270
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "I ="
                        sum1 = CStr(q1 * Math.Sqrt(3))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Iph ="
                        sum1 = CStr(q0 / Math.Sqrt(3))
                    End If
                ' Keeps q0 = 0.5·q1²·q2/q3. Example: q1 = 2, q2 = 3, q3 = 6 gives 0.5·4·3/6 = 1.
                ' The B branch takes a square root, so a negative q0·q3/q2 yields NaN rather than
                ' raising an error.
                Case 251
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Fm ="
                        sum1 = CStr(0.5 * q1 ^ 2 * q2 / q3)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "B ="
                        ' Reverses the Fm formula. With q0 = 1, q3 = 6, q2 = 3 this gives √(6/1.5)
                        ' = 2.
                        sum1 = CStr(System.Math.Sqrt((q0 * q3 / (0.5 * q2))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "A ="
                        sum1 = CStr(q0 * q3 / (0.5 * q1 ^ 2))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Uo ="
                        sum1 = CStr(0.5 * (q1 ^ 2) * q2 / q0)
                    End If
                ' Same √3 scaling as case 270, applied between box 1 and box 2. Example: q1 = 230
                ' gives about 398.4.
                Case 267
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "V ="
                        sum1 = CStr(q1 * Math.Sqrt(3))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Vph ="
                        sum1 = CStr(q0 / Math.Sqrt(3))
                    End If
                ' Boxes 1 and 2 are equal in this relation, so each branch copies the other known
                ' value unchanged.
                Case 268
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "I ="
                        sum1 = CStr(q1)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Iph ="
                        sum1 = CStr(q0)
                    End If
                ' Like case 268, the two quantities are equal, so each branch copies the other
                ' known value.
                Case 269
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "V ="
                        sum1 = CStr(q1)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Vph ="
                        sum1 = CStr(q0)
                    End If
                ' Keeps box1 = box2·box3². Example: 5 and 2 give 20, and solving box 3 back gives
                ' √(20/5) = 2. If box 1 and box 2 differ in sign, Math.Sqrt returns NaN.
                Case 41
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 2))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / ((CDbl(.TextBox_equ3.Text) ^ 2)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text)))
                    End If
                ' Example: box 2 = 3 and box 3 = 4 give 9·4 = 36, and solving box 2 back gives
                ' √(36/4) = 3.
                Case 264, 266
                    ' Here the current is the second box: equ1 = equ2^2 * equ3.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ2.Text) ^ 2) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) ^ 2))
                    End If

                ' Keeps box1 = box2²/box3. Example: box 2 = 10 and box 3 = 5 give 20; solving box
                ' 2 back gives √(20·5) = 10.
                Case 42, 245
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ2.Text)) ^ 2) / (CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ2.Text)) ^ 2) / (CDbl(.TextBox_equ1.Text)))
                    End If
                ' Keeps box1 = 0.5·box2·box3². Example: box 2 = 2 and box 3 = 3 give 9; box 2 back
                ' is 9·2/9 = 2.
                Case 43
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(0.5 * CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text)) ^ 2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 2 / (CDbl(.TextBox_equ3.Text) ^ 2))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt((CDbl(.TextBox_equ1.Text) * 2 / CDbl(.TextBox_equ2.Text))))
                    End If
                ' Keeps box1 = box2·box3. Cases 45, 46, 50 and the group at case 40 use the same
                ' three rearrangements. A zero divisor in the division branches gives an infinite
                ' or undefined result instead of a runtime error, because these are Double
                ' operations.
                Case 44
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text))
                    End If
                Case 45
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text))
                    End If
                Case 46
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text))
                    End If
                ' Box 1 = 1/(2π·box2·box3). The relation is symmetric, so every branch has the
                ' same shape with the other two boxes. Example: 1000 and 1E-6 give 1/(2π·0.001) ≈
                ' 159.15.
                Case 47
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(1 / (2 * pi * CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(1 / (2 * pi * CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(1 / (2 * pi * CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ2.Text)))
                    End If
                ' Same relation as case 43. Without the extra parentheses, ^ still binds before *
                ' and /, so box 3 is squared first and the results match.
                Case 48, 250
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(0.5 * CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) ^ 2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 2 / CDbl(.TextBox_equ3.Text) ^ 2)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt((CDbl(.TextBox_equ1.Text) * 2 / CDbl(.TextBox_equ2.Text))))
                    End If
                ' Keeps box1 = box2/box3. Example: 12 and 4 give 3; solving box 3 gives 12/3 = 4.
                Case 49
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) / CDbl(.TextBox_equ1.Text))
                    End If
                Case 50
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text))
                    End If
                ' Keeps box1 = 2π·box2·box3. Example: 50 and 0.1 give about 31.416.
                Case 51
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(2 * pi * CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (2 * pi * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (2 * pi * CDbl(.TextBox_equ2.Text)))
                    End If
                ' Box 1 = 1/(2π·√(box2·box3)). Each inverse squares 1/(2π·box1) and divides by the
                ' remaining box. Example: 1E-3 and 1E-6 give about 5033.
                Case 52
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(1 / (2 * pi * Math.Sqrt(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr((1 / (2 * pi * CDbl(.TextBox_equ1.Text))) ^ 2 / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((1 / (2 * pi * CDbl(.TextBox_equ1.Text))) ^ 2 / CDbl(.TextBox_equ2.Text))
                    End If
                ' Shares the box1 = box2·box3 rearrangements with case 44 for all seven codes.
                Case 40, 247, 253, 254, 259, 261, 262

                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text))
                    End If


                ' Keeps q0 = q1²·q2·q3. Example: q1 = 2, q2 = 3, q3 = 5 gives 60, and box 2 back
                ' is √(60/15) = 2.
                Case 34
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 ^ 2 * q3 * q2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(System.Math.Sqrt((q0 / (q2 * q3))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q0 / (q1 ^ 2 * q3))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(q0 / (q1 ^ 2 * q2))
                    End If
                ' Keeps q0 = q1²·q3/q2. Example: q1 = 2, q2 = 3, q3 = 6 gives 8. The box 3 branch
                ' gives 4·6/8 = 3, and the box 4 branch gives 8·3/4 = 6.
                Case 35
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 ^ 2 * q3 / q2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(System.Math.Sqrt((q0 * q2 / q3)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q1 ^ 2 * q3 / q0)
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(q0 * q2 / q1 ^ 2)
                    End If
                ' Keeps q0 = q1·q2·q3 for all five codes. Each branch divides q0 by the two known
                ' factors.
                Case 36, 252, 255, 256, 257
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 * q2 * q3)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(q0 / (q2 * q3))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q0 / (q1 * q3))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(q0 / (q1 * q2))
                    End If
                ' Subtracting a negated value is addition here, so box 1 = box2·box3/(box2 +
                ' box3). Example: 6 and 3 give 18/9 = 2; solving box 2 gives 3·2/(3 − 2) = 6.
                ' Equal values in the two boxes of a difference make the denominator zero.
                Case 37
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ2.Text) - (-(CDbl(.TextBox_equ3.Text)))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ3.Text) - CDbl(.TextBox_equ1.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ1.Text)))
                    End If
                ' Keeps box1 = box2·box4/(box4 + box3). Example: box 2 = 10, box 3 = 1, box 4 = 4
                ' give 8. Each inverse recovers its input: box 2 = 8·5/4 = 10, box 3 = (40 − 32)/8
                ' = 1, box 4 = 8·1/(10 − 8) = 4.
                Case 38
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text) / (CDbl(.TextBox_equ4.Text) - (-(CDbl(.TextBox_equ3.Text)))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) - (-(CDbl(.TextBox_equ3.Text)))) / CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text)) - (CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ4.Text))) / CDbl(.TextBox_equ1.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ1.Text)))
                    End If
                ' Keeps box1 = box2·box3/(box4 + box3). Example: box 2 = 10, box 3 = 4, box 4 = 1
                ' give 8. Solving box 3 gives 8·1/2 = 4, and solving box 4 gives (40 − 32)/8 = 1.
                Case 39
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ4.Text) - (-(CDbl(.TextBox_equ3.Text)))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) - (-(CDbl(.TextBox_equ3.Text)))) / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ4.Text) / (CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ1.Text)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) - CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ3.Text)) / CDbl(.TextBox_equ1.Text))
                    End If
                ' Keeps q0 = q1/q2. Example: q1 = 12 and q2 = 4 give 3; solving box 3 gives 12/3 =
                ' 4. Case 32 repeats these three rearrangements.
                Case 33, 242, 248, 260
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 / q2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(q0 * q2)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q1 / q0)
                    End If

                ' Codes 1 and 3 call potential_atvejis with all five arguments set to 1. Codes 2
                ' and 5 call potential_atvejis2 the same way. Nothing in these cases assigns sum1
                ' here.
                Case 1
                    Call potential_atvejis(1, 1, 1, 1, 1)

                Case 2
                    Call potential_atvejis2(1, 1, 1, 1, 1)
                Case 3
                    Call potential_atvejis(1, 1, 1, 1, 1)
                Case 4
                    ' Keeps box1 = 2·√(box2·box3). Example: 4 and 9 give 12, and box 2 back is
                    ' 144/(4·9) = 4.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(2 * Math.Sqrt(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) ^ 2 / (4 * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) ^ 2 / (4 * CDbl(.TextBox_equ2.Text)))
                    End If
                Case 5
                    Call potential_atvejis2(1, 1, 1, 1, 1)

                Case 6
                    ' Keeps box1 = box2·box3·box4, reading the boxes directly instead of the q
                    ' values.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text)))
                    End If

                Case 7

                    ' Box 1 = (2/3)·box2·box3·√(2·box4)·(box6^1.5 − box5^1.5), where / always
                    ' yields a Double. Example: box 2 = 1, box 3 = 1, box 4 = 2, box 5 = 0, box 6
                    ' = 1 gives 2/3·2 ≈ 1.333. A "?" in boxes 4 to 6 matches no branch, so sum1 is
                    ' left unchanged.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(2 / 3 * CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * CDbl(.TextBox_equ4.Text)) * (CDbl(.TextBox_equ6.Text) ^ (3 / 2) - CDbl(.TextBox_equ5.Text) ^ (3 / 2)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 3 / 2 / (CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * CDbl(.TextBox_equ4.Text)) * (CDbl(.TextBox_equ6.Text) ^ (3 / 2) - CDbl(.TextBox_equ5.Text) ^ (3 / 2))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 3 / 2 / (CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * CDbl(.TextBox_equ4.Text)) * (CDbl(.TextBox_equ6.Text) ^ (3 / 2) - CDbl(.TextBox_equ5.Text) ^ (3 / 2))))
                    End If
                Case 8
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        ' "- -(x)/y" applies unary minus first, so it adds box5/box6. Box 1 =
                        ' box2·√(2·(box3·box4 + box5/box6)). Example: 1, 2, 4, 2, 2 gives √18 ≈
                        ' 4.243.
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text) - -(CDbl(.TextBox_equ5.Text)) / CDbl(.TextBox_equ6.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / Math.Sqrt(2 * (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text) - -(CDbl(.TextBox_equ5.Text)) / CDbl(.TextBox_equ6.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        ' Reverses the box 1 formula: (box1²/box2²/2 − box5/box6)/box4. With the
                        ' example above this gives (9 − 1)/4 = 2 for box 3.
                        sum1 = CStr((CDbl(.TextBox_equ1.Text) ^ 2 / CDbl(.TextBox_equ2.Text) ^ 2 / 2 - (CDbl(.TextBox_equ5.Text) / CDbl(.TextBox_equ6.Text))) / CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ1.Text) ^ 2 / CDbl(.TextBox_equ2.Text) ^ 2 / 2 - (CDbl(.TextBox_equ5.Text) / CDbl(.TextBox_equ6.Text))) / CDbl(.TextBox_equ3.Text))
                    End If
                Case 9
                    ' Same form as case 8 with an extra factor from box 3. The remaining inputs
                    ' move up one box, so the added term is box6/box7.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text) - -(CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text) - -(CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text) - -(CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))) ^ 2 / 2 - (CDbl(.TextBox_equ6.Text) / CDbl(.TextBox_equ7.Text))) / CDbl(.TextBox_equ5.Text))
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))) ^ 2 / 2 - (CDbl(.TextBox_equ6.Text) / CDbl(.TextBox_equ7.Text))) / CDbl(.TextBox_equ4.Text))
                    End If
                Case 10
                    ' Box 1 = box2·√(2·box3/box4). Example: 1, 8, 1 gives 4. The inverses give box
                    ' 3 = (4/1)²·1/2 = 8 and box 4 = 2·8/16 = 1.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / Math.Sqrt(2 * (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text)) ^ 2 * CDbl(.TextBox_equ4.Text) / 2)
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(2 * CDbl(.TextBox_equ3.Text) / (CDbl(.TextBox_equ1.Text) / CDbl(.TextBox_equ2.Text)) ^ 2)
                    End If
                Case 11
                    ' Same as case 10 with box 3 as an extra factor, so boxes 4 and 5 take the
                    ' roles of boxes 3 and 4 there.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ5.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ3.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ5.Text)))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ5.Text)))))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))) ^ 2) * CDbl(.TextBox_equ5.Text) / 2)
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ4.Text) * 2 / ((CDbl(.TextBox_equ1.Text) / (CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text))) ^ 2))
                    End If
                Case 12
                    ' Box 1 = box2/√(1 − (box3/box4)⁴)·√(2·(box5 − box6)/box7). Example: 1, 1, 2,
                    ' 10, 2, 1 gives 4/0.9682 ≈ 4.131.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) / Math.Sqrt(1 - (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text)) ^ 4) * Math.Sqrt(2 * (CDbl(.TextBox_equ5.Text) - CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * Math.Sqrt(1 - (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text)) ^ 4) / Math.Sqrt(2 * (CDbl(.TextBox_equ5.Text) - CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))
                    Else
                        MsgBox("Only Vb & Cv can be solved for !")
                    End If
                ' Uses the same formula and the same two solvable boxes as case 12, with different
                ' text in the message.
                Case 13
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) / Math.Sqrt(1 - (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text)) ^ 4) * Math.Sqrt(2 * (CDbl(.TextBox_equ5.Text) - CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * Math.Sqrt(1 - (CDbl(.TextBox_equ3.Text) / CDbl(.TextBox_equ4.Text)) ^ 4) / Math.Sqrt(2 * (CDbl(.TextBox_equ5.Text) - CDbl(.TextBox_equ6.Text)) / CDbl(.TextBox_equ7.Text)))
                    Else
                        MsgBox("Only Uo & Cv can be solved for !")
                    End If
                Case 14
                    ' Keeps box1 = π/4·box2²·box3. Example: 2 and 10 give about 31.416, and box 2
                    ' back is √(31.416·4/(π·10)) = 2.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr((pi / 4) * ((CDbl(.TextBox_equ2.Text) ^ 2) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt(CDbl(.TextBox_equ1.Text) * 4 / (pi * CDbl(.TextBox_equ3.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 4 / (pi * CDbl(.TextBox_equ2.Text) ^ 2))
                    End If
                Case 15

                    ' Only this branch parses with Val. Val reads leading digits with a period as
                    ' the decimal mark and returns 0 for text it cannot read. CDbl, used
                    ' elsewhere, follows the current culture and raises an error on unreadable
                    ' text.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(pi / 4 * (Val(.TextBox_equ2.Text) ^ 2) * Val(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(Math.Sqrt(CDbl(.TextBox_equ1.Text) * 4 / (pi * CDbl(.TextBox_equ3.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 4 / (pi * CDbl(.TextBox_equ2.Text) ^ 2))
                    End If


                Case 16
                    ' Keeps box1 = box2 − box3. Example: 10 and 3 give 7; solving box 2 gives 7 +
                    ' 3 = 10.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - (-(CDbl(.TextBox_equ3.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ1.Text))
                    End If
                Case 17
                    ' Keeps box1 = box2 + box3 + box4, written as the subtraction of negated
                    ' values. Case 18 is identical.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - (-(CDbl(.TextBox_equ3.Text))) - (-(CDbl(.TextBox_equ4.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ3.Text) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ3.Text))
                    End If
                Case 18
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - (-(CDbl(.TextBox_equ3.Text))) - (-(CDbl(.TextBox_equ4.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ3.Text) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ3.Text))
                    End If
                Case 19
                    ' Keeps box1 = box2²/(2·box3). Example: 4 and 2 give 4, and box 2 back is
                    ' (4·2·2)^0.5 = 4.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ2.Text) ^ 2) / (2 * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ1.Text) * 2 * CDbl(.TextBox_equ3.Text)) ^ 0.5)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((CDbl(.TextBox_equ2.Text) ^ 2) / (2 * CDbl(.TextBox_equ1.Text)))
                    End If
                Case 20
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        ' Box 1 = box2·box3 divided by the fixed constant 3.599·10^6. Example:
                        ' 1000 and 3600 give about 1.00028. Each inverse multiplies by that same
                        ' constant.
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) / (3.599 * 10 ^ 6))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 3.599 * 10 ^ 6 / CDbl(.TextBox_equ3.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * 3.599 * 10 ^ 6 / CDbl(.TextBox_equ2.Text))
                    End If
                Case 21
                    ' Keeps box1 = box2 − box3 − box4. Example: 10, 3, 2 give 5. The box 3 branch
                    ' computes −5 + 10 − 2 = 3.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ3.Text) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - (-(CDbl(.TextBox_equ3.Text))) - (-(CDbl(.TextBox_equ4.Text))))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((-(CDbl(.TextBox_equ1.Text))) - (-(CDbl(.TextBox_equ2.Text))) - CDbl(.TextBox_equ4.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((-(CDbl(.TextBox_equ1.Text))) - (-(CDbl(.TextBox_equ2.Text))) - CDbl(.TextBox_equ3.Text))
                    End If
                Case 22
                    ' Keeps box1 = box2 + box3 − box4 + box5. Example: 5, 4, 3, 2 give 8. The box
                    ' 4 branch computes −8 + 5 + 4 + 2 = 3.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) - (-(CDbl(.TextBox_equ3.Text))) - CDbl(.TextBox_equ4.Text) - (-(CDbl(.TextBox_equ5.Text))))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ3.Text) - (-(CDbl(.TextBox_equ4.Text))) - CDbl(.TextBox_equ5.Text))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - (-(CDbl(.TextBox_equ4.Text))) - CDbl(.TextBox_equ5.Text))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((-(CDbl(.TextBox_equ1.Text))) - (-(CDbl(.TextBox_equ2.Text))) - (-(CDbl(.TextBox_equ3.Text))) - (-(CDbl(.TextBox_equ5.Text))))
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) - CDbl(.TextBox_equ2.Text) - CDbl(.TextBox_equ3.Text) + CDbl(.TextBox_equ4.Text))
                    End If
                Case 23
                    ' Box 1 = box2·√box3/(box4·box5)^0.75. Example: 16, 4, 1, 16 give 16·2/8 = 4.
                    ' Solving box 4 or box 5 raises the isolated ratio to 4/3, which undoes the
                    ' 0.75 power.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 0.5) / ((CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text)) ^ 0.75))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * ((CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text)) ^ 0.75) / (CDbl(.TextBox_equ3.Text) ^ 0.5))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((((CDbl(.TextBox_equ1.Text) * ((CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ5.Text)) ^ 0.75)) / CDbl(.TextBox_equ2.Text)) ^ 2))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((((((CDbl(.TextBox_equ2.Text) * ((CDbl(.TextBox_equ3.Text) ^ 0.5)) / ((CDbl(.TextBox_equ5.Text)) ^ 0.75)) / CDbl(.TextBox_equ1.Text)) ^ (4 / 3)))))
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr((((((CDbl(.TextBox_equ2.Text) * ((CDbl(.TextBox_equ3.Text) ^ 0.5)) / ((CDbl(.TextBox_equ4.Text)) ^ 0.75)) / CDbl(.TextBox_equ1.Text)) ^ (4 / 3)))))
                    End If
                Case 25
                    ' Keeps box1·box5 = box2·box3·box4, the same rearrangements as case 273.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ5.Text))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ3.Text)))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ4.Text) * CDbl(.TextBox_equ2.Text)))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * CDbl(.TextBox_equ5.Text) / (CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ2.Text)))
                    ElseIf CStr(.TextBox_equ5.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ3.Text) * CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ1.Text))
                    End If
                Case 26
                    ' Box 1 = box2·√box3/box4^0.75. Example: 2, 9, 16 give 2·3/8 = 0.75. Box 3 is
                    ' recovered by squaring, and box 4 by the 4/3 power.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 0.5) / (CDbl(.TextBox_equ4.Text) ^ 0.75))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) ^ 0.75) / (CDbl(.TextBox_equ3.Text) ^ 0.5))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(((CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) ^ 0.75)) / CDbl(.TextBox_equ2.Text)) ^ 2)
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((((CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 0.5)) / CDbl(.TextBox_equ1.Text)) ^ (4 / 3)))
                    End If
                Case 27
                    ' Box 1 = box2·box3^0.25/√box4. Example: 3, 16, 4 give 3·2/2 = 3. Box 3 is
                    ' recovered with the fourth power and box 4 with the square.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 0.25) / (CDbl(.TextBox_equ4.Text) ^ 0.5))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) ^ 0.5) / (CDbl(.TextBox_equ3.Text) ^ 0.25))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr((((CDbl(.TextBox_equ1.Text) * (CDbl(.TextBox_equ4.Text) ^ 0.5)) / CDbl(.TextBox_equ2.Text)) ^ 4))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr((((CDbl(.TextBox_equ2.Text) * (CDbl(.TextBox_equ3.Text) ^ 0.25)) / CDbl(.TextBox_equ1.Text)) ^ 2))
                    End If
                Case 30
                    ' Box 1 = (1/box2)·√(2·(box4 − box5)·box6·box7/(box5·((box2/box3)² − 1))). If
                    ' box2 equals box3, that denominator is zero.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(1 / CDbl(.TextBox_equ2.Text) * Math.Sqrt(2 * (CDbl(.TextBox_equ4.Text) - CDbl(.TextBox_equ5.Text)) * CDbl(.TextBox_equ6.Text) * CDbl(.TextBox_equ7.Text) / (CDbl(.TextBox_equ5.Text) * ((CDbl(.TextBox_equ2.Text) / CDbl(.TextBox_equ3.Text)) ^ 2 - 1))))
                    Else
                        MsgBox("Only Qm can be solved for !")
                    End If
                Case 31
                    ' Box 1 = box2·box4/√(1 − (box4/box3)²)·√(2·(box6 − box5)/box7). As in case
                    ' 12, the Else message also appears when no box holds "?".
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(CDbl(.TextBox_equ2.Text) * CDbl(.TextBox_equ4.Text) / Math.Sqrt(1 - (CDbl(.TextBox_equ4.Text) / CDbl(.TextBox_equ3.Text)) ^ 2) * Math.Sqrt(2 * (CDbl(.TextBox_equ6.Text) - CDbl(.TextBox_equ5.Text)) / CDbl(.TextBox_equ7.Text)))
                    Else
                        MsgBox("Only Qa can be solved for !")
                    End If
                Case 32
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 / q2)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(q0 * q2)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q1 / q0)
                    End If
                Case 263, 265
                    ' Keeps h_1 = h_2·h_3·h_4, using the passed arguments. Example: 2, 3, 4 give
                    ' 24; solving box 2 gives 24/12 = 2.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(h_2 * h_3 * h_4)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(h_1 / (h_4 * h_3))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(h_1 / (h_4 * h_2))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(h_1 / (h_2 * h_3))
                    End If
                Case 249
                    ' Keeps q0 = 0.5·q1·q2·q3, and also sets the label text. Example: q1 = 100, q2
                    ' = 2, q3 = 0.01 give 1; solving box 2 gives 1/(0.5·2·0.01) = 100.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "Wm ="
                        sum1 = CStr(0.5 * q1 * q2 * q3)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "N ="
                        sum1 = CStr(q0 / (0.5 * q2 * q3))
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "I ="
                        sum1 = CStr(q0 / (0.5 * q3 * q1))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        frmsolutions.DefInstance.lab_ans_1.Text = "@ ="
                        sum1 = CStr(q0 / (0.5 * q2 * q1))
                    End If
                Case 243, 244
                    ' Keeps q0 = q1·q2/q3. Example: 6, 4, 3 give 8. The box 4 branch here solves
                    ' the divisor as 6·4/8 = 3.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(q1 * q2 / q3)
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(q0 * q3 / q2)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(q0 * q3 / q1)
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(q1 * q2 / q0)
                    End If
                Case 246
                    ' Keeps h_1 = h_2/(h_3·h_4). Example: 24, 2, 3 give 4; solving box 2 gives
                    ' 4·2·3 = 24.
                    If CStr(.TextBox_equ1.Text) = "?" Then
                        sum1 = CStr(h_2 / (h_3 * h_4))
                    ElseIf CStr(.TextBox_equ2.Text) = "?" Then
                        sum1 = CStr(h_1 * h_3 * h_4)
                    ElseIf CStr(.TextBox_equ3.Text) = "?" Then
                        sum1 = CStr(h_2 / (h_4 * h_1))
                    ElseIf CStr(.TextBox_equ4.Text) = "?" Then
                        sum1 = CStr(h_2 / (h_3 * h_1))
                    End If
            End Select
        End With

' Control reaches this label after the Select finishes as well as after an error, so error_pro is
' called on every run of this routine.
err_proc:
        error_pro()
    End Sub
End Module
