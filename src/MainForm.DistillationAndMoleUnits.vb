' Event handlers of the main form cover four tasks: counting distillation stages, finding the
' limiting reactant of aA + bB -> cC, setting up the mole-conversion grid for weight, mass or
' volume input, and filtering keystrokes in the stream fields. The handlers share state through
' module-level variables rather than arguments. The stage count loads A1, B1, C1, fact_ass,
' wrong_text and the strip/rect flags before each solve_quad call, then reads num_stages
' afterwards; the save buttons set table sizes and general_print before calling gensave. Results
' are written straight into labels as formatted text, and later steps read that text back with
' Val.
Imports System.Drawing.Printing

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	Private Sub Command5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command5.Click
		'---------------------------------------------------------------------------------------
		' This subrotine returns the number of rectifyind and stripping stages for Distilation.
		'---------------------------------------------------------------------------------------
		On Error GoTo e0
		
		' The rect and strip flags and wrong_text are set before each solve_quad call; rect stays
		' True for the second call, so only strip and wrong_text differ between the two solves.
		strip = False
		rect = True
		' s and b are the slope and intercept of the rectifying operating line y = R/(R+1)·x +
		' xD/(R+1); for R = 2 and a top value of 0.9, s = 0.667 and b = 0.3.
		s = Microsoft.VisualBasic.Val(R_flux.Text) / (Microsoft.VisualBasic.Val(R_flux.Text) + 1)
		b = Microsoft.VisualBasic.Val(tops_text.Text) / (Microsoft.VisualBasic.Val(R_flux.Text) + 1)
		
		' Substituting the line into the equilibrium curve y = αx/(1+(α-1)x) gives s(α-1)x² + (s +
		' b(α-1) - α)x + b = 0; with α = 2.5 and the values above, A1 = 1, B1 = -1.383 and C1 =
		' 0.3. CDbl raises an error on non-numeric text, where Val would return 0, and that error
		' jumps to e0.
		A1 = s * (CDbl(Rel_vol.Text) - 1)
		B1 = s + b * (CDbl(Rel_vol.Text) - 1) - CDbl(Rel_vol.Text)
		C1 = b
		fact_ass = CDbl(Rel_vol.Text)
		wrong_text = "Rectifying section"
		
		Call solve_quad()
		' num_stages is read only after solve_quad returns, and strunit_set is the shared display
		' format.
		Rect_num.Text = Format(num_stages, strunit_set)
		
		' The stripping line passes through (xB, xB) and meets the rectifying line at x = xF, so
		' its slope is (R·xF + xD - (R+1)xB)/((R+1)(xF - xB)) and its intercept is xB(1 - s). When
		' xF equals xB the denominators are zero, and Double division gives infinity or NaN
		' instead of raising an error.
		s = (Microsoft.VisualBasic.Val(R_flux.Text) * Microsoft.VisualBasic.Val(f_text.Text) + Microsoft.VisualBasic.Val(tops_text.Text) - (Microsoft.VisualBasic.Val(R_flux.Text) + 1) * Microsoft.VisualBasic.Val(bots_text.Text)) / ((Microsoft.VisualBasic.Val(R_flux.Text) + 1) * (Microsoft.VisualBasic.Val(f_text.Text) - Microsoft.VisualBasic.Val(bots_text.Text)))
		b = (Microsoft.VisualBasic.Val(f_text.Text) - Microsoft.VisualBasic.Val(tops_text.Text)) * Microsoft.VisualBasic.Val(bots_text.Text) / ((Microsoft.VisualBasic.Val(R_flux.Text) + 1) * (Microsoft.VisualBasic.Val(f_text.Text) - Microsoft.VisualBasic.Val(bots_text.Text)))
		
		
		' This is the same quadratic as the rectifying one, but built with the stripping-section
		' volatility.
		A1 = s * (CDbl(rel_strip.Text) - 1)
		B1 = s + b * (CDbl(rel_strip.Text) - 1) - CDbl(rel_strip.Text)
		C1 = b
		strip = True
		
		' Here fact_ass uses Val, so blank text gives 0, while the CDbl calls above stop on it.
		fact_ass = Microsoft.VisualBasic.Val(rel_strip.Text)
		wrong_text = "Stripping section"
		
		Call solve_quad()
		strip_num.Text = Format(num_stages, strunit_set)
