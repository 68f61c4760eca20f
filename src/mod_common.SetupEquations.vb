Option Strict Off
Option Explicit On
Partial Module mod_common

#Region "Equations"

    ''' <summary>
    ''' Drives one formula of Tools > Equations, as setup_heat_options drives a situation. A TreeView
    ''' sender lays out the group's inputs and picture (group 30 shows a chemical calculation panel
    ''' instead). A Button sender (P_cal, or tcal for the force diagrams) checks and reads the boxes,
    ''' runs the group's solver for the box holding "?" and shows the answer in frmsolutions.
    ''' </summary>
    Public Sub setup_equations(ByVal selequ As String, ByVal parent_index As Integer, ByVal node_index As Integer, ByVal sender_type As Control)
        Dim n_equ As Integer = node_index + 1
        Dim code, i As Integer
        Dim names() As String
        ' Solver codes of the design groups 0 to 10 and of the vessels group 18, by node index,
        ' matched by formula and by the solvers' "Only X is solved" messages. Codes above 400 are
        ' design_more's; the vessels' 0 are the Hydrostatics nodes (hydrostatics_equ).
        Dim design_codes()() As Integer = {New Integer() {378, 378, 378, 378}, _
            New Integer() {368, 377, 368, 377, 375, 374, 373, 368, 372, 368, 371, 369, 370, 368, 368}, _
            New Integer() {367, 366, 365, 364}, New Integer() {401, 402, 362, 361}, _
            New Integer() {377, 368, 358, 356, 403, 404, 355, 354, 353, 352, 351, 405, 350, 406, 407}, _
            New Integer() {399, 398, 397, 408, 396, 409, 395}, New Integer() {394, 410, 411, 412, 413, 393, 400}, _
            New Integer() {392, 391}, New Integer() {390, 389, 388, 414, 387, 386, 385, 384}, _
            New Integer() {383, 382, 381}, New Integer() {380, 379}}
        Dim vessel_codes() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 9, 11, 10, 12, 14, 30, 13, 15, 31, _
            16, 17, 18, 19, 21, 22, 20, 25, 26, 27, 0, 0, 0, 0, 0, 0}

        On Error GoTo herror
        With MainForm.DefInstance
            If TypeOf sender_type Is TreeView Then
                filename = "\picclear.wmf"
                heat_solvers_visible()
                .lab_equname.Text = selequ
                Select Case parent_index
                    Case 12
                        heat_options_false()
                        elect_eqs(n_equ)
                    Case 13
                        heat_options_false()
                        heat_eq(n_equ)
                    Case 15
                        heat_options_false()
                        reactorcstr(Val(selequ))
                    Case 29
                        .panel_equations.Visible = False
                        .truss_pa1.Visible = True
                        setup_forces(node_index)
                    Case 30
                        .show_chem_frame(New GroupBox() {.Frame1, .Frame2, .Frame3, .Frame8, .Frame9}(node_index))
                    Case 20, 22
                        ' Derivatives and Laplace have no solver and keep the ten plain boxes.
                        For i = 1 To 10
                            .panel_equations.Controls("Lab_equs" & i).Text = "Variable " & i & " ="
                        Next
                    Case Else
                        ' No label routine: the boxes take the names of the variables the solver
                        ' reads, in the order it reads q0, q1, ... (equ_box_names).
                        names = equ_box_names(parent_index, node_index).Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                        heat_options_false()
                        equations_text_true(names.Length)
                        For i = 1 To names.Length
                            .panel_equations.Controls("Lab_equs" & i).Text = names(i - 1) & "="
                        Next
                End Select
                image_load(filename)

            ElseIf TypeOf sender_type Is Button Then
                ' check_data(2) rejects only empty boxes, so the "?" marking the unknown passes.
                check_data(2)
                If data_error = True Then
                    MsgBox("Incorrect data found. Ensure all required entered fields are completed. " & _
                    "Please recheck data and try again. Check Variable data for  " & dataerror, 16, "ChemMaths")
                    data_error = False
                    Exit Sub
                End If

                ' Val reads "?" as 0; each solver finds its unknown by the "?" in the box itself.
                q0 = Val(.TextBox_equ1.Text) : q1 = Val(.TextBox_equ2.Text)
                q2 = Val(.TextBox_equ3.Text) : q3 = Val(.TextBox_equ4.Text)
                q4 = Val(.TextBox_equ5.Text) : q5 = Val(.TextBox_equ6.Text)
                q6 = Val(.TextBox_equ7.Text) : q7 = Val(.TextBox_equ8.Text)
                q8 = Val(.TextBox_equ9.Text) : q9 = Val(.TextBox_equ10.Text)
                frmsolutions_invisible()

                ' The answer row is named by the label of the box holding "?" (or by the selection
                ' when none does); a solver may rename it. A solver whose answer is text leaves it in
                ' strans1.
                strans1 = "" : strans2 = "" : strans3 = ""
                frmsolutions.DefInstance.lab_ans_1.Text = selequ
                For i = 10 To 1 Step -1
                    If .panel_equations.Controls("TextBox_equ" & i).Text = "?" Then frmsolutions.DefInstance.lab_ans_1.Text = .panel_equations.Controls("Lab_equs" & i).Text
                Next

                Select Case parent_index
                    Case 0 To 10
                        code = design_codes(parent_index)(node_index)
                        If code > 400 Then design_more(code) Else design_equ(code)
                    Case 11
                        distans(New Integer() {180, 181, 179, 177, 178, 176, 175}(node_index), q0, q1, q2, q3, q4, q5, q6)
                    Case 12
                        Select Case n_equ
                            Case 5 : code = 42
                            Case 6 : code = 41
                            Case 1 To 17 : code = n_equ + 36
                            Case 18 To 22 : code = 54 - n_equ
                            Case Else : code = n_equ + 219
                        End Select
                        elect_equs_solutions(code, q0, q1, q2, q3, q4, q5)
                    Case 13
                        heat_equs_solutions(IIf(n_equ <= 25, n_equ + 75, 101 - n_equ), q0, q1, q2, q3, q4)
                    Case 14
                        If node_index > 54 Then
                            phyans_light(node_index)
                        Else
                            phyans(IIf(node_index <= 44, 114 + node_index, 158 - node_index), q0, q1, q2, q3, q4, q5)
                        End If
                    Case 15
                        reactans(160 + node_index, q0, q1, q2, q3, q4)
                    Case 16 : dimensionless_equ(node_index)
                    Case 17 : manufacturing_equ(node_index)
                    Case 18
                        If vessel_codes(node_index) = 0 Then
                            hydrostatics_equ(node_index)
                        Else
                            elect_equs_solutions(vessel_codes(node_index), q0, q1, q2, q3, q4, q5)
                        End If
                    Case 19 : maths_fractions(node_index)
                    Case 21 : maths_series(node_index)
                    Case 23 : maths_interest(node_index)
                    Case 24 : maths_ratios(node_index)
                    Case 25 : maths_geo(node_index)
                    Case 26 : maths_tri(node_index)
                    Case 27 : maths_stat(node_index)
                    Case 28 : maths_areavol(node_index)
                    Case 29 : maths_forces(node_index)
                    Case Else
                        ' Derivatives and Laplace are reference tables with no solver.
                        Exit Sub
                End Select

                With frmsolutions.DefInstance
                    If parent_index = 28 Or parent_index = 29 Then
                        ' Both fill up to three named answers; no name means the data was refused.
                        If strans1 = "" Then Exit Sub
                        .lab_ans_1.Text = strans1
                        .lab_ans_2.Text = strans2
                        .lab_ans_3.Text = strans3
                        .lab_ans_prs_7.Text = Format(IIf(parent_index = 28, strsum1, sum1), strunit_set)
                        .lab_ans_prs_8.Text = Format(IIf(parent_index = 28, strsum2, sum2), strunit_set)
                        .lab_ans_prs_9.Text = Format(IIf(parent_index = 28, strsum3, sum3), strunit_set)
                        anssol_true(IIf(strans3 = "", IIf(strans2 = "", 1, 2), 3))
                    ElseIf parent_index = 27 And (node_index = 15 Or node_index = 18 Or node_index = 20) Then
                        .lab_ans_1.Text = "Ixx ="
                        .lab_ans_2.Text = "Iyy ="
                        .lab_ans_prs_7.Text = Format(sum1, strunit_set)
                        .lab_ans_prs_8.Text = Format(sum2, strunit_set)
                        anssol_true(2)
                    Else
                        .lab_ans_prs_7.Text = IIf(strans1 = "", Format(sum1, strunit_set), strans1)
                        anssol_true(1)
                    End If
                    .lab_solution.Text = selequ
                    .ShowDialog()
                End With
            End If
        End With

herror:
        error_pro()
    End Sub
#End Region

End Module
