' Exports one of three grids to a padded text file and fills the molgrid with composition
' arithmetic in three modes: mass, volume or weight. All of these routines work directly on
' MainForm.DefInstance controls. The calculation routines read their inputs from grid cells and
' the form's text boxes. They write results back cell by cell and keep running totals in
' module-level variables such as tmol, mol_total and molp_total. molclear resets those totals, so
' it must run before a fresh calculation or the totals carry over from the previous run.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module mod_common
    ''' <summary>
    ''' Asks the user for a .dat path and writes the grid selected by general_print row by row. Each
    ''' cell is padded on the right to at least 20 characters and followed by " | ".
    ''' </summary>
    Public Sub gensave()
        Dim save_str As String
        On Error GoTo err_trap
        Dim filenum, i As Integer
        Dim tmp, j As Short
        Dim cp_str As Object
        Dim cor As Object
        Dim cols As Short
        With MainForm.DefInstance
            ' Takes an unused file number up front, so the error handler can close the same
            ' number.
            filenum = FreeFile()
            .SaveFileDialog1.Filter = "Data File (*.dat)|*.dat"
            ' Cancelling the dialog leaves the sub before any file is opened, so nothing is
            ' written or truncated.
            If .SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            ' Only the values 1, 2 and 3 write a file. Any other value shows the dialog but writes
            ' nothing.
            Select Case general_print
                Case 1


                    FileOpen(filenum, .SaveFileDialog1.FileName, OpenMode.Output)
                    ' The loop variable k is not declared here but shares the name molclear
                    ' resets. Rows run from 0 to heat_total_rows inclusive, so the header row is
                    ' saved too. Columns stop one short of heat_total_columns.
                    For k = 0 To heat_total_rows
                        For i = 0 To heat_total_columns - 1
                            .AxMSFlexGrid_heat.Col = i

                            .AxMSFlexGrid_heat.Row = k
                            tmp = Len(.AxMSFlexGrid_heat.Text)
                            cor = .AxMSFlexGrid_heat.Text
                            ' Cells longer than 20 characters are kept whole, not cut, so such a
                            ' row loses its column alignment. Example: "12.5" has length 4, gets
                            ' 16 spaces, and becomes 20 characters before the separator.
                            If tmp < 20 Then
                                cp_str = 20 - tmp
                                For j = 1 To cp_str
                                    cor = cor + " "
                                Next j
                            End If
                            save_str = save_str + cor + " | "
                        Next i
                        ' WriteLine writes the row as one string item, so the saved line is
                        ' wrapped in quotes. save_str is emptied after each row so rows do not
                        ' pile up.
                        WriteLine(filenum, save_str)
                        save_str = ""
                    Next k
                    FileClose(filenum)
                Case 2


                    FileOpen(filenum, .SaveFileDialog1.FileName, OpenMode.Output)
                    For k = 0 To t_rows_mol
                        For i = 0 To t_cols_mol - 1
                            .molgrid.Col = i
                            .molgrid.Row = k
                            tmp = Len(.molgrid.Text)
                            cor = .molgrid.Text
                            If tmp < 20 Then
                                cp_str = 20 - tmp
                                For j = 1 To cp_str
                                    cor = cor + " "
                                Next j
                            End If
                            save_str = save_str + cor + " | "
                        Next i
                        WriteLine(filenum, save_str)
                        save_str = ""
                    Next k
                    FileClose(filenum)
                Case 3


                    FileOpen(filenum, .SaveFileDialog1.FileName, OpenMode.Output)
                    For k = 0 To d_rows_mol
                        For i = 0 To d_cols_mol - 1


                            .AxMSFlexGriddil.Col = i

                            .AxMSFlexGriddil.Row = k
                            tmp = Len(.AxMSFlexGriddil.Text)
                            cor = .AxMSFlexGriddil.Text
                            If tmp < 20 Then
                                cp_str = 20 - tmp
                                For j = 1 To cp_str
                                    cor = cor + " "
                                Next j
                            End If
                            save_str = save_str + cor + " | "
                        Next i
                        WriteLine(filenum, save_str)
                        save_str = ""
                    Next k
                    FileClose(filenum)
            End Select
        End With
        Exit Sub