' Control falls through to e0 after normal completion too, so error_pro runs on every click.
e0: 
		error_pro()
	End Sub
	''' <summary>
	''' The coefficients a, b and c come from amol, bmol and cmol, and a "?" in a mass field marks
	''' the unknown.
	''' </summary>
	Private Sub calch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calch.Click
		' This routine solves the limiting reactants problem in chemical equation.
		'-------------------------------------------------------------------------
		Dim prod_chk As Double
		Dim lm_swap As Boolean = mmswap.Checked
		Dim r1, r2 As Double
		Dim diff_ch1, diff_ch2 As Double
		Dim remain As Double
		On Error GoTo e0
		
		' Only one unknown is accepted, and the product mass may not be unknown together with
		' either reactant mass.
		If ch1m.Text = "?" And ch3m.Text = "?" Then
			Call MsgBox("Error, Too many unknowns(?)", 48, "Chemical Eq.")
			Exit Sub
		End If
		
		If ch2m.Text = "?" And ch3m.Text = "?" Then
			Call MsgBox("Error, Too many unknowns(?)", 48, "Chemical Eq.")
			Exit Sub
		End If
		
		If IsNothing(Microsoft.VisualBasic.Val(amol.Text)) Or IsNothing(Microsoft.VisualBasic.Val(bmol.Text)) Or IsNothing(Microsoft.VisualBasic.Val(cmol.Text)) Then
			Call MsgBox("A,B,C must be > 0", 48, "Chemical Eq.")
			Exit Sub
		End If
		
		
		If Not lm_swap Then
			Label12.Text = "Mole Given"
			Label13.Text = "Mole Required"
			Label14.Text = "Mole remaining/Produced"
		End If
		
		_Label7_5.Text = ch1.Text
		_Label8_7.Text = ch2.Text
		_Label9_5.Text = ch3.Text
		_Label10_0.Text = ch4.Text
		
		If ch3m.Text = "?" Then
			' Moles supplied = mass / molecular weight × purity/100; for example, 10 g at MW 2 and
			' 80% gives 4 mol.
			_Label7_1.Text = CStr(Microsoft.VisualBasic.Val(ch1m.Text) / (1 * Microsoft.VisualBasic.Val(ch1mw.Text)) * (Microsoft.VisualBasic.Val(acon.Text) / 100))
			_Label8_6.Text = CStr(Microsoft.VisualBasic.Val(ch2m.Text) / (1 * Microsoft.VisualBasic.Val(ch2mw.Text)) * (Microsoft.VisualBasic.Val(bcon.Text) / 100))
			
			' r1 is the moles of A needed to use up all of B (a/b × nB), and r2 is the moles of B
			' needed to use up all of A (b/a × nA).
			r1 = Microsoft.VisualBasic.Val(amol.Text) / (1 * Microsoft.VisualBasic.Val(bmol.Text)) * Microsoft.VisualBasic.Val(_Label8_6.Text)
			r2 = Microsoft.VisualBasic.Val(bmol.Text) / (1 * Microsoft.VisualBasic.Val(amol.Text)) * Microsoft.VisualBasic.Val(_Label7_1.Text)
			
			_Label7_2.Text = Format(Microsoft.VisualBasic.Val(r1), strunit_set)
			_Label8_5.Text = Format(Microsoft.VisualBasic.Val(r2), strunit_set)
			
			' Rounding the differences through strunit_set lets nearly equal amounts count as
			' exactly zero in the balanced branch. A negative diff_ch1 means more A than B can
			' consume.
			diff_ch1 = CDbl(Format(Microsoft.VisualBasic.Val(r1) - Microsoft.VisualBasic.Val(_Label7_1.Text), strunit_set))
			diff_ch2 = CDbl(Format(Microsoft.VisualBasic.Val(r2) - Microsoft.VisualBasic.Val(_Label8_6.Text), strunit_set))
			
			' In this branch B limits: the product comes from nB, A keeps nA - r1, and B is used
			' up.
			If Microsoft.VisualBasic.Val(diff_ch1) < 0 And Microsoft.VisualBasic.Val(diff_ch2) >= 0 Then
				_Label9_3.Text = Format(Microsoft.VisualBasic.Val(cmol.Text) / (1 * Microsoft.VisualBasic.Val(bmol.Text)) * Microsoft.VisualBasic.Val(_Label8_6.Text), strunit_set)
				remain = CDbl(Format(Microsoft.VisualBasic.Val(_Label7_1.Text) - Microsoft.VisualBasic.Val(r1), strunit_set))
				_Label7_3.Text = Format(Microsoft.VisualBasic.Val(remain), strunit_set)
				_Label8_3.Text = CStr(0)
				
			ElseIf Microsoft.VisualBasic.Val(diff_ch1) >= 0 And Microsoft.VisualBasic.Val(diff_ch2) < 0 Then 
				_Label9_3.Text = Format(Microsoft.VisualBasic.Val(cmol.Text) / (1 * Microsoft.VisualBasic.Val(amol.Text)) * Microsoft.VisualBasic.Val(_Label7_1.Text), strunit_set)
				remain = CDbl(Format(Microsoft.VisualBasic.Val(_Label8_6.Text) - Microsoft.VisualBasic.Val(r2), strunit_set))
				_Label8_3.Text = Format(Microsoft.VisualBasic.Val(remain), strunit_set)
				_Label7_3.Text = CStr(0)
				
			ElseIf Microsoft.VisualBasic.Val((diff_ch1)) = 0 And Microsoft.VisualBasic.Val(diff_ch2) = 0 Then 
				_Label9_3.Text = Format(CDbl(cmol.Text) / (1 * CDbl(bmol.Text)) * CDbl(_Label8_6.Text), strunit_set)
				_Label8_3.Text = CStr(0)
				_Label7_3.Text = CStr(0)
			ElseIf Microsoft.VisualBasic.Val(ch1.Text) > Microsoft.VisualBasic.Val(diff_ch2) Then 
				_Label9_3.Text = Format(Microsoft.VisualBasic.Val(cmol.Text) / (1 * Microsoft.VisualBasic.Val(bmol.Text)) * Microsoft.VisualBasic.Val(_Label8_6.Text), strunit_set)
				remain = CDbl(Format(Microsoft.VisualBasic.Val(_Label7_1.Text) - Microsoft.VisualBasic.Val(r1), strunit_set))
				_Label7_3.Text = Format(Microsoft.VisualBasic.Val(remain), strunit_set)
				_Label8_3.Text = CStr(0)
			Else
				_Label9_3.Text = Format(Microsoft.VisualBasic.Val(cmol.Text) / (1 * Microsoft.VisualBasic.Val(amol.Text)) * Microsoft.VisualBasic.Val(_Label7_1.Text), strunit_set)
				remain = CDbl(Format(Microsoft.VisualBasic.Val(_Label8_6.Text) - Microsoft.VisualBasic.Val(r2), strunit_set))
				_Label8_3.Text = Format(Microsoft.VisualBasic.Val(remain), strunit_set)
				_Label7_3.Text = CStr(0)
			End If
		ElseIf ch1m.Text = "?" Or ch2m.Text = "?" And ch3m.Text <> "?" Then 
			' This works backward from the product: nC comes from its mass and purity, and each
			' reactant needs nC × coefficient/c divided by its purity fraction. For example, nC =
			' 4, a = 2, c = 2 and acon = 80 give 5 mol of A.
			_Label9_3.Text = Format(Microsoft.VisualBasic.Val(ch3m.Text) / (1 * Microsoft.VisualBasic.Val(ch3mw.Text)) * (Microsoft.VisualBasic.Val(ccon.Text) / 100), strunit_set)
			_Label8_5.Text = Format(Microsoft.VisualBasic.Val(_Label9_3.Text) * (Microsoft.VisualBasic.Val(bmol.Text) / (1 * Microsoft.VisualBasic.Val(cmol.Text))) / (Microsoft.VisualBasic.Val(bcon.Text) / 100), strunit_set)
			_Label7_2.Text = Format(Microsoft.VisualBasic.Val(_Label9_3.Text) * (Microsoft.VisualBasic.Val(amol.Text) / (1 * Microsoft.VisualBasic.Val(cmol.Text))) / (Microsoft.VisualBasic.Val(acon.Text) / 100), strunit_set)
		End If
		
		' The mass view multiplies each mole figure by its molecular weight (A by ch1mw, B by
		' ch2mw, the product by ch3mw); the given amounts already include purity.
		If lm_swap Then
			Label12.Text = "Mass Given"
			Label13.Text = "Mass Required"
			Label14.Text = "Mass remaining/Produced"
			
			If Not IsNothing(Microsoft.VisualBasic.Val(_Label7_1.Text)) Then
				_Label7_1.Text = CStr(Microsoft.VisualBasic.Val(_Label7_1.Text) * 1 * Microsoft.VisualBasic.Val(ch1mw.Text))
				_Label8_6.Text = CStr(Microsoft.VisualBasic.Val(_Label8_6.Text) * 1 * Microsoft.VisualBasic.Val(ch2mw.Text))
			End If
			
			If Not IsNothing(Microsoft.VisualBasic.Val(_Label7_2.Text)) Then
				_Label7_2.Text = CStr(Microsoft.VisualBasic.Val(_Label7_2.Text) * 1 * Microsoft.VisualBasic.Val(ch1mw.Text))
				_Label8_5.Text = CStr(Microsoft.VisualBasic.Val(_Label8_5.Text) * 1 * Microsoft.VisualBasic.Val(ch2mw.Text))
			End If
			
			If Not IsNothing(Microsoft.VisualBasic.Val(_Label7_3.Text)) Then
				_Label7_3.Text = CStr(Microsoft.VisualBasic.Val(_Label7_3.Text) * 1 * Microsoft.VisualBasic.Val(ch1mw.Text))
				_Label8_3.Text = CStr(Microsoft.VisualBasic.Val(_Label8_3.Text) * 1 * Microsoft.VisualBasic.Val(ch2mw.Text))
			End If
			
			If Not IsNothing(Microsoft.VisualBasic.Val(prod_chk)) Then _Label9_3.Text = CStr(Microsoft.VisualBasic.Val(_Label9_3.Text) * 1 * Microsoft.VisualBasic.Val(ch3mw.Text))
			' Unchecking mmswap makes the mass view one-shot, so the next click shows moles unless
			' the box is checked again.
			lm_swap = False
			mmswap.CheckState = 0
		End If
