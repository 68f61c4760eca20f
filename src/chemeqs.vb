' Computes a stage count from a quadratic whose coefficients are stored in module fields, and
' fills a three-stream, two-substance mass and percentage table on the main form's flex grid.
' solve_quad reads A1, B1, C1, fact_ass and s, plus text boxes on MainForm. It picks a root
' between 0 and 1 and leaves r1, C2 to c6, beta and num_stages in public fields for callers to
' read. The rect and strip flags choose which pass runs, and each flag is cleared after its pass
' succeeds. setup_grid writes the row and column labels, and each case_ sub then overwrites the
' Mass and % cells, taking most inputs from the _stream_info_ text boxes and one or two from the
' t_mass_str and per_mass_str fields, which must be set before the call.
Option Strict Off
Option Explicit On
Module chemeqs
	Public mass_str_int As Double
	Public mass_str_int1 As Double
	Public mass_str_int2 As Double
	Public t_mass_sub_1_st1 As Double
	''' <summary>
	''' Stream 1 substance 1 percentage on a 0 to 100 scale. case_1, case_6, case_24 and case_25
	''' read it in place of _stream_info_1, and they show per_mass_str1 / 100 in the % column.
	''' </summary>
	Public per_mass_str1 As Double
	''' <summary>
	''' Stream 2 total mass, read in place of _stream_info_2 by case_2, case_02, case_04, case_15,
	''' case_23 and case_24. If nothing assigns it first, it keeps the Double default of 0 and those
	''' subs write zeros into the stream 2 mass rows.
	''' </summary>
	Public t_mass_str2 As Double
	''' <summary>
	''' Stream 2 substance 1 percentage on a 0 to 100 scale, read in place of _stream_info_3 by
	''' case_3, case_02, case_12 and case_34.
	''' </summary>
	Public per_mass_str2 As Double
	''' <summary>
	''' Stream 3 total mass, read in place of _stream_info_4 by case_4, case_03, case_13, case_15,
	''' case_25 and case_34.
	''' </summary>
	Public t_mass_str3 As Double
	''' <summary>
	''' Stream 3 substance 1 percentage on a 0 to 100 scale, read in place of _stream_info_5 by
	''' case_5, case_03, case_14 and case_23.
	''' </summary>
	Public per_mass_str3 As Double
	''' <summary>
	''' Stream 1 total mass, read by case_6, case_04, case_12, case_13 and case_14. case_0 takes the
	''' same quantity as its argument instead of reading this field.
	''' </summary>
	Public t_mass_str1 As Double
	Public dilute_save_option As Boolean
	''' <summary>
	''' When True, the next solve_quad call runs the pass that reads tops_text and f_text.
	''' solve_quad sets it back to False only when that pass reaches its end, so a pass stopped by a
	''' message box leaves it True.
	''' </summary>
	Public rect As Boolean
	''' <summary>
	''' When True, solve_quad runs the pass that reads f_text and bots_text. Like rect, it is
	''' cleared only after a pass that completes.
	''' </summary>
	Public strip As Boolean
	''' <summary>
	''' Ratio fact_ass / (s * C2^2). Its natural log is the divisor that turns the log of c5 into
	''' num_stages, so c6 = 1 makes that divisor zero.
	''' </summary>
	Public c6 As Double
	''' <summary>
	''' Lower composition minus r1: f_text in the rect pass, bots_text in the strip pass. It sits in
	''' the denominator of c5, so a text value equal to r1 divides by zero there.
	''' </summary>
	Public c4 As Double
	''' <summary>
	''' 1 + (fact_ass - 1) * r1. It is computed first because both beta and c6 use its square.
	''' </summary>
	Public C2 As Double
	''' <summary>
	''' Discriminant from the latest solve_quad pass. It keeps its value even when that pass stops
	''' on a negative result.
	''' </summary>
	Public delta As Double
	''' <summary>
	''' Constant term of the quadratic. A1, B1 and C1 are read only by solve_quad and are not set
	''' anywhere in this module.
	''' </summary>
	Public C1 As Double
	''' <summary>
	''' Leading coefficient. Both roots divide by 2 * A1, so A1 = 0 gives infinite or NaN roots
	''' under Double division, neither passes the 0 to 1 test, and the second message box follows.
	''' </summary>
	Public A1 As Double
	Public root1 As Double
	Public xo As Double
	''' <summary>
	''' Divides into c6 and multiplies the numerator of beta. s = 0 makes beta 0 and c6 infinite.
	''' </summary>
	Public s As Double
	''' <summary>
	''' Factor used in C2, beta and c6. A value of 1 makes C2 equal 1 and, for s other than 1, beta
	''' equal 0, which reduces c5 to C3 / c4.
	''' </summary>
	Public fact_ass As Double
	Public b As Double
	Public xn As Double
	Public root2 As Double
	''' <summary>
	''' Linear coefficient. solve_quad uses only its square and its negation.
	''' </summary>
	Public B1 As Double
	''' <summary>
	''' s * C2 * (fact_ass - 1) / (fact_ass - s * C2^2). The denominator is zero exactly when c6
	''' equals 1.
	''' </summary>
	Public beta As Double
	''' <summary>
	''' Root chosen by solve_quad, always kept inside the open range 0 to 1 when a pass succeeds. It
	''' is not reset between calls.
	''' </summary>
	Public r1 As Double
	''' <summary>
	''' Upper composition minus r1: tops_text in the rect pass, f_text in the strip pass.
	''' </summary>
	Public C3 As Double
	''' <summary>
	''' Ratio whose natural log is the numerator of num_stages. It is stored separately, although
	''' num_stages recomputes the same expression inline.
	''' </summary>
	Public c5 As Double
	''' <summary>
	''' Stage count as a raw Double, not rounded. It can be fractional, NaN or infinite depending on
	''' the inputs.
	''' </summary>
	Public num_stages As Double
	''' <summary>
	''' Appended to the end of both solve_quad failure messages, so whatever text the caller puts
	''' here appears in the warning.
	''' </summary>
	Public wrong_text As String
	
	
	''' <summary>
	''' Runs the rect pass when rect is True and then the strip pass when strip is True. With both
	''' set, both run in that order against the same A1, B1 and C1, and the second pass overwrites
	''' every output the first wrote. With neither set, nothing changes.
	''' </summary>
	Public Sub solve_quad()
		' A runtime error jumps to the label at the end, which calls error_pro. The message-box
		' exits return before reaching that label.
		On Error GoTo err_solve_quad
		' In VB.NET this declares both names as Double, so quad_1 is not an Object.
		Dim quad_1, quad_2 As Double
		' Runs against the form's default instance, so .tops_text, .f_text and .bots_text resolve
		' to that form's text boxes.
		With MainForm.DefInstance
			If rect = True Then
				'get the delta
				delta = Math.Pow(B1, 2) - 4 * A1 * C1
				
				'Test if delta is negative solving the equation
				If delta < 0 Then
					'If delta test fails, identify which mixing unit has an error
					MsgBox("Problem can not be solved, due too calculated negative solutios i the Quadratic equation, check/adjust the input data. " & wrong_text, 48 + 0 + 0, "Distillation")
					' Returning here leaves rect True and every output field holding its previous
					' value, so num_stages still shows the last successful result.
					Exit Sub
				End If
				
				'solve the quadratic equation, both roots
				quad_1 = (-B1 + Math.Sqrt(delta)) / (2 * A1)
				' Continuing the example, quad_2 = (1.5 - 0.5) / 2 = 0.5.
				quad_2 = (-B1 - Math.Sqrt(delta)) / (2 * A1)
				
				'choose the correct root
				If quad_1 > 0 And quad_1 < 1 Then r1 = quad_1
				' In the example only this test passes, so r1 = 0.5.
				If quad_2 > 0 And quad_2 < 1 Then r1 = quad_2
				
				'If both roots can not be accepted, give error message
				If r1 <> quad_1 And r1 <> quad_2 Then
					' Style 48 shows the exclamation icon with a single OK button. The return
					' below again leaves rect set.
					MsgBox("No solution can be found to the Quadratic equation, check/adjust input data" & wrong_text, 48 + 0 + 0, "Distillation")
					Exit Sub
				End If
				
				' With fact_ass = 2 and r1 = 0.2, C2 = 1 + 1 * 0.2 = 1.2, so C2^2 = 1.44.
				C2 = 1 + (fact_ass - 1) * r1
				' Val returns 0 for text that does not begin with a number, so an empty tops box
				' gives C3 = -r1.
				C3 = Val(.tops_text.Text) - r1
				' With tops_text 0.4 and f_text 0.3 and r1 = 0.2, C3 = 0.2 and c4 = 0.1.
				c4 = Val(.f_text.Text) - r1
				' Continuing with s = 1: beta = 1.2 * 1 / (2 - 1.44) = 1.2 / 0.56, about 2.143.
				beta = (s * C2 * (fact_ass - 1)) / (fact_ass - (s * Math.Pow(C2, 2)))
				' Continuing: 0.2 * (1 - 0.2143) / (0.1 * (1 - 0.4286)) = 0.1571 / 0.0571, about
				' 2.75.
				c5 = (C3 * (1 - (beta * c4))) / (c4 * (1 - (beta * C3)))
				' Continuing: 2 / (1 * 1.44), about 1.389.
				c6 = fact_ass / (s * Math.Pow(C2, 2))
				' log(c5) / log(c6); the example gives 1.0116 / 0.3285, about 3.08 stages. Double
				' division and Math.Log raise no error, so a negative ratio gives NaN and c6 = 1
				' gives an infinite or NaN count without reaching the error label.
				num_stages = Math.Log((C3 * (1 - (beta * c4))) / (c4 * (1 - (beta * C3)))) / Math.Log(fact_ass / (s * Math.Pow(C2, 2)))
				' Cleared only after every output is written, so the flag records whether this
				' pass still has to run.
				rect = False
				
			End If
			
			' Same sequence as the rect pass, with the same coefficients; only the text boxes that
			' feed C3 and c4 differ.
			If strip = True Then
				'get the delta
				delta = Math.Pow(B1, 2) - 4 * A1 * C1
				
				'Test if delta is negative solving the equation
				If delta < 0 Then
					'If delta test fails, identify which mixing unit has an error
					MsgBox("Problem can not be solved, due too calculated negative solutios i the Quadratic equation, check/adjust the input data " & wrong_text, 48 + 0 + 0, "Distillation")
					' Returning here keeps strip True. If the rect pass already ran in this call,
					' its outputs remain in place and rect stays cleared.
					Exit Sub
				End If
				
				'solve the quadratic equation, both roots
				quad_1 = (-B1 + Math.Sqrt(delta)) / (2 * A1)
				' The roots match those of the rect pass whenever A1, B1 and C1 have not changed
				' between the two passes.
				quad_2 = (-B1 - Math.Sqrt(delta)) / (2 * A1)
				
				'choose the correct root
				If quad_1 > 0 And quad_1 < 1 Then r1 = quad_1
				' As in the rect pass, the second root takes precedence when both fall strictly
				' inside 0 to 1.
				If quad_2 > 0 And quad_2 < 1 Then r1 = quad_2
				
				'If both roots can not be accepted, give error message
				If r1 <> quad_1 And r1 <> quad_2 Then
					' Same r1 carry-over applies. A value left from the rect pass in this same
					' call counts as an earlier value here.
					MsgBox("No solution can be found to the Quadratic equation, check/adjust input data" & wrong_text, 48 + 0 + 0, "Distillation")
					Exit Sub
				End If
				
				' C2 is recomputed from r1 even though it matches the rect value when the roots
				' are unchanged.
				C2 = 1 + (fact_ass - 1) * r1
				' The stripping pass takes its upper composition from f_text, where the rect pass
				' took it from tops_text.
				C3 = Val(.f_text.Text) - r1
				' bots_text equal to r1 makes c4 zero and divides c5 by zero.
				c4 = Val(.bots_text.Text) - r1
				beta = (s * C2 * (fact_ass - 1)) / (fact_ass - (s * Math.Pow(C2, 2)))
				c5 = (C3 * (1 - (beta * c4))) / (c4 * (1 - (beta * C3)))
				c6 = fact_ass / (s * Math.Pow(C2, 2))
				' Same formula as the rect pass. Its result replaces any num_stages the rect pass
				' produced earlier in this call.
				num_stages = Math.Log((C3 * (1 - (beta * c4))) / (c4 * (1 - (beta * C3)))) / Math.Log(fact_ass / (s * Math.Pow(C2, 2)))
				' Cleared only on success, mirroring rect.
				strip = False
			End If
		End With
		
' Normal flow also falls through to this label. Err.Number is 0 then, so error_pro runs only after
' a jump from the On Error statement.
err_solve_quad: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	
	'this sub initiates the flex grid
	Public Sub setup_grid()
		' Addresses each cell by setting Col and Row and then Text. Row 14 is the highest written,
		' so the grid needs at least 15 rows and 3 columns before this runs.
		With MainForm.DefInstance.AxMSFlexGriddil
			
			' Widths are increased from their current values rather than set, so each call widens
			' the columns again.
			.set_ColWidth(0, .get_ColWidth(0) + 100)
			.set_ColWidth(1, .get_ColWidth(1) + 600)
			.set_ColWidth(2, .get_ColWidth(2) + 600)
			.Col = 1
			.Row = 0
			' Row 0 is the header row. Column 1 receives masses and column 2 the percentage
			' values.
			.Text = "Mass"
			
			.Col = 2
			.Row = 0
			.Text = "%"
			.Col = 0
			.Row = 1
			' Stream blocks start at rows 1, 6 and 11, each followed by Substance 1, Substance 2
			' and Totals rows. Rows 5 and 10 are left blank as separators.
			.Text = "Stream 1"
			
			.Col = 0
			.Row = 2
			.Text = "Substance 1"
			.Col = 0
			.Row = 3
			.Text = "Substance 2"
			.Col = 0
			.Row = 4
			.Text = "Totals"
			.Col = 0
			.Row = 6
			.Text = "Stream 2"
			.Col = 0
			.Row = 7
			.Text = "Substance 1"
			.Col = 0
			.Row = 8
			.Text = "Substance 2"
			.Col = 0
			.Row = 9
			.Text = "Totals"
			.Col = 0
			.Row = 11
			.Text = "Stream 3"
			.Col = 0
			.Row = 12
			.Text = "Substance 1"
			.Col = 0
			.Row = 13
			.Text = "Substance 2"
			.Col = 0
			.Row = 14
			.Text = "Totals"
			
			' Column 0 widens a second time, 900 in total per call, after its labels are written.
			.set_ColWidth(0, .get_ColWidth(0) + 800)
			
		End With
		
	End Sub
	''' <summary>
	''' Fills the table, taking stream 1 mass from the argument. Elsewhere, _stream_info_2 and
	''' _stream_info_4 hold the stream 2 and 3 masses, and _stream_info_1, _stream_info_3 and
	''' _stream_info_5 hold the substance 1 percentages of streams 1 to 3.
	''' </summary>
	Public Sub case_0(ByVal t_mass_str1_ As Double)
		On Error GoTo err_case_0
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' Example: argument 200 and stream 1 percentage 40 give 200 * 40 / 100 = 80.
			.AxMSFlexGriddil.Text = t_mass_str1_ * Val(._stream_info_1.Text) / 100
			' The cell text is read back into the shared total variable, so the sum below uses the
			' value as stored in the grid.
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			' Example continues: 200 * ((100 - 40) / 100) = 120.
			.AxMSFlexGriddil.Text = t_mass_str1_ * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			' Subtracting the negation forces a numeric sum; if the totals hold text read from the
			' grid, + would join the strings. In the example, 80 - -120 = 200.
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Stream 2 rows 7 to 9 follow the same split, with mass from _stream_info_2 and
			' percentage from _stream_info_3.
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Stream 3 rows 12 to 14 use _stream_info_4 as mass and _stream_info_5 as percentage.
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			' The % column holds fractions, not percentages: 40 is shown as 0.4 and its complement
			' as 0.6.
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			' p / 100 + (100 - p) / 100 is 1 for any p, even outside 0 to 100. For example, 150
			' shows 1.5 and -0.5 with a total of 1.
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
' Reached after a normal finish as well; error_pro runs only when an error was raised.
err_case_0: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Same layout as case_0, except the stream 1 percentage comes from per_mass_str1 and the
	''' stream 1 mass from _stream_info_0.
	''' </summary>
	Public Sub case_1()
		On Error GoTo err_case_1
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' Example: per_mass_str1 = 25 and mass 80 give 20 for substance 1 and 60 for substance
			' 2.
			.AxMSFlexGriddil.Text = (per_mass_str1 * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - per_mass_str1) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			' Column 2 for stream 1 is derived from the field, so it ignores whatever
			' _stream_info_1 holds.
			.AxMSFlexGriddil.Text = per_mass_str1 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - per_mass_str1) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			' Totals 1, following the p / 100 rule, whatever value per_mass_str1 has.
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_1: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes stream 2 mass from t_mass_str2 and everything else from the text boxes. Unlike the
	''' other case_ subs, it sets no error handler, so a failure reaches the caller instead of
	''' error_pro.
	''' </summary>
	Public Sub case_2()
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: t_mass_str2 = 150 and a stream 2 percentage of 10 give 15 and 135, total
			' 150.
			.AxMSFlexGriddil.Text = (t_mass_str2 * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			' The stream 2 mass total reproduces t_mass_str2 up to rounding, because the two parts
			' split one mass.
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
	End Sub
	''' <summary>
	''' Takes the stream 2 percentage from per_mass_str2; both masses and the other two percentages
	''' come from the text boxes.
	''' </summary>
	Public Sub case_3()
		On Error GoTo err_case_3
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: mass 120 with per_mass_str2 = 50 gives 60 and 60.
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * per_mass_str2) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - per_mass_str2) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			' The stream 2 % cells come from the field, so the _stream_info_3 box does not affect
			' this table.
			.AxMSFlexGriddil.Text = per_mass_str2 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - per_mass_str2) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
' Catches errors from the cell writes and Val calls above and passes them to error_pro.
err_case_3: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
		
	End Sub
	''' <summary>
	''' Takes stream 3 mass from t_mass_str3; streams 1 and 2 and all percentages come from the text
	''' boxes.
	''' </summary>
	Public Sub case_4()
		On Error GoTo err_case_4
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 40 and a stream 3 percentage of 75 give 30 and 10, total 40.
			.AxMSFlexGriddil.Text = (t_mass_str3 * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			' The percentage still comes from _stream_info_5 even though the mass came from the
			' field.
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_4: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
		
	End Sub
	''' <summary>
	''' The stream 3 percentage comes from per_mass_str3. All masses and the stream 1 and 2
	''' percentages come from the text boxes.
	''' </summary>
	Public Sub case_5()
		' Errors anywhere in the fill go to the label at the end and then to error_pro.
		On Error GoTo err_case_5
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: mass 50 with per_mass_str3 = 30 gives 15 and 35.
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * per_mass_str3) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - per_mass_str3) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			' Shown as a fraction, so per_mass_str3 = 30 appears as 0.3 and its complement as 0.7.
			.AxMSFlexGriddil.Text = per_mass_str3 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - per_mass_str3) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_5: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
		
	End Sub
	''' <summary>
	''' Takes both the stream 1 mass and percentage from t_mass_str1 and per_mass_str1, so stream 1
	''' ignores _stream_info_0 and _stream_info_1 entirely.
	''' </summary>
	Public Sub case_6()
		On Error GoTo err_case_6
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' Example: per_mass_str1 = 20 and t_mass_str1 = 500 give 100 and 400, total 500.
			.AxMSFlexGriddil.Text = (per_mass_str1 * t_mass_str1) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = t_mass_str1 * ((100 - per_mass_str1) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			' Stream 1 % cells come from per_mass_str1, matching the mass split above.
			.AxMSFlexGriddil.Text = per_mass_str1 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - per_mass_str1) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
' Same handler as the other case_ subs: it is reached on normal completion too and acts only when
' Err.Number is nonzero.
err_case_6: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
		
	End Sub
	''' <summary>
	''' Takes both the stream 2 mass and percentage from t_mass_str2 and per_mass_str2. Streams 1
	''' and 3 come from the text boxes.
	''' </summary>
	Public Sub case_02()
		On Error GoTo err_case_02
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: t_mass_str2 = 300 and per_mass_str2 = 60 give 180 and 120, total 300.
			.AxMSFlexGriddil.Text = (t_mass_str2 * per_mass_str2) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - per_mass_str2) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			' Stream 2 % cells come from per_mass_str2, consistent with the masses above.
			.AxMSFlexGriddil.Text = per_mass_str2 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - per_mass_str2) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_02: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes both the stream 3 mass and percentage from t_mass_str3 and per_mass_str3. Streams 1
	''' and 2 come from the text boxes.
	''' </summary>
	Public Sub case_03()
		On Error GoTo err_case_03
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			' Multiplies before dividing by 100 where the other subs divide first; the result is
			' the same apart from floating-point rounding.
			.AxMSFlexGriddil.Text = (Val(._stream_info_0.Text) * (100 - Val(._stream_info_1.Text))) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 90 and per_mass_str3 = 10 give 9 and 81, total 90.
			.AxMSFlexGriddil.Text = (t_mass_str3 * per_mass_str3) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - per_mass_str3) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			' Stream 3 % cells come from per_mass_str3 rather than _stream_info_5.
			.AxMSFlexGriddil.Text = per_mass_str3 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - per_mass_str3) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_03: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Stream 1 mass comes from t_mass_str1 and stream 2 mass from t_mass_str2. Every percentage
	''' and all of stream 3 come from the text boxes.
	''' </summary>
	Public Sub case_04()
		' Any runtime error in the writes below goes to error_pro through the label at the end.
		On Error GoTo err_case_04
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' Example: t_mass_str1 = 60 with a stream 1 percentage of 50 gives 30 and 30.
			.AxMSFlexGriddil.Text = (t_mass_str1 * Val(._stream_info_1.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = t_mass_str1 * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: t_mass_str2 = 10 with a stream 2 percentage of 20 gives 2 and 8.
			.AxMSFlexGriddil.Text = (t_mass_str2 * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_04: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes stream 1 mass from t_mass_str1 and the stream 2 percentage from per_mass_str2.
	''' Everything else comes from the text boxes.
	''' </summary>
	Public Sub case_12()
		On Error GoTo err_case_12
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' The factors are written in the reverse order from case_04, with the same product.
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * t_mass_str1) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = t_mass_str1 * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: stream 2 mass 40 with per_mass_str2 = 35 gives 14 and 26.
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * per_mass_str2) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - per_mass_str2) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			' Stream 2 % cells come from per_mass_str2, while the stream 1 % cells still come from
			' _stream_info_1.
			.AxMSFlexGriddil.Text = per_mass_str2 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - per_mass_str2) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_12: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes stream 1 mass from t_mass_str1 and stream 3 mass from t_mass_str3. All percentages and
	''' the stream 2 mass come from the text boxes.
	''' </summary>
	Public Sub case_13()
		On Error GoTo err_case_13
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * t_mass_str1) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = t_mass_str1 * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 250 with a stream 3 percentage of 4 gives 10 and 240.
			.AxMSFlexGriddil.Text = (t_mass_str3 * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			' The total rebuilds t_mass_str3 from the two parts read back from the grid.
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_13: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes stream 1 mass from t_mass_str1 and the stream 3 percentage from per_mass_str3; the
	''' rest comes from the text boxes.
	''' </summary>
	Public Sub case_14()
		On Error GoTo err_case_14
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * t_mass_str1) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = t_mass_str1 * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: stream 3 mass 20 with per_mass_str3 = 45 gives 9 and 11.
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * per_mass_str3) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - per_mass_str3) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			' Stream 3 % cells come from per_mass_str3, so _stream_info_5 plays no part here.
			.AxMSFlexGriddil.Text = per_mass_str3 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - per_mass_str3) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_14: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Stream 1 comes wholly from the text boxes. Stream 2 mass comes from t_mass_str2, stream 3
	''' mass from t_mass_str3, and every percentage comes from the text boxes.
	''' </summary>
	Public Sub case_15()
		' Any runtime error in the fill goes to error_pro through the label at the end.
		On Error GoTo err_case_15
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: t_mass_str2 = 80 with a stream 2 percentage of 25 gives 20 and 60.
			.AxMSFlexGriddil.Text = (t_mass_str2 * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 30 with a stream 3 percentage of 50 gives 15 and 15.
			.AxMSFlexGriddil.Text = (t_mass_str3 * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_15: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes stream 2 mass from t_mass_str2 and the stream 3 percentage from per_mass_str3; stream
	''' 1 and the other inputs come from the text boxes.
	''' </summary>
	Public Sub case_23()
		On Error GoTo err_case_23
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (t_mass_str2 * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: stream 3 mass 70 with per_mass_str3 = 10 gives 7 and 63.
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * per_mass_str3) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - per_mass_str3) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			' Stream 3 % cells come from per_mass_str3; streams 1 and 2 % cells still come from
			' the text boxes.
			.AxMSFlexGriddil.Text = per_mass_str3 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - per_mass_str3) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_23: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes the stream 1 percentage from per_mass_str1 and stream 2 mass from t_mass_str2; stream
	''' 3 comes entirely from the text boxes.
	''' </summary>
	Public Sub case_24()
		On Error GoTo err_case_24
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			' Example: per_mass_str1 = 80 and stream 1 mass 50 give 40 and 10.
			.AxMSFlexGriddil.Text = (per_mass_str1 * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - per_mass_str1) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (t_mass_str2 * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = t_mass_str2 * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = (Val(._stream_info_4.Text) * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = Val(._stream_info_4.Text) * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			' Stream 1 % cells come from per_mass_str1, matching the mass split above.
			.AxMSFlexGriddil.Text = per_mass_str1 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - per_mass_str1) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
err_case_24: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes the stream 1 percentage from per_mass_str1 and stream 3 mass from t_mass_str3; stream
	''' 2 comes entirely from the text boxes.
	''' </summary>
	Public Sub case_25()
		On Error GoTo err_case_25
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (per_mass_str1 * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - per_mass_str1) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * Val(._stream_info_3.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - Val(._stream_info_3.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 60 with a stream 3 percentage of 30 gives 18 and 42.
			.AxMSFlexGriddil.Text = (t_mass_str3 * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			' Stream 1 % cells come from per_mass_str1, and stream 3 % cells still come from
			' _stream_info_5.
			.AxMSFlexGriddil.Text = per_mass_str1 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - per_mass_str1) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			.AxMSFlexGriddil.Text = Val(._stream_info_3.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_3.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
		End With
		
err_case_25: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
	''' <summary>
	''' Takes the stream 2 percentage from per_mass_str2 and stream 3 mass from t_mass_str3; stream
	''' 1 comes entirely from the text boxes.
	''' </summary>
	Public Sub case_34()
		On Error GoTo err_case_34
		With MainForm.DefInstance
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = (Val(._stream_info_1.Text) * Val(._stream_info_0.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = Val(._stream_info_0.Text) * ((100 - Val(._stream_info_1.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 7
			' Example: stream 2 mass 200 with per_mass_str2 = 15 gives 30 and 170.
			.AxMSFlexGriddil.Text = (Val(._stream_info_2.Text) * per_mass_str2) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = Val(._stream_info_2.Text) * ((100 - per_mass_str2) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 12
			' Example: t_mass_str3 = 12 with a stream 3 percentage of 25 gives 3 and 9.
			.AxMSFlexGriddil.Text = (t_mass_str3 * Val(._stream_info_5.Text)) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = t_mass_str3 * ((100 - Val(._stream_info_5.Text)) / 100)
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 1
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 2
			.AxMSFlexGriddil.Text = Val(._stream_info_1.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 3
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_1.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 4
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 7
			' Stream 2 % cells come from per_mass_str2; the other streams' % cells come from the
			' text boxes.
			.AxMSFlexGriddil.Text = per_mass_str2 / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 8
			.AxMSFlexGriddil.Text = (100 - per_mass_str2) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 9
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 12
			.AxMSFlexGriddil.Text = Val(._stream_info_5.Text) / 100
			sub_1_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 13
			.AxMSFlexGriddil.Text = (100 - Val(._stream_info_5.Text)) / 100
			sub_2_total = .AxMSFlexGriddil.Text
			.AxMSFlexGriddil.Col = 2
			.AxMSFlexGriddil.Row = 14
			.AxMSFlexGriddil.Text = sub_1_total - -sub_2_total
			
		End With
		
' Reached on normal completion too; error_pro runs only after a raised error.
err_case_34: 
		If Err.Number <> 0 Then
			Call error_pro()
		End If
	End Sub
End Module
