' Shared helpers for the single MainForm.DefInstance form. They show unit conversion results,
' check the unit input, hide groups of controls, load an equation image into two picture boxes,
' and fill treeView1 with menu nodes. The tree builders keep the index of the last added node in
' the module field n. They use it to look up parent nodes into root1, root2 and root3, which still
' point at those nodes after the builder returns. Most builders call set_invisible_panels before
' adding nodes.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.math
Imports System.Net.Mail
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.IO
Partial Module mod_common
    'Chemical File

    Public Sub units_solutions(ByVal input As Object, ByVal factor As Object)
        ' The conversion object q gets both values, and its result property is read afterwards, so
        ' it is created before the Nothing check even though that check may exit.
        Dim q As New unitcalculations
        ' Only a Nothing input is stopped here; input is typed Object, so a non-numeric value is
        ' not checked in this method.
        If IsNothing(input) Then

            MsgBox("You Must First enter a UNIT value, in the approperiate Unit Box, before selecting a Conversion !", MsgBoxStyle.Exclamation, "Units")
            Exit Sub
        End If

        ' Both fields are set before initresultnsi or unitresultsi is read below, so the result
        ' reflects this call's input and factor.
        q.mdouboutput = factor
        q.mdoubinput = input
        ' checkBox1 chooses which of q's two result properties is shown, and both go through the
        ' same module format string strunit_set.
        If MainForm.DefInstance.checkBox1.Checked = True Then
            MainForm.DefInstance.label3.Text = Format(q.initresultnsi, strunit_set)
        Else
            MainForm.DefInstance.label3.Text = Format(q.unitresultsi, strunit_set)
        End If
        ' Label4 shows the raw factor converted to text, not formatted with strunit_set.
        MainForm.DefInstance.Label4.Text = CStr(factor)
    End Sub
    Public Sub units_check()
        ' Empty text is also not numeric, so a cleared box gets the warning and the reset too.
        If Not (IsNumeric(MainForm.DefInstance.txtunitinput.Text)) Then
            MsgBox("You Must First enter a UNIT value, in the approperiate Unit Box, before selecting a Conversion !", MsgBoxStyle.Exclamation, "Units")
            ' A rejected entry such as "abc" is replaced with 1, so the box holds a number
            ' afterwards; the Integer becomes text through implicit conversion under Option Strict
            ' Off.
            MainForm.DefInstance.txtunitinput.Text = 1
        End If
    End Sub
    ''' <summary>
    ''' Only warns: each caller keeps the rejected key out of its box by setting KeyAscii = 0.
    ''' </summary>
    Public Sub ascii_check()
        ' Print mesg - Enter a numeric number and try again.
        MsgBox("A Incorrect key has been pressed.(Only alpha-numeric numbers are allowed), Enter a numeric number ad try again. ", MsgBoxStyle.Exclamation, "ChemMaths")
    End Sub
    ''' <summary>
    ''' Hides all 21 unit radio buttons together with the units combo box and the time/temperature
    ''' label, leaving the unit option area empty.
    ''' </summary>
    Private Sub units_options_false()
        With MainForm.DefInstance
            .radioButton1.Visible = False
            .radioButton2.Visible = False
            .radioButton3.Visible = False
            .radioButton4.Visible = False
            .radioButton5.Visible = False
            .radioButton6.Visible = False
            .radioButton7.Visible = False
            .radioButton8.Visible = False
            .radioButton9.Visible = False
            .radioButton10.Visible = False
            .radioButton11.Visible = False
            .radioButton12.Visible = False
            .radioButton13.Visible = False
            .radioButton14.Visible = False
            .radioButton15.Visible = False
            .radioButton16.Visible = False
            .radioButton17.Visible = False
            .radioButton18.Visible = False
            .radioButton19.Visible = False
            .radioButton20.Visible = False
            .radioButton21.Visible = False

            .ComboBox_units.Visible = False
            .lab_timetemp.Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Hides the ten equation label and text box pairs, numbered 1 to 10.
    ''' </summary>
    Public Sub heat_options_false()
        With MainForm.DefInstance
            .Lab_equs1.Visible = False
            .Lab_equs2.Visible = False
            .Lab_equs3.Visible = False
            .Lab_equs4.Visible = False
            .Lab_equs5.Visible = False
            .Lab_equs6.Visible = False
            .Lab_equs7.Visible = False
            .Lab_equs8.Visible = False
            .Lab_equs9.Visible = False
            .Lab_equs10.Visible = False

            .TextBox_equ1.Visible = False
            .TextBox_equ2.Visible = False
            .TextBox_equ3.Visible = False
            .TextBox_equ4.Visible = False
            .TextBox_equ5.Visible = False
            .TextBox_equ6.Visible = False
            .TextBox_equ7.Visible = False
            .TextBox_equ8.Visible = False
            .TextBox_equ9.Visible = False
            .TextBox_equ10.Visible = False
        End With
    End Sub
    ''' <summary>
    ''' The path is built from the module field filename (its leading "\" dropped) under the image
    ''' folder, with the platform's separator. Both picture boxes get their own Image from the same
    ''' file, and Image.FromFile throws if the file is missing.
    ''' </summary>
    Public Sub image_load(ByVal file_name)
        ' TrimStart removes every leading backslash because Path.Combine returns a rooted second
        ' part on its own, dropping the startup folder; "\eq.png" therefore becomes "eq.png" under
        ' the image folder.
        Dim image_path As String = Path.Combine(Application.StartupPath(), "image", filename.TrimStart("\"c))
        MainForm.DefInstance.picbox_equations.Image = Image.FromFile(image_path)
        MainForm.DefInstance.pic_truss.Image = Image.FromFile(image_path)
    End Sub
    Public Sub chemical_setup(ByVal menu_item)
        Dim p As TreeView
        ' The tree is made visible and the other panels are hidden before any node is added.
        MainForm.DefInstance.treeView1.Visible = True
        set_invisible_panels()
        p = MainForm.DefInstance.treeView1
        ' Nodes.Add returns the new node's index, which goes into n; each node uses the same image
        ' index for its normal and selected state, so its icon does not change when clicked. Index
        ' 6 serves two nodes.
        n = p.Nodes.Add(New TreeNode("Chemical Inorganic Properties", 2, 2))
        n = p.Nodes.Add(New TreeNode("Chemical Organic Properties", 1, 1))
        n = p.Nodes.Add(New TreeNode("Critical Constants Properties", 3, 3))
        n = p.Nodes.Add(New TreeNode("Gas Diffusivities Calculations", 4, 4))
        n = p.Nodes.Add(New TreeNode("Liquid Diffusivities Calculations", 5, 5))
        n = p.Nodes.Add(New TreeNode("Physical Chemical Data", 6, 6))
        n = p.Nodes.Add(New TreeNode("Pred. Liquid heat cap. calculations", 6, 6))
        'New LiquidProperties chemical data
        n = p.Nodes.Add(New TreeNode("Solids/Liquids/Gases Properties", 7, 7))

        ' n still holds the index from the Add just above, so root1 is the Solids/Liquids/Gases
        ' node; if the tree was empty it is the eighth node, n = 7. Its children pass no image
        ' index, so they use the TreeView's default image.
        root1 = p.Nodes(n)
        root1.Nodes.Add(New TreeNode("Liquids"))
        root1.Nodes.Add(New TreeNode("Gases"))
        root1.Nodes.Add(New TreeNode("Solids"))

        n = p.Nodes.Add(New TreeNode("Surface Tension Calculations", 8, 8))
        n = p.Nodes.Add(New TreeNode("Thermodynamic Data", 9, 9))
        ' root3 takes the Thermodynamic Data node and root2, below, the Thermal Conductivity node;
        ' each gets its children right after the parent is added, before n moves on.
        root3 = p.Nodes(n)
        root3.Nodes.Add(New TreeNode("Compound"))
        root3.Nodes.Add(New TreeNode("Element"))

        n = p.Nodes.Add(New TreeNode("Thermal Conductivity Data", 10, 10))
        root2 = p.Nodes(n)
        root2.Nodes.Add(New TreeNode("Therm Liquids"))
        root2.Nodes.Add(New TreeNode("Therm Gases"))

        n = p.Nodes.Add(New TreeNode("Viscosity Calculations", 11, 11))
        n = p.Nodes.Add(New TreeNode("Periodic Table", 12, 12))
        ' Clearing p only drops the local reference; the nodes stay in treeView1.
        p = Nothing

    End Sub
    ''' <summary>
    ''' Builds six top-level calculation nodes with no children, so no root field is changed here,
    ''' only n.
    ''' </summary>
    Public Sub chemical_Calcutions_setup()
        Dim p As TreeView

        MainForm.DefInstance.treeView1.Visible = True
        set_invisible_panels()
        p = MainForm.DefInstance.treeView1
        n = p.Nodes.Add(New TreeNode("Chemical stoic.", 2, 2))
        n = p.Nodes.Add(New TreeNode("Dilutions", 1, 1))
        n = p.Nodes.Add(New TreeNode("Distillation - Smoker", 3, 3))
        n = p.Nodes.Add(New TreeNode("Heat calculations", 4, 4))
        n = p.Nodes.Add(New TreeNode("Situation solvers", 5, 5))
        n = p.Nodes.Add(New TreeNode("Mole calculations", 6, 6))

        p = Nothing

    End Sub
    ''' <summary>
    ''' Adds the same six nodes as chemical_Calcutions_setup, followed by seven of the top-level
    ''' entries from chemical_setup, all without child nodes.
    ''' </summary>
    Public Sub Drawing_setup()
        Dim p As TreeView
        MainForm.DefInstance.treeView1.Visible = True
        set_invisible_panels()
        p = MainForm.DefInstance.treeView1
        n = p.Nodes.Add(New TreeNode("Chemical stoic.", 2, 2))
        n = p.Nodes.Add(New TreeNode("Dilutions", 1, 1))
        n = p.Nodes.Add(New TreeNode("Distillation - Smoker", 3, 3))
        n = p.Nodes.Add(New TreeNode("Heat calculations", 4, 4))
        n = p.Nodes.Add(New TreeNode("Situation solvers", 5, 5))
        n = p.Nodes.Add(New TreeNode("Mole calculations", 6, 6))
        'Chemical Tasks
        n = p.Nodes.Add(New TreeNode("Pred. Liquid heat cap. calculations", 6, 6))
        'chemical calculation task
        n = p.Nodes.Add(New TreeNode("Solids/Liquids/Gases Properties", 7, 7))
        n = p.Nodes.Add(New TreeNode("Surface Tension Calculations", 8, 8))
        n = p.Nodes.Add(New TreeNode("Thermodynamic Data", 9, 9))
        n = p.Nodes.Add(New TreeNode("Thermal Conductivity Data", 10, 10))
        n = p.Nodes.Add(New TreeNode("Viscosity Calculations", 11, 11))
        n = p.Nodes.Add(New TreeNode("Periodic Table", 12, 12))
        p = Nothing
    End Sub
    ''' <summary>
    ''' Unlike the other builders, it does not call set_invisible_panels or set treeView1.Visible;
    ''' it only hides grpbox_chemical before adding nodes.
    ''' </summary>
    Public Sub Equations_Setup()
        Dim p As TreeView
        MainForm.DefInstance.grpbox_chemical.Visible = False
        p = MainForm.DefInstance.treeView1
        n = p.Nodes.Add(New TreeNode("Equation Solvers", 2, 2))
        n = p.Nodes.Add(New TreeNode("Force Diagram Solvers", 1, 1))
        n = p.Nodes.Add(New TreeNode("Maths Solvers", 3, 3))
        ' root1 is pointed at the Maths Solvers node, replacing any node chemical_setup left in
        ' it, and the four solver topics become its children.
        root1 = p.Nodes(n)
        root1.Nodes.Add(New TreeNode("Area/Surface/Volume"))
        root1.Nodes.Add(New TreeNode("Anti/Derivatives"))
        root1.Nodes.Add(New TreeNode("Work, Volume & Pressure Change, W"))
        root1.Nodes.Add(New TreeNode("Work, Compressor"))
        p = Nothing
    End Sub
    ''' <summary>
    ''' Hides the chemical data labels, the name field, the temperature fields and the apply button,
    ''' then the containers for units, equations, truss and heat.
    ''' </summary>
    Public Sub chemical_visible_false()
        ' *************************MAKING ALL LABELS AND TEXTBOXES : false***************************

        With MainForm.DefInstance
            .Label10.Visible = False
            .Label8.Visible = False
            .ptemp.Visible = False
            .Label9.Visible = False
            .vptemp.Visible = False
            .btn_apply.Visible = False
            .cname.Visible = False
            .chem_lab_1.Visible = False
            .chem_lab_2.Visible = False
            .chem_lab_3.Visible = False
            .chem_lab_4.Visible = False
            .chem_lab_5.Visible = False
            .chem_lab_6.Visible = False
            .chem_lab_7.Visible = False
            .chem_lab_8.Visible = False
            .chem_lab_9.Visible = False
            .chem_lab_10.Visible = False
            .chem_lab_11.Visible = False
            .chem_lab_12.Visible = False
            .chem_lab_13.Visible = False
            .chem_lab_14.Visible = False
            .chem_lab_15.Visible = False
            .chem_lab_16.Visible = False
            .Label7.Visible = False
            .Label23.Visible = False
            .Label24.Visible = False
            .Label25.Visible = False
            .Label26.Visible = False
            .Label27.Visible = False
            .Label28.Visible = False
            .Label29.Visible = False
            .Label30.Visible = False
            .Label31.Visible = False
            .Label32.Visible = False
            .Label33.Visible = False
            .Label34.Visible = False
            .Label35.Visible = False
            .Label36.Visible = False
            .Label37.Visible = False

            ' Hiding a group box or panel also hides every control inside it, so their contents
            ' need no separate calls here.
            .GroupBox2.Visible = False
            .panel_units.Visible = False
            .panel_equations.Visible = False
            .GroupBox3.Visible = False
            .truss_pa1.Visible = False
            .pan_heat.Visible = False
        End With

        '*****************FINISHED**********************************************************

    End Sub

End Module
