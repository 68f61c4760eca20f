' Computes chemical-engineering property estimates from values entered on MainForm and reports
' them on the frmsolutions dialog. One routine takes a case key and reads that case's inputs from
' MainForm text boxes and answer labels. It then writes captions, visibility and formatted results
' to frmsolutions labels and shows that dialog modally. frmsolutions_false is called before any
' label is touched, and most results pass through the shared strunit_set format string. Any
' run-time error goes to error_pro, and the dialog is then not shown.
Partial Module mod_common
    ''' <summary>
    ''' chem_select is untyped and compared against string keys. A key that matches no Case skips
    ''' all computation but still reaches ShowDialog, with no result labels set by this routine.
    ''' </summary>
    Sub chem_prop_calculations(ByVal chem_select)
        ' Covers the whole routine: an exception jumps to err_handle and skips ShowDialog.
        On Error GoTo err_handle
        Call frmsolutions_false()
        ' In VB.NET the trailing As Double applies to all three names. Dividing by a zero Double
        ' gives Infinity or NaN rather than raising an error, so a blank divisor input shows such
        ' a value instead of reaching err_handle.
        Dim ans, ans_2, ans_3 As Double
        ans = 0
        ans_2 = 0
        ans_3 = 0


        Select Case chem_select
            'Critical Constants
            Case "CRITICAL"
                With MainForm.DefInstance
                    ' Labels 1–7, 8–14 and 15–21 are summed as three separate groups. Val turns a
                    ' blank or non-numeric label into 0, so an empty slot adds nothing.
                    ans = Val(.lab_chem_ans_1.Text) + Val(.lab_chem_ans_2.Text) + _
                        Val(.lab_chem_ans_3.Text) + Val(.lab_chem_ans_4.Text) + _
                        Val(.lab_chem_ans_5.Text) + Val(.lab_chem_ans_6.Text) + _
                        Val(.lab_chem_ans_7.Text)
                    ans_2 = Val(.lab_chem_ans_8.Text) + Val(.lab_chem_ans_9.Text) + _
                        Val(.lab_chem_ans_10.Text) + Val(.lab_chem_ans_11.Text) + _
                        Val(.lab_chem_ans_12.Text) + Val(.lab_chem_ans_13.Text) + _
                        Val(.lab_chem_ans_14.Text)
                    ans_3 = Val(.lab_chem_ans_15.Text) + Val(.lab_chem_ans_16.Text) + _
                        Val(.lab_chem_ans_17.Text) + Val(.lab_chem_ans_18.Text) + _
                        Val(.lab_chem_ans_19.Text) + Val(.lab_chem_ans_20.Text) + _
                        Val(.lab_chem_ans_21.Text)
                    With frmsolutions.DefInstance
                        .lab_ans_1.Visible = True
                        .lab_ans_2.Visible = True
                        .lab_ans_3.Visible = True
                        .lab_ans_prs_7.Visible = True
                        .lab_ans_prs_8.Visible = True
                        .lab_ans_prs_9.Visible = True
                        .lab_ans_1.Text = "Critical Temp (K) = "
                        .lab_ans_2.Text = "Critical Pressure (atm) = "
                        .lab_ans_3.Text = "Critical Volume (m^3/kmal) = "
                        ' Temperature divides txt_chem_1 by 0.567 + S - S^2 using the first sum.
                        ' For example, S = 0.1 gives 0.657, and txt_chem_1 = 300 then gives about
                        ' 456.6.
                        .lab_ans_prs_7.Text = Format(Val(MainForm.DefInstance.txt_chem_1.Text) / (0.567 + ans - ans ^ 2), strunit_set)
                        ' Pressure divides txt_chem_2 by the square of (0.34 + second sum). For
                        ' example, a sum of 0.16 gives 0.5^2 = 0.25, so txt_chem_2 = 50 gives 200.
                        .lab_ans_prs_8.Text = Format(Val(MainForm.DefInstance.txt_chem_2.Text) / (0.34 + ans_2) ^ 2, strunit_set)
                        ' Volume uses no typed input: it is 0.04 plus the third label sum.
                        .lab_ans_prs_9.Text = Format(0.04 + ans_3, strunit_set)
                        .lab_solution.Text = "Critical Constants Solutions"
                    End With
                End With
                'Liquid Diffusivities
            Case "DIFF_LIQUID"
                ' The numerator is 1.173e-13 times the square root of txt_chem_1 * txt_chem_2,
                ' times txt_chem_3. A product of 4 with txt_chem_3 = 300 gives 1.173e-13 * 2 * 300
                ' = 7.038e-11.
                ans = 1.173 * 10 ^ -13 * (Val(MainForm.DefInstance.txt_chem_1.Text) * Val(MainForm.DefInstance.txt_chem_2.Text)) ^ 0.5 * _
                    Val(MainForm.DefInstance.txt_chem_3.Text)
                ' txt_chem_4 scales the sum of the first two answer labels raised to the 0.6
                ' power. With txt_chem_4 = 1 and a label sum of 1 this is 1, so the value shown is
                ' 7.038E-11.
                ans_2 = Val(MainForm.DefInstance.txt_chem_4.Text) * (Val(MainForm.DefInstance.lab_chem_ans_1.Text) + _
                    Val(MainForm.DefInstance.lab_chem_ans_2.Text)) ^ 0.6
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Liquid diffusivity,m^2/s = "
                    ' Uses a fixed scientific format instead of strunit_set, so very small results
                    ' keep three significant decimals.
                    .lab_ans_prs_7.Text = Format(ans / ans_2, "0.000E+00")
                    .lab_solution.Text = "Liquid diffusivity"
                End With
                'gas Diffusivities
            Case "GAS_LIQUID"
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Gas diffusivity,m^2/s = "
                    .lab_solution.Text = "Gas diffusivity"
                    ' The numerator is 1.013e-7 * txt_chem_4^1.75 * sqrt(1/txt_chem_1 +
                    ' 1/txt_chem_2). A blank txt_chem_1 or txt_chem_2 makes one term 1/0, which is
                    ' infinite.
                    ans = 1.013 * 10 ^ -7 * Val(MainForm.DefInstance.txt_chem_4.Text) ^ 1.75 * _
                        ((1 / Val(MainForm.DefInstance.txt_chem_1.Text)) + _
                        (1 / Val(MainForm.DefInstance.txt_chem_2.Text))) ^ 0.5
                    ' txt_chem_3 multiplies the squared sum of the two labels' cube roots. Labels
                    ' of 8 and 8 give (2 + 2)^2 = 16. A negative label gives NaN, because ^ with a
                    ' fractional power cannot take a negative base.
                    ans_2 = Val(MainForm.DefInstance.txt_chem_3.Text) * _
                            (Val(MainForm.DefInstance.lab_chem_ans_1.Text) ^ (1 / 3) + _
                            Val(MainForm.DefInstance.lab_chem_ans_2.Text) ^ (1 / 3)) ^ 2
                    .lab_ans_prs_7.Text = Format(ans / ans_2, "0.000E+00")
                End With
                'predicting or correlating liquid heat capacities
            Case "PRED_HEAT"
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Specific Heat Capactiy (kJ/kgC) ="
                    .lab_solution.Text = "Predition of liquid heat capacities"
                    ' Unlike Val, CDbl raises an error on a blank or non-numeric label, so one
                    ' empty label here sends control to err_handle and no dialog appears. CDbl
                    ' also follows the current culture's decimal separator.
                    ans = CDbl(MainForm.DefInstance.lab_chem_ans_1.Text) + CDbl(MainForm.DefInstance.lab_chem_ans_2.Text) + _
                         CDbl(MainForm.DefInstance.lab_chem_ans_3.Text) + CDbl(MainForm.DefInstance.lab_chem_ans_4.Text) + _
                         CDbl(MainForm.DefInstance.lab_chem_ans_5.Text) + CDbl(MainForm.DefInstance.lab_chem_ans_6.Text)
                    ' The total is divided by txt_chem_1 on the next line. A label sum of 3,
                    ' txt_chem_2 = 1 and txt_chem_1 = 2 give 2.
                    ans = ans + Val(MainForm.DefInstance.txt_chem_2.Text)
                    .lab_ans_prs_7.Text = Format(ans / Val(MainForm.DefInstance.txt_chem_1.Text), strunit_set)
                End With
            Case "CAL_VIS"
                '  viscosity (Lyderson Correlation)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Viscosity, m Ns/m^2 ="
                    .lab_solution.Text = "Viscosity Calculations Results"
                    ' Division binds before the subtraction, so this is (label_1 * txt_chem_2 *
                    ' 0.001 / txt_chem_1) - 2.9.
                    ans = Val(MainForm.DefInstance.lab_chem_ans_1.Text) * Val(MainForm.DefInstance.txt_chem_2.Text) * 0.001 / _
                        (Val(MainForm.DefInstance.txt_chem_1.Text)) - 2.9
                    ' First power of ten: a quotient of 2.9 makes ans 0 before this line and 1
                    ' after it.
                    ans = 10 ^ ans
                    ' ans is raised as a power of 10 again and then divided by 10. The 2.9 case
                    ' therefore shows 10^1 / 10 = 1, and a quotient of 3.9 gives 10^10 / 10 = 1e9.
                    .lab_ans_prs_7.Text = Format((10 ^ ans) / 10, strunit_set)
                End With
            Case "THERM_LIQUIDS"
                'thermal conductivities  for liquids (wilson and lewis)
                Dim ans_M, ans_Cp, ans_Dens As Double
                ' These Dims are scoped to this Case block. A blank txt_chem_1 makes ans_M 0 and
                ' the cube-root term infinite.
                ans_M = Val(MainForm.DefInstance.txt_chem_1.Text)
                ans_Dens = Val(MainForm.DefInstance.txt_chem_2.Text)
                ans_Cp = Val(MainForm.DefInstance.txt_chem_3.Text)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Thermal Conductivity, k ,(w/mC) ="
                    .lab_solution.Text = "Thermal Conductivity Liquids"
                    ' Example: density = 2 and M = 16 give (16 / 16)^(1/3) = 1, so k = 3.56e-5 *
                    ' Cp.
                    .lab_ans_prs_7.Text = Format(3.56 * 10 ^ -5 * ans_Cp * ((ans_Dens ^ 4 / ans_M) ^ (1 / 3)), strunit_set)
                End With
                'thermal conductivities  for gases
            Case "THERM_GASES"
                ' Like the liquid case, these Doubles exist only inside this Case block and are
                ' filled from txt_chem_1 to txt_chem_3.
                Dim ans_ct, ans_T, ans_Tb As Double
                ans_ct = Val(MainForm.DefInstance.txt_chem_1.Text)
                ans_T = Val(MainForm.DefInstance.txt_chem_2.Text)
                ans_Tb = Val(MainForm.DefInstance.txt_chem_3.Text)
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_1.Text = "Thermal Conductivity, k ,(w/mC) ="
                    .lab_solution.Text = "Thermal Conductivity Gases"
                    ' The double minus adds 10.4 / ans_Tb to ans_T. For example, ans_ct = 2, ans_T
                    ' = 300 and ans_Tb = 10.4 give 2 * 301 = 602.
                    .lab_ans_prs_7.Text = Format(ans_ct * (ans_T - -(10.4 / ans_Tb)), strunit_set)
                End With
                'Surface tension
            Case "SUR_TEN"
                ' Starts the weighted sum at zero. Each of the 24 boxes below has its own
                ' multiplier.
                ans = 0.0
                With MainForm.DefInstance
                ' Only positive entries count, so a blank, zero, negative or non-numeric box adds
                ' nothing. For example, tbox_1 = 2 and tbox_2 = 1 give 9.6 + 17.1 = 26.7.
                If Val(.tbox_1.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_1.Text) * 4.8)
                End If
                If Val(.tbox_2.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_2.Text) * 17.1)
                End If
                If Val(.tbox_3.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_3.Text) * 11.3)
                End If
                If Val(.TBox_4.Text) > 0.0 Then
                    ans = ans + (Val(.TBox_4.Text) * 20.0#)
                End If
                If Val(.Tbox_5.Text) > 0.0 Then
                    ans = ans + (Val(.Tbox_5.Text) * 60)
                End If
                If Val(.tbox_6.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_6.Text) * 12.5)
                End If
                If Val(.tbox_7.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_7.Text) * 48.2)
                End If
                If Val(.tbox_8.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_8.Text) * 37.7)
                End If
                If Val(.tbox_9.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_9.Text) * 25.7)
                End If
                If Val(.tbox_10.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_10.Text) * 54.3)
                End If
                If Val(.tbox_11.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_11.Text) * 68.0)
                End If
                If Val(.tbox_12.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_12.Text) * 91.0)
                End If
                If Val(.tbox_13.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_13.Text) * 62.5)
                End If
                If Val(.tbox_14.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_14.Text) * 25.0)
                End If
                If Val(.tbox_15.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_15.Text) * 38.6)
                End If
                If Val(.tbox_16.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_16.Text) * 57.9)
                End If
                If Val(.tbox_17.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_17.Text) * 50.1)
                End If
                If Val(.tbox_18.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_18.Text) * 23.2)
                End If
                If Val(.tbox_19.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_19.Text) * 23.2)
                End If
                If Val(.tbox_20.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_20.Text) * 46.6)
                End If
                If Val(.tbox_21.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_21.Text) * 16.7)
                End If
                If Val(.tbox_22.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_22.Text) * 11.6)
                End If
                If Val(.tbox_23.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_23.Text) * 8.5)
                End If
                If Val(.tbox_24.Text) > 0.0 Then
                    ans = ans + (Val(.tbox_24.Text) * 6.1)
                End If
                End With
                With frmsolutions.DefInstance
                    .lab_ans_1.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_1.Text = "Sugden's parachor ="
                    .lab_ans_2.Text = "Surface Tension, mJ/m^2 ="
                    .lab_solution.Text = "Surface Tension Solutions"
                    ' The raw weighted sum is displayed directly as the parachor.
                    .lab_ans_prs_7.Text = Format(ans, strunit_set)
                    ' The result is (sum * (tbox_id - tbox_sd) / tbox_molw)^4 * 1e-12. A bracket
                    ' value of 10 gives 1e4 * 1e-12 = 1e-8, and a blank tbox_molw gives an
                    ' infinite or NaN result.
                    .lab_ans_prs_8.Text = Format(((ans * ((Val(MainForm.DefInstance.tbox_id.Text)) - _
                        Val(MainForm.DefInstance.tbox_sd.Text))) / Val(MainForm.DefInstance.tbox_molw.Text)) ^ 4 * 1.0E-12, strunit_set)
                End With
        End Select
        ' Runs for every key, unmatched ones included, and blocks until the dialog is closed.
        frmsolutions.DefInstance.ShowDialog()
        ' Keeps normal completion from falling into the handler.
        Exit Sub
err_handle:
        ' Nothing resumes after error_pro. Labels written before the failure stay on frmsolutions
        ' but are not shown.
        error_pro()
    End Sub
End Module
