' Controls what the main window's side tree and panels show, and which answer labels appear on a
' solutions form. set_invisible_panels puts the main window back to a blank state: an empty tree,
' hidden panels, default equation inputs and usage instructions. setup_units calls it first and
' then fills the tree with three unit categories, so nodes from another mode never stay behind.
' anssol_true shows pairs of answer labels on the solutions form, and setup_unitset opens a
' unit-set dialog. The tree-building code shares the module fields n and root1 to root3, which
' each call overwrites.
Option Strict Off
Option Explicit On
Partial Module mod_common
    ''' <summary>
    ''' Holds the index that Nodes.Add returns for the newest root node. Only setup_units uses it.
    ''' </summary>
    Private n As Integer
    ''' <summary>
    ''' All three are TreeNode. Each holds one category root from the last setup_units call.
    ''' </summary>
    Private root1, root2, root3 As TreeNode

    ''' <summary>
    ''' Shows the first int_anssol answer labels, pairing each lab_ans_k with lab_ans_prs_(k+6). For
    ''' example, 3 shows lab_ans_1 to lab_ans_3 and lab_ans_prs_7 to lab_ans_prs_9. Labels are only
    ''' made visible, never hidden, so labels already shown stay shown. Values outside 1 to 7 match
    ''' no case and change nothing.
    ''' </summary>
    Sub anssol_true(ByVal int_anssol As Integer)
        With frmsolutions.DefInstance
            Select Case int_anssol
                Case 1
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                Case 2
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                Case 3
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_3.Visible = True
                    .lab_ans_prs_9.Visible = True
                Case 4
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_3.Visible = True
                    .lab_ans_prs_9.Visible = True
                    .lab_ans_4.Visible = True
                    .lab_ans_prs_10.Visible = True
                Case 5
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_3.Visible = True
                    .lab_ans_prs_9.Visible = True
                    .lab_ans_4.Visible = True
                    .lab_ans_prs_10.Visible = True
                    .lab_ans_5.Visible = True
                    .lab_ans_prs_11.Visible = True
                Case 6
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_3.Visible = True
                    .lab_ans_prs_9.Visible = True
                    .lab_ans_4.Visible = True
                    .lab_ans_prs_10.Visible = True
                    .lab_ans_5.Visible = True
                    .lab_ans_prs_11.Visible = True
                    .lab_ans_6.Visible = True
                    .lab_ans_prs_12.Visible = True
                Case 7
                    .lab_ans_1.Visible = True
                    .lab_ans_prs_7.Visible = True
                    .lab_ans_2.Visible = True
                    .lab_ans_prs_8.Visible = True
                    .lab_ans_3.Visible = True
                    .lab_ans_prs_9.Visible = True
                    .lab_ans_4.Visible = True
                    .lab_ans_prs_10.Visible = True
                    .lab_ans_5.Visible = True
                    .lab_ans_prs_11.Visible = True
                    .lab_ans_6.Visible = True
                    .lab_ans_prs_12.Visible = True
                    ' Seven is the largest count handled, and it ends at lab_ans_prs_13.
                    .lab_ans_7.Visible = True
                    .lab_ans_prs_13.Visible = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Resets the main window before a mode loads: it empties the tree, hides each panel listed
    ''' here, and restores the equation inputs and instructions.
    ''' </summary>
    Sub set_invisible_panels()
        Dim s1, s2, s3 As String

        With MainForm.DefInstance
            ' With no node selected, Clear selects no later node, so no old node runs in the new mode.
            .treeView1.SelectedNode = Nothing
            .treeView1.Nodes.Clear()
            ' The hidden panels stay hidden until a caller shows them again. setup_units shows
            ' only the tree.
            .grpbox_chemical.Visible = False
            .panel_units.Visible = False
            .groupBox1.Visible = False
            .GroupBox2.Visible = False
            .GroupBox3.Visible = False
            .panel_equations.Visible = False
            .impan.Visible = False
            .truss_pa1.Visible = False
            .pan_heat.Visible = False
            .pan_instruct.Visible = False

            ' The first equation box gets the question mark that the instructions below describe
            ' as marking the unknown. The other boxes get 1 as numeric values.
            .TextBox_equ1.Text = "?"
            ' With Option Strict Off, the integer 1 is converted implicitly to the text "1".
            .TextBox_equ10.Text = 1

            .TextBox_equ2.Text = 1

            .TextBox_equ3.Text = 1

            .TextBox_equ4.Text = 1

            .TextBox_equ5.Text = 1

            .TextBox_equ6.Text = 1

            .TextBox_equ7.Text = 1

            .TextBox_equ8.Text = 1

            .TextBox_equ9.Text = 1

            ' s1, s2 and s3 are all String, so the + below concatenates them into one instruction
            ' text.
            s1 = "METHOD of USE : 1. Select a Equation to solve for from the side seletion tree menu. "
            s2 = "2. Enter a Question Mark, ?, for the required variable to be calculated for. Enter a numerical value for all other variables. "
            s3 = "Click the Calculate button to calculate the equation result. The result will be displayed."
            .rtxt_instr.Text = s1 + s2 + s3
        End With
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the unit-set form closes, so the caller resumes only after the user
    ''' finishes there.
    ''' </summary>
    Sub setup_unitset()
        frmunitset.DefInstance.ShowDialog()

    End Sub

    ''' <summary>
    ''' Rebuilds the side tree as a menu of unit categories, with three roots and their child
    ''' entries.
    ''' </summary>
    Sub setup_units()

        ' This call must come first. It clears the tree, so the roots below go into an empty
        ' collection and no nodes from another mode remain.
        set_invisible_panels()
        MainForm.DefInstance.treeView1.Visible = True

        With MainForm.DefInstance.treeView1
            ' Nodes.Add returns the new node's index, which is 0 here because the tree was
            ' cleared. Nodes(n) fetches that node back so children can be attached. The two 2s set
            ' its normal and selected image index, while the other roots use 1.
            n = .Nodes.Add(New TreeNode("Common SI Units", 2, 2))
            root1 = .Nodes(n)
            root1.Nodes.Add(New TreeNode("Area"))
            root1.Nodes.Add(New TreeNode("Density"))
            root1.Nodes.Add(New TreeNode("Energy"))
            root1.Nodes.Add(New TreeNode("Force"))
            root1.Nodes.Add(New TreeNode("Length"))
            root1.Nodes.Add(New TreeNode("Mass"))
            root1.Nodes.Add(New TreeNode("Power"))
            root1.Nodes.Add(New TreeNode("Pressure"))
            root1.Nodes.Add(New TreeNode("Velocity"))
            root1.Nodes.Add(New TreeNode("Volume"))

            ' This root lands at index 1 and gets the sixteen heat and mass transfer entries in
            ' display order.
            n = .Nodes.Add(New TreeNode("Heat/Mass Transfer", 1, 1))
            root2 = .Nodes(n)
            root2.Nodes.Add(New TreeNode("Cal. Value"))
            root2.Nodes.Add(New TreeNode("Enthalpy"))
            root2.Nodes.Add(New TreeNode("Heat Flux"))
            root2.Nodes.Add(New TreeNode("Heat Trans"))
            root2.Nodes.Add(New TreeNode("Mflow"))
            root2.Nodes.Add(New TreeNode("Mflux"))
            root2.Nodes.Add(New TreeNode("Spheat"))
            root2.Nodes.Add(New TreeNode("Spvolume"))
            root2.Nodes.Add(New TreeNode("Therm. Con."))
            root2.Nodes.Add(New TreeNode("Vol. Flow"))
            root2.Nodes.Add(New TreeNode("Viscosity(ABS)"))
            root2.Nodes.Add(New TreeNode("Viscosity(KIN)"))
            root2.Nodes.Add(New TreeNode("Henry's law"))
            root2.Nodes.Add(New TreeNode("Mass Trans1"))
            root2.Nodes.Add(New TreeNode("Mass Trans2"))
            root2.Nodes.Add(New TreeNode("Mass Trans3"))

            ' The last root lands at index 2 and holds three children.
            n = .Nodes.Add(New TreeNode("Plane/Time/Temp", 1, 1))
            root3 = .Nodes(n)
            root3.Nodes.Add(New TreeNode("Time"))
            root3.Nodes.Add(New TreeNode("Plane Angle"))
            root3.Nodes.Add(New TreeNode("Temperature"))
        End With

    End Sub


End Module
