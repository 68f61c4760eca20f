' Event handlers for three parts of the form: resetting the heat-balance grid and its arrays,
' filling and calculating a component grid one row per click, and solving a two-stream mixing
' balance for the unknown entries. The component grid needs a set order of calls: mol_okay_Click
' sizes the grid and writes its headings, then each Command4_Click fills the row given by the form
' field k and advances k. On the last component, the same click runs the calculation routine for
' the selected option. The handlers share form-level fields such as k, feed, prod, heat and the
' t_mass_str and per_mass_str results, and they set save flags read outside these methods.
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the heat-balance section: it shrinks the grid to 2x2, cuts feed, prod and heat back
    ''' to a single zeroed working cell, and resets the text boxes and counters so entry starts
    ''' again. It leaves en_okay enabled and turns off next_comp, prod_comp and h_change.
    ''' </summary>
    Private Sub Command1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command1.Click
        ' There is no Exit Sub before pr, so a run without errors also falls into the handler with
        ' Err.Number 0, which matches no case.
        On Error GoTo pr
        With AxMSFlexGrid_heat
            .set_ColWidth(1, .get_ColWidth(1) - 1500)
            .set_ColWidth(1, .get_ColWidth(2) - 1500)
            .Cols = 2
            .Rows = 2

        End With
        ' ReDim without Preserve discards the old contents, so each array becomes 0..1 by 0..1
        ' with default values, and only element (1,1) is set explicitly.
        ReDim feed(1, 1)
        ReDim prod(1, 1)
        ReDim heat(1, 1)
        feed(1, 1) = 0
        prod(1, 1) = 0
        heat(1, 1) = 0
        next_comp.Enabled = False
        prod_comp.Enabled = False
        h_change.Enabled = False
        Label11.Text = "Number of components"
        Label5.Text = "Temperature"
        Label5.Enabled = False
        Label6.Text = "Component Name"
        Label6.Enabled = False
        _Label7_0.Text = "Component Flowrate"
        _Label7_0.Enabled = False
        _Label8_0.Text = "Component Heat Capacity"
        _Label8_0.Enabled = False
        Label15.Enabled = False
        ncomp.Text = 0
        Text4.Text = 0
        Text4.Enabled = True
        _Text5_5.Text = 0
        _Text5_6.Text = 0
        _Text5_7.Text = 0
        Temp_change.Enabled = False
        Temp_change.Text = 1
        fstreams.Text = 1
        pstreams.Text = 1
        pchange.Text = 1
        nstream.Text = 1
        ' ghcols = 2 matches the two grid columns set above, and the other counters return to 0 or
        ' 1.
        ghcols = 2
        prow = 2
        zf = 0
        colk = 1
        HTOTALS = 0
        htotal = 0
        hhtotal = 0
        pptotal = 0
        coltotal = 1
        t_rows = 1
        comp_count = 0
        wid_col = 0
        en_okay.Enabled = True
pr:
        ' Errors 1 to 1000 show a message and then continue at the statement after the failing
        ' one; 3009, 30010 and 30014 continue silently; any other number leaves the Select and the
        ' sub ends.
        Select Case Err.Number
            Case 1 To 1000
                ' an Err.Number was generated
                ' show the user an appropriate message
                MsgBox("An undetermined error has occured, close & restart this program !")
                Resume Next
            Case 3009
                Resume Next
            Case 30010
                Resume Next
            Case 30014
                Resume Next
        End Select
    End Sub

    Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
        ' Both fields are set before gensave is called; heat_total_rows is the table row count
        ' t_rows plus 8.
        heat_total_rows = t_rows + 8
        general_print = 1
        gensave()
    End Sub

    Private Sub Frame1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame1.Enter

    End Sub

    ''' <summary>
    ''' Rows = count + 3 gives the header in row 0, components in rows 1..n and Totals in row n+2,
    ''' leaving row n+1 blank. For example, 4 components give 7 rows with Totals in row 6.
    ''' </summary>
    Private Sub mol_okay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mol_okay.Click
        Dim i As Byte
        ' Val returns 0 for blank or non-numeric text, so that input is rejected here as well.
        If Val(compn.Text) <= 0 Then
            MsgBox("Number of components must be greater then Zero.")
            Exit Sub
        End If
        With molgrid
            .set_ColWidth(0, 2000)
            .Col = 0
            .Row = 0
            .Text = "Component "
            .Rows = Val(compn.Text) + 3
            .Cols = 9
            com = Val(compn.Text)
            ' Each of the three modes sets dat_true = 2, shows input boxes 0-2 (volume mode also
            ' box 3), labels them and writes the column headings. The massmol option has no branch
            ' here, so with it selected only the "Component " heading is written.
            If weights.Checked = True Then
                dat_true = 2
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
            ElseIf massv.Checked = True Then
                dat_true = 2
                _data_label_0.Visible = True
                _data_label_1.Visible = True
                _data_label_2.Visible = True
                _data_label_3.Visible = False
                _data_1_0.Visible = True
                _data_1_1.Visible = True
                _data_1_2.Visible = True
                _data_1_3.Visible = False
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
            ElseIf volume.Checked = True Then
                dat_true = 2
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

        ' Columns 1 through 8 are each widened by 500 from their current width, so repeated clicks
        ' keep widening them.
        For i = 1 To 8
            molgrid.set_ColWidth(i, molgrid.get_ColWidth(i) + 500)
        Next
        ' With one component, mol_okay stays enabled and Command4 keeps its caption.
        If compn.Text > 1 Then
            Command4.Text = "Next Component"
            mol_okay.Enabled = False
        End If
        Command4.Enabled = True

    End Sub

    ''' <summary>
    ''' Each click copies the input boxes into grid row k. Column 1 (box _data_1_0) is not written
    ''' here. Columns 2 and 3 take boxes 1 and 2, and volume mode also writes box 3 to column 4.
    ''' </summary>
    Private Sub Command4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command4.Click
        On Error GoTo pr
        With molgrid
            ' With massmol selected, none of these branches runs, so no row data is written for
            ' that click.
            If weights.Checked = True Then
                .Row = k
                .Col = 0
                .Text = comp_name.Text
                .Col = 2
                .Row = k
                .Text = _data_1_1.Text
                .Col = 3
                .Row = k
                .Text = _data_1_2.Text
            ElseIf massv.Checked = True Then
                .Row = k
                .Col = 0
                .Text = comp_name.Text
                .Col = 2
                .Row = k
                .Text = _data_1_1.Text
                .Col = 3
                .Row = k
                .Text = _data_1_2.Text
            ElseIf volume.Checked = True Then
                .Row = k
                .Col = 0
                .Text = comp_name.Text
                .Col = 2
                .Row = k
                .Text = _data_1_1.Text
                .Col = 3
                .Row = k
                .Text = _data_1_2.Text
                .Col = 4
                .Row = k
                .Text = _data_1_3.Text
            End If
        End With
        ' Command4 is disabled after the last component, so no further rows are written.
        If k = Val(compn.Text) Then
            With molgrid
                Command4.Text = "Calculate"
                .Col = 0
                .Row = Val(compn.Text) + 2
                .Text = "Totals"
                Command4.Enabled = False
            End With
        End If
        ' This Select has a single case and acts as "k equals the component count". It picks the
        ' calculation routine from the checked option and follows each one with for_decpoints.
        Select Case k
            Case Val(compn.Text)
                If massmol.Checked = True Then
                    molcase()
                    for_decpoints()
                ElseIf volume.Checked = True Then
                    volcase()
                    for_decpoints()
                ElseIf massv.Checked = True Then
                    masscase()
                    for_decpoints()
                ElseIf weights.Checked = True Then
                    wghtcase()
                    for_decpoints()
                End If
        End Select
        ' k is advanced after the calculation, so after the last component it equals count + 1.
        k = k + 1
        save_option = True
' There is no Exit Sub before the label, so error_pro runs after every click, not only after an
' error.
pr:
        error_pro()
    End Sub

    ''' <summary>
    ''' Two streams, with fields 0/1 (mass, percent) and 2/3, mix into a third stream in fields 4/5.
    ''' A "?" marks each unknown. The cases apply m3 = m1 + m2 and m3*p3 = m1*p1 + m2*p2, with
    ''' percents over 100. The examples below use m1 40 at 45%, m2 60 at 20% and m3 100 at 30%.
    ''' </summary>
    Private Sub dresults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dresults.Click
        On Error GoTo pr
        Dim _case As String
        _case = ""
        ' Digits are appended in ascending field order, so the key is "0".."5" or a pair such as
        ' "02". No "?" or three or more give keys that match no case, so nothing is computed, but
        ' dilute_save_option is still set.
        If _stream_info_0.Text = "?" Then _case = "0"
        If _stream_info_1.Text = "?" Then _case = _case & "1"
        If _stream_info_2.Text = "?" Then _case = _case & "2"
        If _stream_info_3.Text = "?" Then _case = _case & "3"
        If _stream_info_4.Text = "?" Then _case = _case & "4"
        If _stream_info_5.Text = "?" Then _case = _case & "5"
        Dim mass_str1, mass_str2, mass_str3 As Double
        Select Case _case
            Case "0"
                ' m3*p3 - m2*p2 = 30 - 12 = 18, so m1 = 18 / 0.45 = 40. A zero divisor gives
                ' Infinity or NaN rather than an error.
                mass_str2 = Val(_stream_info_4.Text) * (Val(_stream_info_5.Text) / 100) - Val(_stream_info_2.Text) * (Val(_stream_info_3.Text) / 100)
                t_mass_str1 = mass_str2 / (Val(_stream_info_1.Text) / 100)
                Call case_0(t_mass_str1)
            Case "1"
                ' p1 = (30 - 12) * 100 / 40 = 45.
                per_mass_str1 = (Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100 - Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100) * (100 / Val(_stream_info_0.Text))
                Call case_1()
            Case "2"
                ' Math.Abs keeps the mass non-negative even if the mixed stream is entered smaller
                ' than stream 1.
                t_mass_str2 = Math.Abs(Val(_stream_info_4.Text) - Val(_stream_info_0.Text))
                Call case_2()
            Case "3"
                per_mass_str2 = (Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100 - Val(_stream_info_0.Text) * Val(_stream_info_1.Text) / 100) * (100 / Val(_stream_info_2.Text))
                Call case_3()
            Case "4"
                ' The cases with one unknown mass use only the mass balance; case "5" gives p3 =
                ' (18 + 12) * 100 / 100 = 30.
                t_mass_str3 = (Val(_stream_info_0.Text) + Val(_stream_info_2.Text))
                Call case_4()
            Case "5"
                per_mass_str3 = (Val(_stream_info_0.Text) * Val(_stream_info_1.Text) / 100 + Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100) * (100 / Val(_stream_info_4.Text))
                Call case_5()
            Case "01"
                ' This holds the component mass of stream 1, |30 - 12| = 18, and is kept apart
                ' from the values used for per_mass_str1.
                t_mass_sub_1_st1 = Math.Abs(Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100 - Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100)
                ' mass1 = mass3 - mass2. Example: 100 at 30% less 60 at 20% gives mass1 40 and %1 =
                ' 18*100/40 = 45.
                t_mass_str1 = Val(_stream_info_4.Text) - Val(_stream_info_2.Text)
                Dim ct, df, gt As Double
                ct = (Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100)
                df = (Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100)
                gt = ct - df
                per_mass_str1 = gt * 100 / t_mass_str1
                Call case_6()
            Case "23"
                ' m2 = |100 - 40| = 60, then p2 = (30 - 18) * 100 / 60 = 20.
                t_mass_str2 = Math.Abs(Val(_stream_info_4.Text) - Val(_stream_info_0.Text))
                per_mass_str2 = (Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100 - Val(_stream_info_0.Text) * Val(_stream_info_1.Text) / 100) * (100 / t_mass_str2)
                Call case_02()
            Case "45"
                t_mass_str3 = Val(_stream_info_0.Text) + Val(_stream_info_2.Text)
                per_mass_str3 = (Val(_stream_info_0.Text) * Val(_stream_info_1.Text) / 100 + Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100) * (100 / t_mass_str3)
                Call case_03()
            Case "02"
                ' From m3*p3 = m3*p1 + m2*(p2 - p1), m2 = (30 - 45) / (-0.25) = 60 and m1 = |100 -
                ' 60| = 40. When p3 equals p1 the two products match, and m2 is set to m3*p3/100
                ' instead.
                mass_str_int = Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100
                mass_str_int1 = Val(_stream_info_4.Text) * (Val(_stream_info_1.Text) / 100)
                mass_str_int2 = (Val(_stream_info_3.Text) / 100) - (Val(_stream_info_1.Text) / 100)
                If mass_str_int = mass_str_int1 Then
                    t_mass_str2 = mass_str_int
                Else : t_mass_str2 = (mass_str_int - mass_str_int1) / mass_str_int2
                End If
                t_mass_str1 = Math.Abs(Val(_stream_info_4.Text) - t_mass_str2)
                Call case_04()
            Case "03"
                ' m1 = |100 - 60| = 40, then p2 = |30 - 18| * 100 / 60 = 20.
                t_mass_str1 = Math.Abs(Val(_stream_info_4.Text) - Val(_stream_info_2.Text))
                mass_str_int = Val(_stream_info_4.Text) * Val(_stream_info_5.Text) / 100
                mass_str_int1 = t_mass_str1 * (Val(_stream_info_1.Text) / 100)
                mass_str_int2 = 100 / Val(_stream_info_2.Text)
                per_mass_str2 = Math.Abs(mass_str_int - mass_str_int1) * mass_str_int2
                Call case_12()
            Case "04"
                ' The percents cancel, so they are not divided by 100: m3 = |1200 - 2700| / |30 -
                ' 45| = 100, then m1 = 40. When p2 equals p1, m3 takes m2*p2.
                mass_str_int = Val(_stream_info_2.Text) * Val(_stream_info_3.Text)
                mass_str_int1 = Val(_stream_info_2.Text) * Val(_stream_info_1.Text)
                mass_str_int2 = Math.Abs(Val(_stream_info_5.Text) - Val(_stream_info_1.Text))
                If mass_str_int = mass_str_int1 Then
                    t_mass_str3 = mass_str_int
                Else : t_mass_str3 = Math.Abs(mass_str_int - mass_str_int1) / mass_str_int2
                End If
                t_mass_str1 = Math.Abs(t_mass_str3 - Val(_stream_info_2.Text))
                Call case_13()
            Case "05"
                ' m1 = 40, then p3 = (12 + 18) * 100 / 100 = 30.
                t_mass_str1 = Math.Abs(Val(_stream_info_4.Text) - Val(_stream_info_2.Text))
                mass_str_int = Val(_stream_info_2.Text) * Val(_stream_info_3.Text) / 100
                mass_str_int1 = t_mass_str1 * (Val(_stream_info_1.Text) / 100)
                mass_str_int2 = 100 / Val(_stream_info_4.Text)
                per_mass_str3 = (mass_str_int + mass_str_int1) * mass_str_int2
                Call case_14()
            Case "24"
                ' m2 = |1200 - 1800| / |20 - 30| = 60, then m3 = 40 + 60 = 100. When p3 equals p1,
                ' m2 takes m1*p3.
                mass_str_int = Val(_stream_info_0.Text) * Val(_stream_info_5.Text)
                mass_str_int1 = Val(_stream_info_0.Text) * Val(_stream_info_1.Text)
                mass_str_int2 = Math.Abs(Val(_stream_info_3.Text) - Val(_stream_info_5.Text))
                If mass_str_int = mass_str_int1 Then
                    t_mass_str2 = mass_str_int
                Else : t_mass_str2 = Math.Abs(mass_str_int - mass_str_int1) / mass_str_int2
                End If
                t_mass_str3 = Val(_stream_info_0.Text) + t_mass_str2
                Call case_15()
            Case "25"
                ' m2 = 60, then p3 = (12 + 18) * 100 / 100 = 30.
                t_mass_str2 = Math.Abs((Val(_stream_info_4.Text) - Val(_stream_info_0.Text)))
                mass_str_int = (t_mass_str2 * Val(_stream_info_3.Text) / 100)
                mass_str_int1 = (Val(_stream_info_0.Text) * (Val(_stream_info_1.Text) / 100))
                mass_str_int2 = 100 / Val(_stream_info_4.Text)
                per_mass_str3 = ((mass_str_int + mass_str_int1) * mass_str_int2)
                Call case_23()
            Case "12"
                t_mass_str2 = Math.Abs(Val(_stream_info_4.Text) - Val(_stream_info_0.Text))
                ' The percents stay as whole numbers here: p1 = (3000 - 20*60) / 40 = 45.
                per_mass_str1 = (Val(_stream_info_4.Text) * Val(_stream_info_5.Text) - Val(_stream_info_3.Text) * t_mass_str2) / Val(_stream_info_0.Text)
                Call case_24()
            Case "13"
                ' Two unknown percentages cannot be separated by these balances. Exit Sub leaves
                ' before pr, so error_pro is not called and dilute_save_option is not set.
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub
            Case "14"
                t_mass_str3 = Val(_stream_info_0.Text) + Val(_stream_info_2.Text)
                ' m3 = 40 + 60 = 100, then p1 = |(3000 - 1200) / 40| = 45.
                per_mass_str1 = Math.Abs((t_mass_str3 * Val(_stream_info_5.Text) - Val(_stream_info_3.Text) * Val(_stream_info_2.Text)) / Val(_stream_info_0.Text))
                Call case_25()
            Case "15"
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub
            Case "34"
                t_mass_str3 = Val(_stream_info_0.Text) + Val(_stream_info_2.Text)
                ' m3 = 100, then p2 = |(3000 - 1800) / 60| = 20.
                per_mass_str2 = Math.Abs((t_mass_str3 * Val(_stream_info_5.Text) - Val(_stream_info_0.Text) * Val(_stream_info_1.Text)) / Val(_stream_info_2.Text))
                Call case_34()
            Case "35"
                MsgBox("This Solution is not calculated for, at least two Percentages must be known")
                Exit Sub
        End Select
        ' This is set for every key that reaches here, including keys that matched no case.
        dilute_save_option = True
' Reached by falling through, so error_pro runs on every click except those that exit with the
' two-percentage message.
pr:
        error_pro()
    End Sub

End Class