' Error 53 and error 75 get their own messages. Errors 1–74 and 76–423 share a generic message.
' Error 32755 and anything outside those ranges close the file without a message.
err_trap:
        Select Case Err.Number
            Case 53
                MsgBox("Error the File could not be found", MsgBoxStyle.Exclamation)
            Case 1 To 52, 54 To 74, 76 To 423
                MsgBox("A File Error has occured, check if data is displayed in the grid, and try again ", MsgBoxStyle.Exclamation)
            Case 75
                MsgBox("Path or filename can not be accessed, check path/file to be valid", MsgBoxStyle.Exclamation)
            Case 32755
            Case Else
        End Select
        ' Reached only through the error path, so a file opened before the failure is released.
        FileClose(filenum)
    End Sub

    
    ''' <summary>
    ''' For each component row from 1 to compn, column 3 is set to column 2 divided by column 1. Row
    ''' compn+3 collects column sums. CInt on compn throws for non-numeric text, which sends control
    ''' to error_pro.
    ''' </summary>
    Public Sub molcase()
        On Error GoTo err_trap
        Dim i, comp As Double
        Dim weight As Double
        Dim mass As Double
        Dim f_mol, sumpercent As Double
        With MainForm.DefInstance.molgrid
            For i = 1 To CInt(MainForm.DefInstance.compn.Text)

                .Col = 2
                .Row = i
                mol2 = CDbl(.Text)
                .Col = 1
                .Row = i
                mol1 = CDbl(.Text)

                .Col = 3
                .Row = i
                ' Example: column 1 = 18 and column 2 = 36 gives 2 in column 3.
                .Text = mol2 / mol1

                .Col = 3
                ' The totals row sits three rows below the last component. The other calculation
                ' routines use compn+2.
                .Row = CDbl(MainForm.DefInstance.compn.Text) + 3
                tmol = tmol + (mol2 / mol1)

                .Text = tmol

                .Col = 2
                .Row = CDbl(MainForm.DefInstance.compn.Text) + 3
                tmass = tmass + (mol2)

                .Text = tmass

                .Col = 1
                .Row = CDbl(MainForm.DefInstance.compn.Text) + 3
                tmolw = tmolw + (mol1)

                .Text = tmolw

                .Col = 4
                .Row = i
                ' tmol at this point holds only the rows summed so far, including this one.
                ' Columns 4 and 5 are therefore scaled by that running sum.
                weight = mol2 / tmol * 100
                .Text = weight

                .Col = 5
                .Row = i
                mass = mol2 / tmol
                .Text = mass

                .Col = 4
                .Row = CDbl(MainForm.DefInstance.compn.Text) + 3
                comp = weight + comp

                .Text = comp

                .Col = 5
                .Row = CDbl(MainForm.DefInstance.compn.Text) + 3
                f_mol = mass + f_mol

                .Text = f_mol

            Next i
        End With
        ' Jumps past the handler on success, so error_pro runs only when a step fails.
        GoTo err_handle
err_trap:
        error_pro()
err_handle:
    End Sub
    
    Public Sub for_decpoints()
        On Error GoTo err_trap
        GoTo err_handle
err_trap:
        error_pro()
err_handle:
    End Sub
    
    ''' <summary>
    ''' Volume mode splits the total in _data_1_0 by each component's percentage in column 3. It
    ''' then derives mole-based columns in two passes over rows 1 to compn. Val on compn yields 0
    ''' for non-numeric text, and then neither loop runs.
    ''' </summary>
    Public Sub volcase()
        On Error GoTo err_trap
        Dim i, j As Integer
        Dim mol_weight As Double
        Dim vol_total As Double
        Dim comp_pure As Double
        Dim mol_fract As Double
        With MainForm.DefInstance.molgrid
            For i = 1 To Val(MainForm.DefInstance.compn.Text)

                .Col = 2
                .Row = i
                m_weight = CDbl(.Text)
                .Col = 3
                .Row = i
                p_comp = CDbl(.Text)

                .Col = 1
                .Row = i
                ' Example: _data_1_0 = 200 and column 3 = 25 gives 50 in column 1. The value is
                ' read back from the cell as c_mass.
                .Text = CDbl(MainForm.DefInstance._data_1_0.Text) * (p_comp / 100)
                c_mass = CDbl(.Text)

                .Col = 4
                .Row = i
                mol_comp = CDbl(.Text)
                ' Column 4 is an input here. Its sum, mol_total, must be complete before the
                ' second loop can divide by it.
                mol_total = mol_total + CDbl(.Text)
                mass_total = mass_total + c_mass

                .Col = 1
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = mass_total

                .Col = 4
                .Row = Val(MainForm.DefInstance.compn.Text) + 2
                .Text = mol_total

                .Col = 7
                .Row = i
                ' Division by c_mass raises an error when the percentage is 0. error_pro then
                ' handles it and the remaining rows are skipped.
                .Text = mol_comp * m_weight / c_mass

                .Col = 8
                .Row = i
                .Text = mol_comp * m_weight

                total_mass = CDbl(.Text) + total_mass
            Next i

            ' Second pass: needs the finished mol_total and mass_total from the first loop. Those
            ' two totals are why the work is split into two loops.
            For j = 1 To Val(MainForm.DefInstance.compn.Text)

                .Col = 1
                .Row = j
                c_mass = CDbl(.Text)
                .Col = 2
                .Row = j
                m_weight = CDbl(.Text)

                .Col = 4
                .Row = j
                mol_comp = CDbl(.Text)

                .Col = 5
                .Row = j
                ' Mole percentage of each row. Example: column 4 = 2 and mol_total = 8 gives 25.
                .Text = (mol_comp / mol_total) * 100
                molp_total = CDbl(.Text) + molp_total

                .Col = 5
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molp_total

                .Col = 6
                .Row = j
                ' Column 6 divides by the total mass rather than by mol_total. The sum of this
                ' column is kept in molfac_total but not written to the totals row.
                .Text = (mol_comp / mass_total)
                molfac_total = CDbl(.Text) + molfac_total

                .Col = 4
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = mol_total

                .Col = 2
                .Row = j
                molw_total = CDbl(.Text) + molw_total
                .Col = 2
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molw_total

                .Col = 3
                .Row = j
                comp_total = CDbl(.Text) + comp_total
                .Col = 3
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = comp_total

                .Col = 8
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = total_mass
            Next j
        End With
        GoTo err_handle
