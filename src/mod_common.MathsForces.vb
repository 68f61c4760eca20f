Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Module mod_common
	'''''''''''''''''''''''''''''''''''''''
	' Calculate forces                   '
	'''''''''''''''''''''''''''''''''''''''
    Public Sub maths_forces(ByVal intmathder As Integer)
        ' Solves one statics exercise. intmathder picks the kind, as the code's own comments name
        ' them: 0 resolution, 1 reactions, 2 bending moment, 3 cantilever bending moment, 4
        ' distributed bending moment, 5 defined rx/ry, 6 angle of resolution, 7 multiple
        ' resolution. Results go to sum1 to sum3 and their labels to strans1 to strans3.
        Dim num_format As String
        ' Any runtime error in the body jumps to avoid_com_data_error. Dividing Doubles by zero is
        ' not such an error: it yields Infinity or NaN and the code carries on.
        On Error GoTo avoid_com_data_error
        ' cos_1 to cos_6 pair with the angle fields a1 to a6 by index. The formulas below read
        ' these stored values instead of calling Cos again, so any change to how they are derived
        ' reaches every branch that uses them.
        Dim cos_1 As Double, cos_2 As Double, cos_3 As Double
        Dim cos_4 As Double, cos_5 As Double, cos_6 As Double
        ' Case 1 resets sin_6 to 0, but only after sx6 and cos_6 have been derived from it. sx6
        ' and cos_6 keep the values computed from the a6 field.
        Dim sin_1 As Double, sin_2 As Double, sin_3 As Double
        Dim sin_4 As Double, sin_5 As Double, sin_6 As Double
        ' sx1 to sx6 are the sines. The branches that guard a division compare a sine with exactly
        ' 0. An entered angle of 0 gives Sin(0) = 0, so that angle takes the cosine form of the
        ' balance.
        Dim sx1 As Double, sx2 As Double, sx3 As Double
        Dim sx4 As Double, sx5 As Double, sx6 As Double
        ' val_1 to val_6 hold f1 to f6 as parsed by Val. A field holding "?" parses to 0, so an
        ' unknown force drops out of any formula that still names it.
        Dim val_1 As Double, val_2 As Double, val_3 As Double
        Dim val_4 As Double, val_5 As Double, val_6 As Double
        ' temp carries the first unknown solved in a branch into that branch's later sums. Every
        ' branch that reads temp assigns it first, so no value leaks from one branch or call into
        ' the next.
        Dim temp As Double
        ' der_maths is the key for the inner Select Case. It starts empty, so with no "?" field no
        ' inner case matches. Example: "?" in f1, f2 and f3 builds "012"; "?" in f2 and x1 builds
        ' "1x12".
        Dim der_maths As String = ""
        ' x_1 to x_6 hold the distances. Depending on the case they are lever arms in a moment
        ' balance (cases 0, 1 and 5), a span (x_1 in cases 2 and 4), or the two segments a and b
        ' of a span (case 3).
        Dim x_1 As Double, x_2 As Double, x_3 As Double
        Dim x_4 As Double, x_5 As Double, x_6 As Double

        ' Each visible field must be non-empty. A field holding "?" passes, because only "" is
        ' rejected.
        With MainForm.DefInstance
            'see if all required values have been entered
            'note: The ? is not classed as a value
            If .txt_f1.Visible = True And .txt_f1.Text = "" Then
                ' Returning here skips error_pro and writes no result, so sum1 to sum3 and the
                ' labels keep whatever they held before. Any hidden field checked above this one
                ' has already been set to 1, and that stays in the form.
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ' A visible field that is not empty is left as typed. Text such as "abc" or only
            ' spaces passes this check, and Val later reads it as 0.
            ElseIf .txt_f1.Visible = False Then
                ' A hidden field gets 1 written into the control itself, so Val reads 1 for it
                ' later rather than 0.
                .txt_f1.Text = 1
            End If
            ' The same rule runs for each field in turn. The first visible empty field stops the
            ' whole method, so the fields after it are neither checked nor given their hidden
            ' default.
            If .txt_f2.Visible = True And .txt_f2.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_f2.Visible = False Then
                .txt_f2.Text = 1
            End If
            If .txt_f3.Visible = True And .txt_f3.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_f3.Visible = False Then
                .txt_f3.Text = 1
            End If
            If .txt_f4.Visible = True And .txt_f4.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_f4.Visible = False Then
                .txt_f4.Text = 1
            End If
            If .txt_f5.Visible = True And .txt_f5.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_f5.Visible = False Then
                .txt_f5.Text = 1
            End If
            If .txt_f6.Visible = True And .txt_f6.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_f6.Visible = False Then
                .txt_f6.Text = 1
            End If
            ' The angle fields follow the same rule. A hidden angle becomes 1 degree, not 0, so
            ' its sine is about 0.0175 and its cosine about 0.9998 when they enter the formulas.
            If .txt_a1.Visible = True And .txt_a1.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a1.Visible = False Then
                .txt_a1.Text = 1
            End If
            If .txt_a2.Visible = True And .txt_a2.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a2.Visible = False Then
                .txt_a2.Text = 1
            End If
            If .txt_a3.Visible = True And .txt_a3.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a3.Visible = False Then
                .txt_a3.Text = 1
            End If
            If .txt_a4.Visible = True And .txt_a4.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a4.Visible = False Then
                .txt_a4.Text = 1
            End If
            If .txt_a5.Visible = True And .txt_a5.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a5.Visible = False Then
                .txt_a5.Text = 1
            End If
            If .txt_a6.Visible = True And .txt_a6.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_a6.Visible = False Then
                .txt_a6.Text = 1
            End If
            ' The distance fields follow the same rule. A hidden distance becomes 1, so a formula
            ' that divides by it gets 1 rather than 0.
            If .txt_x1.Visible = True And .txt_x1.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x1.Visible = False Then
                .txt_x1.Text = 1
            End If
            If .txt_x2.Visible = True And .txt_x2.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x2.Visible = False Then
                .txt_x2.Text = 1
            End If
            If .txt_x3.Visible = True And .txt_x3.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x3.Visible = False Then
                .txt_x3.Text = 1
            End If
            If .txt_x4.Visible = True And .txt_x4.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x4.Visible = False Then
                .txt_x4.Text = 1
            End If
            If .txt_x5.Visible = True And .txt_x5.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x5.Visible = False Then
                .txt_x5.Text = 1
            End If
            If .txt_x6.Visible = True And .txt_x6.Text = "" Then
                VB.MsgBox("Invalid data, Recheck that the required data" & " is of a valid format, adjust as required and try again", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "ChemMaths")
                Exit Sub
            ElseIf .txt_x6.Visible = False Then
                .txt_x6.Text = 1
            End If
            '''''''''''''''''''''''''''''''''''''''''''
            'check force labels and record
            '''''''''''''''''''''''''''''''''''''''''''
            If .txt_f1.Text = "?" Then
                ' Each "?" field appends its code in fixed field order: f1 to f6 give 0 to 5, a1
                ' to a6 give 6 to 11, x1 to x6 give x12 to x17.
                der_maths = "0"
            End If
            ' The keys are compared as whole strings below. Each code has to be appended in this
            ' fixed order, or a combination such as f1 with f2 would no longer build the listed
            ' key "01".
            If .txt_f2.Text = "?" Then
                der_maths &= "1"
            End If
            If .txt_f3.Text = "?" Then
                der_maths &= "2"
            End If
            If .txt_f4.Text = "?" Then
                der_maths &= "3"
            End If
            If .txt_f5.Text = "?" Then
                der_maths &= "4"
            End If
            If .txt_f6.Text = "?" Then
                der_maths &= "5"
            End If
            If .txt_a1.Text = "?" Then
                der_maths &= "6"
            End If
            If .txt_a2.Text = "?" Then
                der_maths &= "7"
            End If
            If .txt_a3.Text = "?" Then
                der_maths &= "8"
            End If
            If .txt_a4.Text = "?" Then
                der_maths &= "9"
            End If
            If .txt_a5.Text = "?" Then
                ' a5 appends the two characters "10" and a6 appends "11". None of the inner Select
                ' blocks lists a key containing them, so a "?" in a5 or a6 alone leaves every
                ' result unchanged.
                der_maths &= "10"
            End If
            If .txt_a6.Text = "?" Then
                der_maths &= "11"
            End If
            If .txt_x1.Text = "?" Then
                ' The x prefix keeps keys apart. f2 and f3 together give "12", while x1 alone
                ' gives "x12", and f2 with x1 gives "1x12".
                der_maths &= "x12"
            End If
            If .txt_x2.Text = "?" Then
                der_maths &= "x13"
            End If
            If .txt_x3.Text = "?" Then
                der_maths &= "x14"
            End If
            If .txt_x4.Text = "?" Then
                der_maths &= "x15"
            End If
            If .txt_x5.Text = "?" Then
                der_maths &= "x16"
            End If
            If .txt_x6.Text = "?" Then
                der_maths &= "x17"
            End If
            'store values into variables
            val_1 = Val(.txt_f1.Text)
            ' Val reads the leading number and ignores what follows. It accepts only a period as
            ' the decimal point, so "1,5" reads as 1 and "2e3" reads as 2000.
            val_2 = Val(.txt_f2.Text)
            val_3 = Val(.txt_f3.Text)
            val_4 = Val(.txt_f4.Text)
            val_5 = Val(.txt_f5.Text)
            val_6 = Val(.txt_f6.Text)
            ' Despite the names, sin_1 to sin_6 hold the angles in radians, so 30 degrees becomes
            ' about 0.5236. The sines go into sx1 to sx6 and the cosines into cos_1 to cos_6.
            sin_1 = Val(.txt_a1.Text) * pi / 180
            ' Example: a2 = 45 gives 45 * pi / 180, about 0.7854. A hidden angle, set to 1 above,
            ' becomes about 0.01745.
            sin_2 = Val(.txt_a2.Text) * pi / 180
            sin_3 = Val(.txt_a3.Text) * pi / 180
            sin_4 = Val(.txt_a4.Text) * pi / 180
            sin_5 = Val(.txt_a5.Text) * pi / 180
            sin_6 = Val(.txt_a6.Text) * pi / 180
            ' Each cosine and sine is turned into text by Format and read back by Val. The
            ' formulas use that parsed value, not the raw Double.
            cos_1 = Val(VB.Format(Cos(sin_1), num_format))
            ' The forces are paired with angles differently by case. Cases 0 and 1 use f3 with a3
            ' and f4 with a4. Cases 6 and 7 use f3 with a1, f2 with a2 and f5 with a3.
            sx1 = Val(VB.Format(Sin(sin_1), num_format))
            cos_2 = Val(VB.Format(Cos(sin_2), num_format))
            sx2 = Val(VB.Format(Sin(sin_2), num_format))
            cos_3 = Val(VB.Format(Cos(sin_3), num_format))
            sx3 = Val(VB.Format(Sin(sin_3), num_format))
            cos_4 = Val(VB.Format(Cos(sin_4), num_format))
            sx4 = Val(VB.Format(Sin(sin_4), num_format))
            cos_5 = Val(VB.Format(Cos(sin_5), num_format))
            sx5 = Val(VB.Format(Sin(sin_5), num_format))
            cos_6 = Val(VB.Format(Cos(sin_6), num_format))
            sx6 = Val(VB.Format(Sin(sin_6), num_format))
            ' Distances go through Val as well, so a "?" distance enters the formulas as 0 and may
            ' be the divisor in the moment branches.
            x_1 = Val(.txt_x1.Text)
            x_2 = Val(.txt_x2.Text)
            x_3 = Val(.txt_x3.Text)
            x_4 = Val(.txt_x4.Text)
            x_5 = Val(.txt_x5.Text)
            ' No field is read after this point. An intmathder outside 0 to 7, or a der_maths key
            ' not listed under it, leaves every sum and label as it was and goes straight on to
            ' error_pro.
            x_6 = Val(.txt_x6.Text)
            'start forces
            Select Case intmathder
                'RESOLUTION FORCES QUESTIONS
                Case 0
                    ' Single unknowns come from the vertical or horizontal balance of f3 and f4 at
                    ' angles a3 and a4.
                    Select Case der_maths
                        'for only one total force required, 6 cases
                        Case "0"
                            ' Example: f3 = 10 at 30 degrees, f4 = 0, f5 = 2 gives fav = -2 + 10 *
                            ' 0.5 = 3.
                            sum1 = -val_5 + val_3 * sx3 + val_4 * sx4
                            ' strans1 is the label for sum1. Single-unknown branches set only sum1
                            ' and strans1, so sum2, sum3, strans2 and strans3 keep the values left
                            ' by an earlier call.
                            strans1 = "fav ="
                        Case "1"
                            ' Example: f3 = 10 at 60 degrees, f4 = 0 and f6 = 1 give fah = 1 + 10
                            ' * 0.5 = 6.
                            sum1 = val_6 + val_3 * cos_3 + val_4 * cos_4
                            strans1 = "fah ="
                        ' Code "2" means the f3 field holds "?", so val_3 reads 0 here. The value
                        ' solved is shown under the label f1.
                        Case "2"
                            'can not divide by zero
                            If sx3 = 0 Then
                                ' With a3 = 0 the vertical balance cannot give this force, so the
                                ' horizontal one is used. Example: f2 = 8, f6 = 3, f4 = 0 and
                                ' cos_3 = 1 give 5.
                                sum1 = CStr((-val_4 * cos_4 - val_6 + val_2) / cos_3)
                            Else
                                ' Example: f1 = 2, f5 = 3, f4 = 0 and a3 = 30 degrees give -(0 - 3
                                ' - 2) / 0.5 = 10.
                                sum1 = CStr(-(val_4 * sx4 - val_5 - val_1) / sx3)
                            End If
                            strans1 = "f1 ="
                        Case "3"
                            'can not divide by zero
                            If sx4 = 0 Then
                                sum1 = CStr((-val_3 * cos_3 - val_6 + val_2) / cos_4)
                            Else
                                ' This is the mirror of case "2", with the f4 field unknown and f3
                                ' known. Swapping the roles of a3 and a4 in the sine test keeps
                                ' the divisor nonzero.
                                sum1 = CStr(-(val_3 * sx3 - val_5 - val_1) / sx4)
                            End If
                            strans1 = "f2 ="
                        Case "4"
                            ' Example: f1 = 2, f3 = 10 at 30 degrees and f4 = 0 give fbv = -2 + 5
                            ' = 3.
                            sum1 = -val_1 + val_3 * sx3 + val_4 * sx4
                            strans1 = "fbv ="
                        Case "5"
                            ' fbh closes the horizontal balance from f2's side, where fah above
                            ' closes it from f6's side.
                            sum1 = val_2 - val_3 * cos_3 - val_4 * cos_4
                            strans1 = "fbh ="
                            'for more than one total force required
                        Case "012"
                            ' Multiple unknowns: f1 comes first from the moment balance using x_1
                            ' to x_3. The vertical and horizontal sums then need it through temp,
                            ' so this order is required.
                            temp = (-x_2 * val_4 * sx4 + val_5 * x_3) / (x_1 * sx3)
                            ' The divisor is x_1 * sx3. A zero distance or zero sine gives
                            ' Infinity or NaN as the result, and no error is raised. Example: x1 =
                            ' 2, x2 = 0, x3 = 4, f5 = 5 and sx3 = 1 give temp = 20 / 2 = 10, then
                            ' fav = -5 + 10 + f4 * sx4.
                            sum1 = temp
                            sum2 = -val_5 + temp * sx3 + val_4 * sx4
                            sum3 = val_6 + temp * cos_3 + val_4 * cos_4
                            strans1 = "f1 ="
                            strans2 = "fav ="
                            strans3 = "fah ="
                        Case "23"
                            ' sum2 reads f2 back from sum1 with Val, so sum1 must be set before
                            ' sum2.
                            sum1 = CStr(((x_3 - x_1) * val_5 - val_1 * x_1) / ((x_2 - x_1) * sx4))
                            sum2 = CStr(-((Val(sum1) * sx4 - val_5 - val_1) / sx3))
                            strans1 = "f2 ="
                            strans2 = "f1 ="
                        Case "013"
                            ' Example: x3 = 4, f5 = 5, f3 = 10, x1 = 1, sx3 = 0.5, x2 = 2 and sx4
                            ' = 1 give temp = (20 - 5) / 2 = 7.5, then sum2 = -5 + 5 + 7.5 = 7.5.
                            temp = (x_3 * val_5 - val_3 * x_1 * sx3) / (x_2 * sx4)
                            sum1 = temp
                            sum2 = -val_5 + val_3 * sx3 + temp * sx4
                            sum3 = val_6 + val_3 * cos_3 + temp * cos_4
                            strans1 = "f2 ="
                            strans2 = "fav ="
                            strans3 = "fah ="
                        Case "245"
                            ' temp is the support force fbv. It feeds both f1 and the later sums,
                            ' so it must be computed first.
                            temp = (-x_1 * val_1 - (x_2 - x_1) * val_4 * sx4) / -(x_3 - x_1)
                            ' Example: x1 = 1, f1 = 2, x2 = 3, f4 = 4, sx4 = 1 and x3 = 5 give
                            ' temp = (-2 - 8) / -4 = 2.5. sum2 uses temp directly, with no text
                            ' read-back.
                            sum1 = temp
                            sum2 = CStr(-((val_4 * sx4 - temp - val_1) / sx3))
                            sum3 = -val_4 * cos_4 - val_3 * cos_3 + val_2
                            strans1 = "fbv ="
                            strans2 = "f1 ="
                            strans3 = "fbh ="
                        Case "345"
                            ' Example: x3 = 4, f1 = 2, x1 = 1, f3 = 10, sx3 = 0.5, x2 = 2 and sx4
                            ' = 1 give temp = (-8 + 15) / -2 = -3.5, then sum2 = -2 + 5 - 3.5 =
                            ' -0.5.
                            temp = (-x_3 * val_1 + (x_3 - x_1) * val_3 * sx3) / (-(x_3 - x_2) * sx4)
                            sum1 = temp
                            sum2 = -val_1 + val_3 * sx3 + temp * sx4
                            sum3 = -temp * cos_4 - val_3 * cos_3 + val_2
                            strans1 = "f2 ="
                            strans2 = "fbv ="
                            strans3 = "fbh ="
                        Case "05"
                            ' The two sums use the same formulas as cases "0" and "5" and do not
                            ' depend on each other, so their order here does not matter.
                            sum1 = -val_5 + val_3 * sx3 + val_4 * sx4
                            sum2 = val_2 - val_3 * cos_3 - val_4 * cos_4
                            strans1 = "fav ="
                            strans2 = "fbh ="
                        Case "04"
                            ' fbv comes from moments about the point at x_3, and x_3 = 0 makes it
                            ' infinite. Example: x1 = 1, x2 = 2, x3 = 4, f3 = 10, sx3 = 0.5, f4 =
                            ' 4 and sx4 = 1 give (8 + 5) / 4 = 3.25, then fav = -3.25 + 5 + 4 =
                            ' 5.75.
                            temp = -(-val_4 * x_2 * sx4 - x_1 * val_3 * sx3) / x_3
                            sum1 = temp
                            sum2 = -temp + val_3 * sx3 + val_4 * sx4
                            strans1 = "fbv ="
                            strans2 = "fav ="
                        Case "14"
                            ' This pairs the formulas of cases "4" and "1". Neither result feeds
                            ' the other.
                            sum1 = -val_1 + val_3 * sx3 + val_4 * sx4
                            sum2 = val_6 + val_3 * cos_3 + val_4 * cos_4
                            strans1 = "fbv ="
                            strans2 = "fah ="
                    End Select
                    'REACTION FORCES QUESTIONS
                Case 1
                    ' Reaction questions have no sixth force, so val_6, sin_6 and x_6 are zeroed
                    ' and every val_6 term drops out.
                    val_6 = 0
                    sin_6 = 0
                    x_6 = 0
                    ' The keys match case 0, except that "24" and "34" take the place of "245" and
                    ' "345". No key here contains "5", so a "?" in f6 still appends "5" and then
                    ' matches nothing.
                    Select Case der_maths
                        'for only one total force required
                        Case "0"
                            sum1 = -val_5 + val_3 * sx3 + val_4 * sx4
                            strans1 = "f1v ="
                        Case "1"
                            ' With val_6 forced to 0, f1h reduces to f3 * cos_3 + f4 * cos_4.
                            sum1 = val_6 + val_3 * cos_3 + val_4 * cos_4
                            strans1 = "f1h ="
                        Case "2"
                            ' There is no zero-sine fallback here. a3 = 0 makes sx3 = 0 and the
                            ' result Infinity or NaN, whereas case 0 switches to the cosine form.
                            sum1 = CStr(-(val_4 * sx4 - val_5 - val_1) / sx3)
                            strans1 = "f1 ="
                        Case "3"
                            sum1 = CStr(-(val_3 * sx3 - val_5 - val_1) / sx4)
                            strans1 = "f2 ="
                        Case "4"
                            sum1 = -val_1 + val_3 * sx3 + val_4 * sx4
                            strans1 = "fv2 ="
                            'for more than one total force required
                        Case "012"
                            temp = (-x_2 * val_4 * sx4 + val_5 * x_3) / (x_1 * sx3)
                            sum1 = temp
                            sum2 = -val_5 + temp * sx3 + val_4 * sx4
                            ' With val_6 forced to 0, fh1 is just the horizontal parts of the
                            ' solved f1 (temp) and f4.
                            sum3 = val_6 + temp * cos_3 + val_4 * cos_4
                            strans1 = "f1 ="
                            strans2 = "fv1 ="
                            strans3 = "fh1 ="
                        Case "23"
                            sum1 = CStr(((x_3 - x_1) * val_5 - val_1 * x_1) / ((x_2 - x_1) * sx4))
                            sum2 = CStr(-((Val(sum1) * sx4 - val_5 - val_1) / sx3))
                            strans1 = "f2 ="
                            strans2 = "f1 ="
                        Case "013"
                            temp = (x_3 * val_5 - val_3 * x_1 * sx3) / (x_2 * sx4)
                            sum1 = temp
                            sum2 = -val_5 + val_3 * sx3 + temp * sx4
                            sum3 = val_6 + val_3 * cos_3 + temp * cos_4
                            strans1 = "f2 ="
                            strans2 = "f1v ="
                            strans3 = "f1h ="
                        Case "24"
                            temp = (-x_1 * val_1 - (x_2 - x_1) * val_4 * sx4) / -(x_3 - x_1)
                            sum1 = temp
                            ' This is the "245" formula without the fbh part. temp is the support
                            ' force, and it is needed before the f1 result.
                            sum2 = CStr(-((val_4 * sx4 - temp - val_1) / sx3))
                            strans1 = "f2v ="
                            strans2 = "f1 ="
                        Case "34"
                            temp = (-x_3 * val_1 + (x_3 - x_1) * val_3 * sx3) / (-(x_3 - x_2) * sx4)
                            sum1 = temp
                            sum2 = -val_1 + val_3 * sx3 + temp * sx4
                            strans1 = "f2 ="
                            strans2 = "fv2 ="
                        Case "04"
                            temp = -(-val_4 * x_2 * sx4 - x_1 * val_3 * sx3) / x_3
                            sum1 = temp
                            sum2 = -temp + val_3 * sx3 + val_4 * sx4
                            strans1 = "fv2 ="
                            strans2 = "fv1 ="
                        Case "14"
                            sum1 = -val_1 + val_3 * sx3 + val_4 * sx4
                            sum2 = val_6 + val_3 * cos_3 + val_4 * cos_4
                            strans1 = "fv2 ="
                            strans2 = "fh1 ="
                    End Select
                    'BENDING MOMENT QUESTIONS
                Case 2
                    ' Uniform load val_3 over span x_1: ra (or rb) = -q * L / 2, and mo = -q * L ^
                    ' 2 / 12. Both end reactions share one formula.
                    Select Case der_maths
                        Case "0"
                            ' Example: q = 10 and L = 4 give ra = -10 * 4 / 2 = -20 and mo = -10 *
                            ' 16 / 12, about -13.33.
                            sum1 = CStr(-val_3 * x_1 / 2)
                            sum2 = CStr(-val_3 * (x_1 ^ 2) / 12)
                            strans1 = "ra ="
                            strans2 = "mo ="
                        Case "1"
                            ' rb uses exactly the same formulas as ra, so this branch differs from
                            ' case "0" only in the label strans1.
                            sum1 = CStr(-val_3 * x_1 / 2)
                            sum2 = CStr(-val_3 * (x_1 ^ 2) / 12)
                            strans1 = "rb ="
                            strans2 = "mo ="
                        Case "2"
                            ' qo inverts the reaction as -2 * ra / L. With ra = -20 and L = 4 this
                            ' gives 10, matching the example above. mo then uses qo read back from
                            ' sum1.
                            sum1 = CStr(-2 * val_1 / x_1)
                            temp = Val(sum1)
                            ' With qo = 10 and L = 4, mo comes back as about -13.33, the same as
                            ' the forward case.
                            sum2 = CStr(-temp * (x_1 ^ 2) / 12)
                            strans1 = "qo ="
                            strans2 = "mo ="
                        Case "x12"
                            ' L solved from ra = -q * L / 2 is -2 * ra / q. With ra = -20 and q =
                            ' 10 this gives 4. A val_3 of 0 gives Infinity.
                            sum1 = CStr(-2 * val_1 / val_3)
                            temp = Val(sum1)
                            ' temp is squared here, so the sign of the derived L does not change
                            ' mo. With L = 4 and q = 10, mo is again about -13.33.
                            sum2 = CStr(-val_3 * (temp ^ 2) / 12)
                            strans1 = "l ="
                            strans2 = "mo ="
                    End Select
                    'CANTILEVER BENDING MOMENT QUESTIONS
                Case 3
                    ' Point load val_3 with a = x_1, b = x_2 and span L = a + b.
                    Select Case der_maths
                        Case "0"
                            ' Example: P = 10, a = 1 and b = 3 give ra = -90 * 6 / 64 = -8.4375,
                            ' moa = -90 / 16 = -5.625 and mob = 30 / 16 = 1.875. When a + b = 0,
                            ' every divisor is 0.
                            sum1 = CStr(-(val_3 * (x_2 ^ 2)) * (3 * x_1 + x_2) / (x_1 + x_2) ^ 3)
                            sum2 = CStr(-(val_3 * x_1 * (x_2 ^ 2)) / (x_1 + x_2) ^ 2)
                            sum3 = CStr(val_3 * (x_1 ^ 2) * x_2 / (x_1 + x_2) ^ 2)
                            strans1 = "ra ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                        Case "1"
                            ' rb swaps the roles: -P * a ^ 2 * (a + 3b) / L ^ 3. The same example
                            ' gives -1.5625, and ra + rb = -10 = -P.
                            sum1 = CStr(-(val_3 * (x_1 ^ 2)) * (x_1 + 3 * x_2) / (x_1 + x_2) ^ 3)
                            sum2 = CStr(-(val_3 * x_1 * (x_2 ^ 2)) / (x_1 + x_2) ^ 2)
                            ' The moments are the same as in case "0", because they depend only on
                            ' P, a and b and not on which reaction is asked for.
                            sum3 = CStr(val_3 * (x_1 ^ 2) * x_2 / (x_1 + x_2) ^ 2)
                            strans1 = "rb ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                        Case "2"
                            ' P comes from inverting the ra formula, so ra = -8.4375 with a = 1, b
                            ' = 3 gives back 10. The moments then use P read back from sum1.
                            sum1 = CStr(-(val_1 * ((x_1 + x_2) ^ 3)) / ((x_2 ^ 2) * (3 * x_1 + x_2)))
                            temp = Val(sum1)
                            ' The moments use P as read back from sum1. With P = 10, a = 1 and b =
                            ' 3 they return -5.625 and 1.875, as in the forward case.
                            sum2 = CStr(-(temp * x_1 * (x_2 ^ 2)) / (x_1 + x_2) ^ 2)
                            sum3 = CStr(temp * (x_1 ^ 2) * x_2 / (x_1 + x_2) ^ 2)
                            strans1 = "p ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                    End Select
                    'BENDING MOMENT dist QUESTIONS
                Case 4
                    ' Distributed load with peak val_3 over span x_1: ra = -3qL / 20, rb = -7qL /
                    ' 20, moa = -qL ^ 2 / 30, mob = qL ^ 2 / 20.
                    Select Case der_maths
                        Case "0"
                            ' Example: q = 10 and L = 6 give ra = -9, moa = -360 / 30 = -12 and
                            ' mob = 360 / 20 = 18.
                            sum1 = CStr(-3 * val_3 * x_1 / 20)
                            sum2 = CStr(-val_3 * (x_1 ^ 2) / 30)
                            sum3 = CStr(val_3 * (x_1 ^ 2) / 20)
                            strans1 = "ra ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                        Case "1"
                            ' With q = 10 and L = 6, rb = -21. ra + rb = -30, which is -q * L / 2.
                            sum1 = CStr(-7 * val_3 * x_1 / 20)
                            sum2 = CStr(-val_3 * (x_1 ^ 2) / 30)
                            sum3 = CStr(val_3 * (x_1 ^ 2) / 20)
                            strans1 = "rb ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                        Case "2"
                            ' qo = -20 * ra / (3L). With ra = -9 and L = 6 this gives 10. x_1 of 0
                            ' gives Infinity or NaN.
                            sum1 = CStr(-20 * val_1 / (3 * x_1))
                            temp = Val(sum1)
                            ' With qo = 10 read back and L = 6, the moments return -12 and 18,
                            ' matching case "0".
                            sum2 = CStr(-temp * (x_1 ^ 2) / 30)
                            sum3 = CStr(temp * (x_1 ^ 2) / 20)
                            strans1 = "qo ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                        Case "x12"
                            ' l = -20 * ra / (3q). With ra = -9 and q = 10 this gives 6.
                            sum1 = CStr(-20 * val_1 / (val_3 * 3))
                            temp = Val(sum1)
                            ' temp is the derived length and is squared, so with q = 10 and l = 6
                            ' the moments again come to -12 and 18.
                            sum2 = CStr(-val_3 * (temp ^ 2) / 30)
                            sum3 = CStr(val_3 * (temp ^ 2) / 20)
                            strans1 = "l ="
                            strans2 = "moa ="
                            strans3 = "mob ="
                    End Select
                    'resolve defined rx/ry
                Case 5
                    ' Forces here are given as components, so no sine or cosine is used.
                    Select Case der_maths
                        Case "1"
                            ' In this case f6 is the only horizontal term on fah's side, so the
                            ' balance is just its negative.
                            sum1 = -val_6
                            strans1 = "fah ="
                        Case "5"
                            sum1 = -val_2
                            strans1 = "fbh ="
                        Case "0"
                            ' Example: f3 = 4, f4 = 6 and f5 = 3 give fav = 7.
                            sum1 = -val_5 + val_3 + val_4
                            strans1 = "fav ="
                        Case "4"
                            sum1 = -val_1 + val_3 + val_4
                            strans1 = "fbv ="
                        Case "2"
                            ' Code "2" means the f3 field holds "?". Example: f1 = 2, f5 = 3 and
                            ' f4 = 6 give -6 + 3 + 2 = -1 under the label f1.
                            sum1 = -val_4 + val_5 + val_1
                            strans1 = "f1 ="
                        Case "3"
                            sum1 = -val_3 + val_5 + val_1
                            strans1 = "f2 ="
                        Case "x12"
                            ' Example: f2 = -10, f3 = 4, f4 = 6, x2 = 1, x3 = 2 gives x1 = (-12 -
                            ' 4) / -10 = 1.6. An f2 of 0 gives Infinity or NaN.
                            sum1 = CStr((-x_3 * val_4 - x_2 * val_3) / val_2)
                            strans1 = "x1 ="
                        Case "x13"
                            ' Using the numbers from the x1 example, with x1 = 1.6: (-12 + 16) / 4
                            ' = 1, which recovers x2. An f3 of 0 divides by zero.
                            sum1 = CStr((-x_3 * val_4 - x_1 * val_2) / val_3)
                            strans1 = "x2 ="
                        Case "x14"
                            ' With the same numbers: (16 - 4) / 6 = 2, which recovers x3.
                            sum1 = CStr((-x_1 * val_2 - x_2 * val_3) / val_4)
                            strans1 = "x3 ="
                        Case "15"
                            ' The moment sum is divided by x_1 to give fah. With x1 = 1.6, x2 = 1,
                            ' x3 = 2, f3 = 4 and f4 = 6 this is -16 / 1.6 = -10, so fbh = 10.
                            sum1 = CStr((-x_3 * val_4 - x_2 * val_3) / x_1)
                            temp = Val(sum1)
                            sum2 = -temp
                            strans1 = "fah ="
                            strans2 = "fbh ="
                        Case "01"
                            ' Both results are direct balances that do not depend on each other.
                            sum1 = -val_6
                            sum2 = -val_5 + val_3 + val_4
                            strans1 = "fah ="
                            strans2 = "fav ="
                        Case "14"
                            sum1 = -val_6
                            sum2 = -val_1 + val_3 + val_4
                            strans1 = "fah ="
                            strans2 = "fbv ="
                        Case "12"
                            sum1 = -val_6
                            ' Code "2" means the f3 field holds "?". The vertical balance f1 + f5
                            ' - f4 is shown under the label f1.
                            sum2 = val_1 + val_5 - val_4
                            strans1 = "fah ="
                            strans2 = "f1 ="
                        Case "13"
                            sum1 = -val_6
                            sum2 = val_1 + val_5 - val_3
                            strans1 = "fah ="
                            strans2 = "f2 ="
                        Case "1x12"
                            sum1 = -val_6
                            ' fah is read back from sum1 and stands in for f2 in the moment
                            ' balance. An f6 of 0 makes the division infinite.
                            temp = Val(sum1)
                            sum2 = CStr((-x_3 * val_4 - x_2 * val_3) / temp)
                            strans1 = "fah ="
                            strans2 = "x1 ="
                        Case "1x13"
                            sum1 = -val_6
                            temp = Val(sum1)
                            ' Here fah multiplies x_1 in place of f2. With f6 = 10 the fah is -10,
                            ' and x1 = 1.6, x3 = 2, f3 = 4, f4 = 6 give (-12 + 16) / 4 = 1.
                            sum2 = CStr((-x_3 * val_4 - x_1 * temp) / val_3)
                            strans1 = "fah ="
                            strans2 = "x2 ="
                        Case "1x14"
                            sum1 = -val_6
                            temp = Val(sum1)
                            sum2 = CStr((-x_1 * temp - x_2 * val_3) / val_4)
                            strans1 = "fah ="
                            strans2 = "x3 ="
                        Case "015"
                            sum1 = CStr((-x_3 * val_4 - x_2 * val_3) / x_1)
                            ' fbh is the negative of fah, so sum2 needs sum1 parsed first.
                            temp = Val(sum1)
                            sum2 = -temp
                            ' fav is the plain vertical balance and does not depend on the fah and
                            ' fbh pair before it.
                            sum3 = -val_5 + val_3 + val_4
                            strans1 = "fah ="
                            strans2 = "fbh ="
                            strans3 = "fav ="
                        Case "145"
                            sum1 = CStr((-x_3 * val_4 - x_2 * val_3) / x_1)
                            temp = Val(sum1)
                            sum2 = -temp
                            sum3 = -val_1 + val_3 + val_4
                            strans1 = "fah ="
                            strans2 = "fbh ="
                            strans3 = "fbv ="
                        Case "125"
                            ' The vertical balance gives f1 first. It is then read back into temp,
                            ' where it plays the role of f3 in the moment balance.
                            sum1 = val_1 + val_5 - val_4
                            temp = Val(sum1)
                            sum2 = CStr((-x_3 * val_4 - x_2 * temp) / x_1)
                            ' fbh is read back from sum2 text and negated, so the order sum1,
                            ' sum2, sum3 cannot change.
                            sum3 = CStr(-Val(sum2))
                            strans1 = "f1 ="
                            strans2 = "fah ="
                            strans3 = "fbh ="
                        Case "135"
                            sum1 = val_1 + val_5 - val_3
                            temp = Val(sum1)
                            ' Here temp plays the role of f4, multiplying x_3, while f3 keeps its
                            ' x_2 term.
                            sum2 = CStr((-x_3 * temp - x_2 * val_3) / x_1)
                            sum3 = CStr(-Val(sum2))
                            strans1 = "f2 ="
                            strans2 = "fah ="
                            strans3 = "fbh ="
                        Case "05"
                            ' This pairs the fbh rule of case "5" with the fav rule of case "0".
                            ' The two are independent.
                            sum1 = -val_2
                            sum2 = -val_5 + val_3 + val_4
                            strans1 = "fbh ="
                            strans2 = "fav ="
                        Case "45"
                            ' This pairs the fbh rule with the fbv rule of case "4".
                            sum1 = -val_2
                            sum2 = -val_1 + val_3 + val_4
                            strans1 = "fbh ="
                            strans2 = "fbv ="
                        Case "25"
                            sum1 = -val_2
                            sum2 = val_1 + val_5 - val_4
                            strans1 = "fbh ="
                            strans2 = "f1 ="
                        Case "35"
                            sum1 = -val_2
                            sum2 = val_1 + val_5 - val_3
                            strans1 = "fbh ="
                            strans2 = "f2 ="
                        ' fbh is the negative of f2, and the outer minus sign offsets that. With
                        ' f2 = -10, fbh = 10 and x1 = -(-16) / 10 = 1.6.
                        Case "5x12"
                            sum1 = -val_2
                            temp = Val(sum1)
                            sum2 = CStr(-(-x_3 * val_4 - x_2 * val_3) / temp)
                            strans1 = "fbh ="
                            strans2 = "x1 ="
                        Case "5x13"
                            sum1 = -val_2
                            temp = Val(sum1)
                            ' fbh is read back into temp and multiplies x_1 in the moment balance.
                            ' An f3 of 0 divides by zero.
                            sum2 = CStr(-(-x_3 * val_4 - x_1 * temp) / val_3)
                            strans1 = "fbh ="
                            strans2 = "x2 ="
                        Case "5x14"
                            sum1 = -val_2
                            temp = Val(sum1)
                            ' fbh, read back into temp, multiplies x_1 here. An f4 of 0 divides by
                            ' zero.
                            sum2 = CStr((-x_1 * temp - x_2 * val_3) / val_4)
                            strans1 = "fbh ="
                            strans2 = "x3 ="
                        Case "025"
                            ' f1 comes from the moment balance with f3 as the unknown. fav uses that
                            ' f1 through temp, as f3 reads 0 from its "?" field.
                            sum1 = CStr((-x_1 * val_2 - x_3 * val_4) / x_2)
                            temp = Val(sum1)
                            sum2 = -val_2
                            sum3 = val_4 + temp - val_5
                            strans1 = "f1 ="
                            strans2 = "fbh ="
                            strans3 = "fav ="
                        Case "035"
                            ' The moment balance is divided by x_3 to give this result. With x1 =
                            ' 1.6, f2 = -10, x2 = 1, f3 = 4 and x3 = 2 this is (16 - 4) / 2 = 6,
                            ' which recovers f4.
                            sum1 = CStr((-x_1 * val_2 - x_2 * val_3) / x_3)
                            temp = Val(sum1)
                            sum2 = -val_2
                            sum3 = temp + val_3 - val_5
                            strans1 = "f2 ="
                            strans2 = "fbh ="
                            strans3 = "fav ="
                        Case "124"
                            sum1 = -val_6
                            ' The moment balance is divided by x_2. With the same numbers, (16 -
                            ' 12) / 1 = 4, which recovers f3.
                            sum2 = CStr((-x_1 * val_2 - x_3 * val_4) / x_2)
                            temp = Val(sum2)
                            ' fbv takes the value just solved through temp, so sum2 must be parsed
                            ' before this line.
                            sum3 = val_4 + temp - val_1
                            strans1 = "fah ="
                            strans2 = "f1 ="
                            strans3 = "fbv ="
                        Case "134"
                            sum1 = -val_6
                            sum2 = CStr((-x_1 * val_2 - x_2 * val_3) / x_3)
                            temp = Val(sum2)
                            sum3 = val_4 + temp - val_1
                            strans1 = "fah ="
                            strans2 = "f2 ="
                            strans3 = "fbv ="
                    End Select
                    'angle of resolution forces
                Case 6
                    ' F1, F2 and F3 here use the sines and cosines of a1 and a2. As in case 0, a
                    ' zero sine switches to the cosine form.
                    Select Case der_maths
                        Case "0"
                            ' A zero sine of a2 switches to the horizontal balance, which has no
                            ' f3 term.
                            If sx2 = 0 Then
                                sum1 = CStr(-val_2 * cos_1 / cos_2)
                            Else
                                ' Example: f2 = 4, a1 = 30, a2 = 90 and f3 = 10 give (10 - 2) / 1
                                ' = 8.
                                sum1 = CStr((val_3 - val_2 * sx1) / sx2)
                            End If
                            strans1 = "F1 ="
                        Case "1"
                            If sx1 = 0 Then
                                sum1 = CStr(-val_1 * cos_2 / cos_1)
                            Else
                                ' With f1 = 8 from the example above: (10 - 8) / 0.5 = 4, which
                                ' recovers f2.
                                sum1 = CStr((val_3 - val_1 * sx2) / sx1)
                            End If
                            strans1 = "F2 ="
                        Case "2"
                            ' With f1 = 8, f2 = 4, a1 = 30 and a2 = 90 this is 8 + 2 = 10, which
                            ' recovers f3.
                            sum1 = CStr(-(-val_1 * sx2 - val_2 * sx1))
                            strans1 = "F3 ="
                        Case "6"
                            ' With the same numbers, temp = (10 - 8) / 4 = 0.5, giving 30 degrees.
                            ' An f2 of 0 makes temp infinite.
                            temp = (val_3 - val_1 * sx2) / val_2
                            ' Atan(t / Sqrt(1 - t ^ 2)) is the arcsine of t in degrees, so t = 0.5
                            ' gives 30. Results lie only between -90 and 90, so 150 degrees comes
                            ' back as 30.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)) * 180 / pi)
                            strans1 = "Angle 1 ="
                        Case "7"
                            ' With f1 = 8, f2 = 4, a1 = 30 and f3 = 10, temp = (10 - 2) / 8 = 1.
                            ' The arcsine line then divides by zero and returns 90 degrees, which
                            ' recovers a2.
                            temp = (val_3 - val_2 * sx1) / val_1
                            ' Same arcsine as above, here with val_1 as the divisor.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)) * 180 / pi)
                            strans1 = "Angle 2 ="
                    End Select
                    'mutiple resolution forces
                Case 7
                    Select Case der_maths
                        Case "0"
                            ' F1 is the horizontal sum of f6 and the three angled forces f3, f2,
                            ' f5 at a1, a2, a3.
                            sum1 = -(-val_5 * cos_3 - val_2 * cos_2 - val_3 * cos_1 - val_6)
                            ' Example: f3 = 10 at a1 = 60, f2 = 4 at a2 = 0, f5 = 0 and f6 = 1
                            ' give F1 = 5 + 4 + 0 + 1 = 10.
                            strans1 = "F1 ="
                        Case "1"
                            If sx2 = 0 Then
                                ' When the sine is zero, f2 comes from the horizontal balance over
                                ' cos_2 instead of the vertical one over sx2.
                                sum1 = CStr((-val_5 * cos_3 + val_1 - val_3 * cos_1 - val_6) / cos_2)
                            Else
                                ' f4 is the vertical total here. It is balanced against the
                                ' vertical parts of f3 and f5, and the rest is divided by sx2.
                                sum1 = CStr((-val_3 * sx1 - val_5 * sx3 + val_4) / sx2)
                            End If
                            strans1 = "F2 ="
                        Case "2"
                            If sx1 = 0 Then
                                sum1 = CStr((-val_5 * cos_3 - val_2 * cos_2 + val_1 - val_6) / cos_1)
                            Else
                                ' This is the same vertical balance, solved for f3 over sx1. a1 =
                                ' 0 switches to the horizontal form above.
                                sum1 = CStr((-val_2 * sx2 - val_5 * sx3 + val_4) / sx1)
                            End If
                            strans1 = "F3 ="
                        Case "3"
                            ' With the example at F1, F4 = 10 * 0.866 + 0 + 0, about 8.66.
                            sum1 = CStr(-(-val_3 * sx1 - val_2 * sx2 - val_5 * sx3))
                            strans1 = "F4 ="
                        Case "4"
                            If sx3 = 0 Then
                                sum1 = CStr((-val_2 * cos_2 - val_3 * cos_1 + val_1 - val_6) / cos_3)
                            Else
                                ' This is the same vertical balance, solved for f5 over sx3.
                                sum1 = CStr((-val_3 * sx1 - val_2 * sx2 + val_4) / sx3)
                            End If
                            strans1 = "F5 ="
                        Case "5"
                            ' With the F1 example, f1 = 10 gives 10 - 5 - 4 - 0 = 1, which
                            ' recovers f6.
                            sum1 = val_1 - val_3 * cos_1 - val_2 * cos_2 - val_5 * cos_3
                            strans1 = "F6 ="
                        Case "6"
                            ' An f3 of 0 makes temp infinite. The angle line then gives Atan of
                            ' Infinity over NaN, which is NaN.
                            temp = (-val_5 * sx3 - val_2 * sx2 + val_4) / val_3
                            ' Arcsine in degrees as in case 6. The same range from -90 to 90 and
                            ' the same NaN rules apply.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)) * 180 / pi)
                            strans1 = "Angle 1 ="
                        Case "7"
                            ' This is the angle for a2, with f2 as the divisor.
                            temp = (-val_5 * sx3 - val_3 * sx1 + val_4) / val_2
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)) * 180 / pi)
                            strans1 = "Angle 2 ="
                        Case "8"
                            ' This is the angle for a3, with f5 as the divisor.
                            temp = (-val_2 * sx2 - val_3 * sx1 + val_4) / val_5
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)) * 180 / pi)
                            strans1 = "Angle 3 ="
                        Case "35"
                            ' The vertical f4 and the horizontal f6 are independent, so they can
                            ' be computed in either order.
                            sum1 = CStr(-(-val_3 * sx1 - val_2 * sx2 - val_5 * sx3))
                            sum2 = val_1 - val_3 * cos_1 - val_2 * cos_2 - val_5 * cos_3
                            strans1 = "f4 ="
                            strans2 = "f6 ="
                        Case "25"
                            ' f3 must be parsed back before f6, because f6 uses it through temp.
                            sum1 = CStr((-val_5 * sx3 - val_2 * sx2 + val_4) / sx1)
                            temp = Val(sum1)
                            sum2 = val_1 - temp * cos_1 - val_2 * cos_2 - val_5 * cos_3
                            strans1 = "f3 ="
                            strans2 = "f6 ="
                        Case "02"
                            ' f3 comes from the vertical balance and is read back. The horizontal
                            ' f1 then uses it in place of the "?" field's 0.
                            sum1 = CStr((-val_5 * sx3 - val_2 * sx2 + val_4) / sx1)
                            temp = Val(sum1)
                            sum2 = -(-val_5 * cos_3 - val_2 * cos_2 - temp * cos_1 - val_6)
                            strans1 = "f3 ="
                            strans2 = "f1 ="
                        Case "03"
                            sum1 = CStr(-(-val_3 * sx1 - val_2 * sx2 - val_5 * sx3))
                            temp = Val(sum1)
                            sum2 = -(-val_5 * cos_3 - val_2 * cos_2 - val_3 * cos_1 - val_6)
                            strans1 = "f4 ="
                            strans2 = "f1 ="
                        Case "01"
                            ' f2 is solved vertically, then read back to enter the horizontal sum
                            ' for f1.
                            sum1 = CStr((-val_5 * sx3 - val_3 * sx1 + val_4) / sx2)
                            temp = Val(sum1)
                            sum2 = -(-val_5 * cos_3 - temp * cos_2 - val_3 * cos_1 - val_6)
                            strans1 = "f2 ="
                            strans2 = "f1 ="
                        Case "45"
                            ' f5 is solved over sx3, then read back for f6. a3 = 0 gives Infinity
                            ' or NaN, as there is no cosine fallback here.
                            sum1 = CStr((-val_2 * sx2 - val_3 * sx1 + val_4) / sx3)
                            temp = Val(sum1)
                            sum2 = val_1 - val_3 * cos_1 - val_2 * cos_2 - temp * cos_3
                            strans1 = "f5 ="
                            strans2 = "f6 ="
                        Case "04"
                            ' This solves the same f5 as case "45", then feeds it into the f1
                            ' horizontal sum instead.
                            sum1 = CStr((-val_2 * sx2 - val_3 * sx1 + val_4) / sx3)
                            temp = Val(sum1)
                            sum2 = -(-temp * cos_3 - val_2 * cos_2 - val_3 * cos_1 - val_6)
                            strans1 = "f5 ="
                            strans2 = "f1 ="
                        Case "56"
                            temp = (-val_5 * sx3 - val_2 * sx2 + val_4) / val_3
                            ' Unlike cases "6" to "8", this angle stays in radians (no * 180 /
                            ' pi), because it is read back and passed straight to Cos for f6. The
                            ' shown Angle value is therefore in radians.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            ' Example: temp = 0.5 gives about 0.5236, the angle in radians. Cos of
                            ' it is about 0.866, the value cos_1 would hold for 30 degrees.
                            temp = Val(sum1)
                            sum2 = val_1 - val_3 * Cos(temp) - val_2 * cos_2 - val_5 * cos_3
                            strans1 = "Angle 1 ="
                            strans2 = "f6 ="
                        Case "57"
                            temp = (-val_5 * sx3 - val_3 * sx1 + val_4) / val_2
                            ' The angle a2 stays in radians so that it can replace cos_2 through
                            ' Cos(temp) below.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            temp = Val(sum1)
                            sum2 = val_1 - val_3 * cos_1 - val_2 * Cos(temp) - val_5 * cos_3
                            strans1 = "Angle 2 ="
                            strans2 = "f6 ="
                        Case "58"
                            temp = (-val_3 * sx1 - val_2 * sx2 + val_4) / val_5
                            ' The angle a3 stays in radians so that it can replace cos_3 through
                            ' Cos(temp) below.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            temp = Val(sum1)
                            sum2 = val_1 - val_3 * cos_1 - val_2 * cos_2 - val_5 * Cos(temp)
                            strans1 = "Angle 3 ="
                            strans2 = "f6 ="
                        Case "06"
                            temp = (-val_5 * sx3 - val_2 * sx2 + val_4) / val_3
                            ' The angle again stays in radians so that Cos(temp) below gets the
                            ' unit it expects.
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            temp = Val(sum1)
                            ' f1 is the horizontal total, using Cos of the angle just solved in
                            ' place of cos_1.
                            sum2 = -(-val_5 * cos_3 - val_2 * cos_2 - val_3 * Cos(temp) - val_6)
                            strans1 = "Angle 1 ="
                            strans2 = "f1 ="
                        Case "07"
                            temp = (-val_5 * sx3 - val_3 * sx1 + val_4) / val_2
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            temp = Val(sum1)
                            ' This follows case "06", with the solved a2 replacing cos_2 in the f1
                            ' sum.
                            sum2 = -(-val_5 * cos_3 - val_2 * Cos(temp) - val_3 * cos_1 - val_6)
                            strans1 = "Angle 2 ="
                            strans2 = "f1 ="
                        Case "08"
                            temp = (-val_2 * sx2 - val_3 * sx1 + val_4) / val_5
                            sum1 = CStr(Atan(temp / Sqrt(-temp * temp + 1)))
                            temp = Val(sum1)
                            ' This follows case "06", with the solved a3 replacing cos_3 in the f1
                            ' sum.
                            sum2 = -(-val_5 * Cos(temp) - val_2 * cos_2 - val_3 * cos_1 - val_6)
                            strans1 = "Angle 3 ="
                            strans2 = "f1 ="
                    End Select
            End Select
        End With
' Reached both after the Select finishes and on any runtime error. Only the Exit Sub returns on
' empty input skip error_pro.
avoid_com_data_error:
        ' No Resume or Err.Clear comes before this call, so after a trapped error the error state
        ' is still set when error_pro runs.
        Call error_pro()
    End Sub
End Module