e0: 
		error_pro()
	End Sub
	Private Sub pdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
		' The periodic form is shown modally, so this handler waits until it closes.
		Call periodic.DefInstance.ShowDialog()
	End Sub
	Private Sub chprint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
	End Sub
	Private Sub lbinstru_units_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbinstru_units.Click
		
	End Sub
	Private Sub Label78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		
	End Sub
	Private Sub ComboBox_units_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_units.SelectedIndexChanged
		
		' The chosen unit name is mirrored into Label5.
		Label5.Text = ComboBox_units.Text
	End Sub
	Private Sub mol_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_save.Click
		' The shared table size (8 columns, component count + 2 rows) and print mode 2 are set
		' before gensave runs; a blank compn gives 2 rows.
		t_cols_mol = 8
		t_rows_mol = CShort(Microsoft.VisualBasic.Val(compn.Text) + 2)
		general_print = 2
		Call gensave()
	End Sub
	Private Sub mol_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_clear.Click
		Call molclear()
	End Sub
	''' <summary>
	''' CheckedChanged fires on both checking and unchecking, so molclear and the grid setup run on
	''' either change, while the captions below apply only when the option is checked.
	''' </summary>
	Private Sub weights_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles weights.CheckedChanged
		Dim ctr As Byte
		
		' Val turns blank or non-numeric input into 0, which is rejected here before the grid is
		' sized.
		If Microsoft.VisualBasic.Val(compn.Text) <= 0 Then
			MsgBox("Number of components must be greater then Zero.")
			Exit Sub
		End If
		Call molclear()
		With molgrid
			.Col = 0
			.Row = 0
			
			Dim intrst As String
			intrst = .Text
			' The header is written only when cell (0,0) does not read "Component"; the grid then
			' gets component count + 3 rows and columns 0 to 8.
			If intrst <> "Component" Then
				.set_ColWidth(0, 2000)
				.Text = "Component "
				.Rows = Microsoft.VisualBasic.Val(compn.Text) + 3
				.Cols = 9
			End If
			
			com = Microsoft.VisualBasic.Val(compn.Text)
			
			If weights.Checked = True Then
				lab_uselect.Text = "Weights Units Conversion"
				' All three input modes set dat_true to 2.
				dat_true = 2
				' Weight mode shows three input boxes and keeps the fourth hidden.
				_data_label_0.Visible = True
				_data_label_1.Visible = True
				_data_label_2.Visible = True
				_data_label_3.Visible = False
				
				_data_1_0.Visible = True
				_data_1_1.Visible = True
				_data_1_2.Visible = True
				_data_1_3.Visible = False
				
				_data_label_0.Text = "Total Mass of Compound"
				_data_label_1.Text = "Molecular Weight of component"
				_data_label_2.Text = "Percentage(%)of component"
				
				' Each caption is written by moving the current cell with .Col and .Row and then
				' setting .Text.
				.Col = 1
				.Row = 0
				.Text = "Mass"
				.Col = 2
				.Row = 0
				.Text = "Mol. W"
				.Col = 3
				.Row = 0
				.Text = "%Comp."
				.Col = 4
				.Row = 0
				.Text = "Mol"
				.Col = 5
				.Row = 0
				.Text = "Mol%"
				.Col = 6
				.Row = 0
				.Text = "Mol. fac."
			End If
		End With
		
		' Each call widens columns 1 to 8 by another 500 units, so the widths grow every time an
		' option changes.
		For ctr = 1 To 8
			molgrid.set_ColWidth(ctr, molgrid.get_ColWidth(ctr) + 500)
		Next ctr
		' With more than one component, entry goes one component at a time: Command4 steps to the
		' next one and mol_okay stays disabled.
		If CDbl(compn.Text) > 1 Then
			Command4.Text = "Next Component"
			mol_okay.Enabled = False
		End If
		Command4.Enabled = True
	End Sub
	''' <summary>
	''' This follows the same flow as the weights handler, but with mass captions.
	''' </summary>
	Private Sub massv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles massv.CheckedChanged
		Dim ctr As Byte
		
		If Microsoft.VisualBasic.Val(compn.Text) <= 0 Then
			MsgBox("Number of components for a stream must be greater then Zero(0).")
			Exit Sub
		End If
		Call molclear()
		With molgrid
			.Col = 0
			.Row = 0
			Dim intrst As String
			intrst = .Text
			If intrst <> "Component" Then
				.set_ColWidth(0, 2000)
				.Text = "Component "
				.Rows = Microsoft.VisualBasic.Val(compn.Text) + 3
				.Cols = 9
			End If
			com = Microsoft.VisualBasic.Val(compn.Text)
			If massv.Checked = True Then
				dat_true = 2
				lab_uselect.Text = "Mass Units Conversion"
				_data_label_0.Visible = True
				_data_label_1.Visible = True
				_data_label_2.Visible = True
				_data_label_3.Visible = False
				
				_data_1_0.Visible = True
				_data_1_1.Visible = True
				_data_1_2.Visible = True
				_data_1_3.Visible = False
				
				' Mass mode shows three inputs and seven column captions, ending with Conc. and
				' Density.
				_data_label_0.Text = "Total Volume of Solution"
				_data_label_1.Text = "Molecular Weight of component"
				_data_label_2.Text = "Mass of component"
				
				.Col = 1
				.Row = 0
				.Text = "Volume"
				.Col = 2
				.Row = 0
				.Text = "Mol. W"
				.Col = 3
				.Row = 0
				.Text = "Mass"
				.Col = 4
				.Row = 0
				.Text = "Mol"
				.Col = 5
				.Row = 0
				.Text = "Mol%"
				.Col = 6
				.Row = 0
				.Text = "Conc."
				.Col = 7
				.Row = 0
				.Text = "Density"
			End If
		End With
		For ctr = 1 To 8
			molgrid.set_ColWidth(ctr, molgrid.get_ColWidth(ctr) + 500)
		Next ctr
		If CDbl(compn.Text) > 1 Then
			Command4.Text = "Next Component"
			mol_okay.Enabled = False
		End If
		Command4.Enabled = True
	End Sub
	''' <summary>
	''' This follows the same flow as the weights handler, but for volume input.
	''' </summary>
	Private Sub volume_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volume.CheckedChanged
		Dim ctr As Byte
		
		If Microsoft.VisualBasic.Val(compn.Text) <= 0 Then
			MsgBox("Number of components must be greater then Zero.")
			Exit Sub
		End If
		Call molclear()
		With molgrid
			.Col = 0
			.Row = 0
			Dim inst_cs As String
			inst_cs = .Text
			If inst_cs <> "Component" Then
				.set_ColWidth(0, 2000)
				.Text = "Component "
				.Rows = Microsoft.VisualBasic.Val(compn.Text) + 3
				.Cols = 9
			End If
			com = Microsoft.VisualBasic.Val(compn.Text)
			
			If volume.Checked = True Then
				dat_true = 2
				lab_uselect.Text = "Volume Units Conversion"
				
				' Volume mode shows all four inputs and fills all eight data columns, adding Mass
				' in column 8.
				_data_label_0.Visible = True
				_data_label_1.Visible = True
				_data_label_2.Visible = True
				_data_label_3.Visible = True
				
				_data_1_0.Visible = True
				_data_1_1.Visible = True
				_data_1_2.Visible = True
				_data_1_3.Visible = True
				
				_data_label_0.Text = "Total Volume of Compound"
				_data_label_1.Text = "Molecular Weight of component"
				_data_label_2.Text = "Percentage(%)of component"
				_data_label_3.Text = "Mol of component"
				
				.Col = 1
				.Row = 0
				.Text = "Volume"
				.Col = 2
				.Row = 0
				.Text = "Mol. W"
				.Col = 3
				.Row = 0
				.Text = "%Comp."
				.Col = 4
				.Row = 0
				.Text = "Mol"
				.Col = 5
				.Row = 0
				.Text = "Mol%"
				.Col = 6
				.Row = 0
				.Text = "Conc."
				.Col = 7
				.Row = 0
				.Text = "Density"
				.Col = 8
				.Row = 0
				.Text = "Mass"
			End If
		End With
		For ctr = 1 To 8
			molgrid.set_ColWidth(ctr, molgrid.get_ColWidth(ctr) + 500)
		Next ctr
		If CDbl(compn.Text) > 1 Then
			Command4.Text = "Next Component"
			mol_okay.Enabled = False
		End If
		Command4.Enabled = True
	End Sub
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' A fixed 14 × 3 table and print mode 3 are set before gensave; this uses the d_ sizes
		' rather than the t_ sizes of mol_save.
		d_rows_mol = 14
		d_cols_mol = 3
		general_print = 3
		Call gensave()
	End Sub
	
	Private Sub _stream_info_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		Select Case KeyAscii
			' The blocked codes are space through "," (32-44), "/" (47), ":" through ">" (58-62)
			' and "@" through "~" (64-126). Control keys, "-", ".", digits and "?" get through;
			' for example, "5" (53) passes and "a" (97) is rejected.
			Case 47, 32 To 44, 58 To 62, 64 To 126 ' Excludes others Except Numbers
				Call ascii_check()
				KeyAscii = 0
		End Select
		
		' Setting Handled keeps the TextBox from inserting the rejected character.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub _stream_info_0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_0.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		Select Case KeyAscii
			' This uses the same key filter as _stream_info_2.
			Case 47, 32 To 44, 58 To 62, 64 To 126 ' Excludes others Except Numbers
				Call ascii_check()
				KeyAscii = 0
		End Select
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub _stream_info_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		Select Case KeyAscii
			' This uses the same key filter as _stream_info_2.
			Case 47, 32 To 44, 58 To 62, 64 To 126 ' Excludes others Except Numbers
				Call ascii_check()
				KeyAscii = 0
		End Select
		
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