err_trap:
        error_pro()
err_handle:
    End Sub
    
    ''' <summary>
    ''' Mass mode treats column 3 as each component's mass. Dividing by column 2 gives column 4,
    ''' whose sum is mol_total. The second loop converts those amounts into mole percentages once
    ''' mol_total is complete.
    ''' </summary>
    Public Sub masscase()
        On Error GoTo err_trap
        Dim i, j As Integer
        Dim mol_weight As Double
        Dim vol_total As Double
        Dim comp_pure As Double
        Dim mol_fract As Double
        With MainForm.DefInstance.molgrid
            For i = 1 To Val(MainForm.DefInstance.compn.Text)

                .Col = 2
                .Row = i
                m_weight = CDbl(.Text)
                .Col = 3
                .Row = i
                p_comp = CDbl(.Text)

                .Col = 4
                .Row = i
                ' Example: column 3 = 36 and column 2 = 18 gives 2. Despite its name, c_mass holds
                ' this quotient from here on.
                .Text = (p_comp / m_weight)
                c_mass = CDbl(.Text)
                mol_total = mol_total + c_mass

                .Col = 6
                .Row = i
                ' Example: 2 divided by _data_1_0 = 4 gives 0.5 in column 6.
                .Text = (c_mass) / CDbl(MainForm.DefInstance._data_1_0.Text)
                conc = CDbl(.Text)

                .Col = 7
                .Row = i
                ' c_mass / conc equals _data_1_0, so column 7 is column 3 divided by _data_1_0. In
                ' the example, 36 / (2 / 0.5) = 9.
                .Text = p_comp / (c_mass / conc)
            Next i
            ' Recomputes column 3 divided by column 2 from the cells instead of reusing column 4.
            ' It needs the full mol_total from the first loop.
            For j = 1 To Val(MainForm.DefInstance.compn.Text)

                .Col = 3
                .Row = j
                c_mass = CDbl(.Text)
                .Col = 2
                .Row = j
                m_weight = CDbl(.Text)

                .Col = 5
                .Row = j
                ' Example: 2 / mol_total 8 × 100 = 25.
                .Text = (((c_mass) / m_weight) / mol_total) * 100
                molp_total = CDbl(.Text) + molp_total

                .Col = 5
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molp_total

                .Col = 4
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = mol_total

                .Col = 2
                .Row = j
                molw_total = CDbl(.Text) + molw_total
                .Col = 2
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molw_total

                .Col = 3
                .Row = j
                comp_total = CDbl(.Text) + comp_total
                .Col = 3
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = comp_total


                .Col = 1
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                ' The column 1 total shows the _data_1_0 text unchanged, not a sum of column 1.
                .Text = MainForm.DefInstance._data_1_0.Text
            Next j
        End With
        GoTo err_handle
err_trap:
        error_pro()
err_handle:
    End Sub
    
    ''' <summary>
    ''' Weight mode splits the total in _data_1_0 by the percentages in column 3 and converts each
    ''' share to moles. The second loop then fills mole percentage and mole fraction, with totals in
    ''' row compn+2.
    ''' </summary>
    Public Sub wghtcase()
        On Error GoTo err_trap
        Dim i, j As Integer
        Dim mol_weight As Double
        Dim vol_total As Double
        Dim comp_pure As Double
        Dim mol_fract As Double

        With MainForm.DefInstance.molgrid
            For i = 1 To Val(MainForm.DefInstance.compn.Text)
                .Col = 2
                .Row = i
                m_weight = CDbl(.Text)
                .Col = 3
                .Row = i
                p_comp = CDbl(.Text)

                .Col = 1
                .Row = i
                ' Example: _data_1_0 = 100 and 40 % gives 40 in column 1.
                .Text = CDbl(MainForm.DefInstance._data_1_0.Text) * (p_comp / 100)
                c_mass = CDbl(.Text)

                .Col = 4
                .Row = i
                ' Example: 40 / molecular weight 20 gives 2 moles in column 4. The same quotient
                ' feeds mol_total.
                .Text = (c_mass) / m_weight
                mol_total = mol_total + ((c_mass) / m_weight)
                mass_total = mass_total + c_mass

                .Col = 1
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = mass_total
            Next i

            ' Reads column 1 back from the cells, so it uses the value as the grid stores it, and
            ' divides by the complete mol_total.
            For j = 1 To Val(MainForm.DefInstance.compn.Text)
                .Col = 1
                .Row = j
                c_mass = CDbl(.Text)
                .Col = 2
                .Row = j
                m_weight = CDbl(.Text)

                .Col = 5
                .Row = j
                ' Example: 2 / mol_total 5 × 100 = 40 in column 5. Column 6 gets the same ratio as
                ' a fraction, 0.4.
                .Text = ((((c_mass) / m_weight) / mol_total)) * 100
                molp_total = CDbl(.Text) + molp_total

                .Col = 5
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molp_total

                .Col = 6
                .Row = j
                ' The mole fractions add up to 1 across all rows, so molfac_total in the totals
                ' row should read 1 apart from rounding.
                .Text = ((c_mass / m_weight) / mol_total)
                molfac_total = CDbl(.Text) + molfac_total

                .Col = 6
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molfac_total

                .Col = 4
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = mol_total

                .Col = 2
                .Row = j
                molw_total = CDbl(.Text) + molw_total
                .Col = 2
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = molw_total

                .Col = 3
                .Row = j
                comp_total = CDbl(.Text) + comp_total
                .Col = 3
                .Row = Val(MainForm.DefInstance.compn.Text) + 2

                .Text = comp_total
            Next j
        End With
        GoTo err_handle
err_trap:
        error_pro()
err_handle:
    End Sub

    ''' <summary>
    ''' Sets the two unit labels. Which label gets lab_text depends on whether the unit combo box is
    ''' shown and, when it is hidden, on checkBox1.
    ''' </summary>
    Public Sub units_label(ByVal lab_text As String)
        Dim selectt As Boolean = True
        With MainForm.DefInstance
            ' With the combo box hidden, the checkbox swaps the SI label and the selected-unit
            ' text between Label5 and Label6.
            If .ComboBox_units.Visible = False Then
                If .checkBox1.Checked = True Then
                    .Label5.Text = .lab_siunit.Text

                    .Label6.Text = lab_text + " selected unit"
                Else
                    .Label5.Text = lab_text + " selected unit"

                    .Label6.Text = .lab_siunit.Text
                End If
            ' selectt is always True, so this branch is simply "combo box visible".
            ElseIf .ComboBox_units.Visible = selectt Then

                .Label5.Text = "current unit = " + .ComboBox_units.Text

                .Label6.Text = "converted to " + lab_text
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets the shared totals used by molcase, volcase, masscase and wghtcase. It sets the four
    ''' input boxes to 1 and shrinks molgrid back to a 2×2 grid.
    ''' </summary>
    Public Sub molclear()
        ' Resume Next lets every later step run even if an earlier grid call fails.
        On Error Resume Next
        Dim counter As Short
        With MainForm.DefInstance
            ' k is also the row loop variable in gensave, and kcomp restarts at 1.
            k = 1
            tmol = 0
            tmass = 0
            tmolw = 0

            m_weight = 0
            p_comp = 0
            c_mass = 0

            mass_total = 0
            mol_total = 0
            total_mass = 0
            molfac_total = 0
            molp_total = 0
            molw_total = 0
            comp_total = 0
            kcomp = 1
            .comp_name.Text = ""

            ' The input boxes are set to 1 rather than emptied, so a later CDbl on them succeeds.
            ._data_1_0.Text = 1
            ._data_1_1.Text = 1
            ._data_1_2.Text = 1
            ._data_1_3.Text = 1

            ' Widths are cut by 500 from the current width on each call, so repeated clears keep
            ' narrowing the columns. This runs while columns 1–8 still exist. Once Cols is set to
            ' 2 below, only column 1 of that range remains.
            For counter = 1 To 8
                .molgrid.set_ColWidth(counter, .molgrid.get_ColWidth(counter) - 500)
            Next counter

            .molgrid.Col = 1

            .molgrid.Row = 1
            .molgrid.Text = ""
            .molgrid.Col = 1
            .molgrid.Row = 0

            .molgrid.Text = ""
            .molgrid.Col = 0
            .molgrid.Row = 1
            .molgrid.Text = ""
            ' Shrinking to 2 columns and 2 rows drops all component rows and totals rows. The
            ' calculation routines expect the grid to be sized again before their next run.
            .molgrid.Cols = 2
            .molgrid.Rows = 2

        End With

    End Sub

    ''' <summary>
    ''' Replaces any "?" placeholder in the ten equation boxes with 1, then shows the usage
    ''' instructions.
    ''' </summary>
    Public Sub all_numeric()
        Dim text_hlp1, text_hlp2, text_hlp3 As String
        With MainForm.DefInstance
            ' Only text exactly equal to "?" is replaced. Empty or other non-numeric text is left
            ' as it is.
            If .TextBox_equ1.Text = "?" Then

                .TextBox_equ1.Text = 1
            End If
            If .TextBox_equ10.Text = "?" Then

                .TextBox_equ10.Text = 1
            End If
            If .TextBox_equ2.Text = "?" Then

                .TextBox_equ2.Text = 1
            End If
            If .TextBox_equ3.Text = "?" Then

                .TextBox_equ3.Text = 1
            End If
            If .TextBox_equ4.Text = "?" Then

                .TextBox_equ4.Text = 1
            End If
            If .TextBox_equ5.Text = "?" Then

                .TextBox_equ5.Text = 1
            End If
            If .TextBox_equ6.Text = "?" Then

                .TextBox_equ6.Text = 1
            End If
            If .TextBox_equ7.Text = "?" Then

                .TextBox_equ7.Text = 1
            End If
            If .TextBox_equ8.Text = "?" Then

                .TextBox_equ8.Text = 1
            End If
            If .TextBox_equ9.Text = "?" Then

                .TextBox_equ9.Text = 1
            End If
            text_hlp1 = "METHOD of USE : 1. Select a Equation to solve for from the side seletion tree menu. "

            text_hlp2 = _
             "2. Enter a numeric value (i.e. 1) for all the required variables. "
            text_hlp3 = _
                "Click the Calculate button to calculate the equation result. The result will be displayed."

            ' The three parts are joined with no extra separator, so each part supplies its own
            ' trailing space.
            .rtxt_instr.Text = text_hlp1 + text_hlp2 + text_hlp3
        End With


    End Sub
End Module
