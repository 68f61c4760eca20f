' Builds the main form's side selection tree for two modes and switches the equation-entry
' controls on and off, while holding numeric and counter fields that other routines share.
' info_chart_setup and heat_solvers_setup each call set_invisible_panels, clear treeView1, add
' root nodes with captioned children, and keep each root in a module field (root1, root2 and so
' on), looked up by the index that Nodes.Add returns. heat_solvers_setup then zeroes the ten
' equation text boxes and writes usage instructions. heat_solvers_visible, heat_solvers_invisible
' and frmsolutions_invisible only set Visible and Enabled on fixed sets of controls. Option Strict
' Off permits the implicit conversions used below, such as numbers and a date assigned to Text and
' String.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module mod_common

    '---: setting nodes
    Dim root4 As System.Windows.Forms.TreeNode
    ''' <summary>
    ''' Module-level, so a node reference outlives the setup call that made it. heat_solvers_setup
    ''' reassigns root4 through root6 on every run, so after a rebuild these fields point at the new
    ''' nodes and no longer at the ones that Nodes.Clear removed.
    ''' </summary>
    Dim root5 As System.Windows.Forms.TreeNode
    Dim root6 As System.Windows.Forms.TreeNode
    Dim root7 As System.Windows.Forms.TreeNode
    Dim root8 As System.Windows.Forms.TreeNode
    Dim root9 As System.Windows.Forms.TreeNode
    Dim root10 As System.Windows.Forms.TreeNode
    Dim root11 As System.Windows.Forms.TreeNode
    Dim root12 As System.Windows.Forms.TreeNode
    Dim root13 As System.Windows.Forms.TreeNode
    Dim root14 As System.Windows.Forms.TreeNode
    Dim root15 As System.Windows.Forms.TreeNode
    Dim root16 As System.Windows.Forms.TreeNode
    Dim root17 As System.Windows.Forms.TreeNode
    Dim root18 As System.Windows.Forms.TreeNode
    Dim root19 As System.Windows.Forms.TreeNode
    Dim root20 As System.Windows.Forms.TreeNode
    Dim root21 As System.Windows.Forms.TreeNode
    Dim root22 As System.Windows.Forms.TreeNode
    Dim root23 As System.Windows.Forms.TreeNode
    Dim root24 As System.Windows.Forms.TreeNode
    Dim root25 As System.Windows.Forms.TreeNode
    Dim root26 As System.Windows.Forms.TreeNode
    Dim root27 As System.Windows.Forms.TreeNode
    Dim root28 As System.Windows.Forms.TreeNode
    Dim root29 As System.Windows.Forms.TreeNode
    Dim root30 As System.Windows.Forms.TreeNode
    Dim root31 As System.Windows.Forms.TreeNode
    Private contextmenunode As System.Windows.Forms.TreeNode
    '---:

    Public data_error As Boolean = False
    Private dataerror As String = " "
    ''' <summary>
    ''' These values match the standard WinHelp command codes passed as wcommand to winhelp: 1 to 5
    ''' are the simple commands, and 257 (&amp;H101) and 513 (&amp;H201) are the keyword and
    ''' multi-keyword lookups.
    ''' </summary>
    Public Const help_context As Short = 1
    Public Const help_quit As Short = 2
    Public Const help_index As Short = 3
    Public Const help_helponhelp As Short = 4
    Public Const help_setindex As Short = 5
    Public Const help_key As Short = 257
    Public Const help_multikey As Short = 513

    ''' <summary>
    ''' Win32 GDI call that draws from the device context's current position to (x, y). The handle
    ''' is passed as a 32-bit Integer, and the call returns nonzero on success.
    ''' </summary>
    Declare Function LineTo Lib "GDI32" (ByVal hDC As Integer, ByVal x As Integer, ByVal y As Integer) As Integer

    ''' <summary>
    ''' Binds to the ANSI entry point WinHelpA, so the help file path is marshalled as an ANSI
    ''' string. dwdata carries the context number or keyword that matches the chosen wcommand value.
    ''' </summary>
    Declare Function winhelp Lib "user32" Alias "WinHelpA" (ByVal hwnd As Integer, ByVal lphelpfile As String, ByVal wcommand As Integer, ByVal dwdata As Integer) As Integer

    ''' <summary>
    ''' Rebuilds treeView1 as the reference-chart menu with three roots: units and maths tables,
    ''' chemical tables, and image options (open, zoom, rotate). The tree is cleared first, so
    ''' repeated calls replace the menu and do not stack duplicate roots.
    ''' </summary>
    Public Sub info_chart_setup()
        Dim answer As Integer
        '------------------------------------------
        Dim node As TreeNode
        Dim dvv As Char
        Dim root_level As Char
        Dim node_index As Byte
        Dim i As Integer
        Dim no_nodes As Integer
        Dim node_count As Integer
        Dim total_files_no As Integer
        Dim filename1 As String
        '---:
        set_invisible_panels()
        ' Set after set_invisible_panels has run, so impan and the tree end up visible whatever
        ' that call did to them.
        MainForm.DefInstance.impan.Visible = True
        MainForm.DefInstance.treeView1.Visible = True
        ' The tree is cleared here and cleared again inside the With block below; either clear
        ' alone drops every node from the previous menu before new roots are added.
        MainForm.DefInstance.treeView1.Nodes.Clear()
        MainForm.DefInstance.treeView1.Refresh()
        '---:
        With MainForm.DefInstance.treeView1
            .Visible = True
            .Nodes.Clear()
            .Refresh()
            '
            '---:
            n = .Nodes.Add(New TreeNode("Units/General Maths/Electrical", 2, 2))
            root1 = .Nodes.Item(n)
            ' Children appear in the order they are added. Any code that identifies a node by its
            ' Text or Index depends on these exact captions and positions, so renaming or
            ' reordering an entry changes what such code matches.
            root1.Nodes.Add(New TreeNode("Astronomical Data"))
            root1.Nodes.Add(New TreeNode("General Maths"))
            root1.Nodes.Add(New TreeNode("General Maths 1"))
            root1.Nodes.Add(New TreeNode("General Maths 2"))
            root1.Nodes.Add(New TreeNode("General Maths 3"))
            root1.Nodes.Add(New TreeNode("General Maths 4"))
            root1.Nodes.Add(New TreeNode("Electrical Properties"))
            root1.Nodes.Add(New TreeNode("Heat Values"))
            root1.Nodes.Add(New TreeNode("UNITS VALUES"))
            root1.Nodes.Add(New TreeNode("UNITS US CONVERSIONS"))
            root1.Nodes.Add(New TreeNode("UNITS MEASUREMENTS 1"))
            root1.Nodes.Add(New TreeNode("UNITS MEASUREMENTS 2"))
            root1.Nodes.Add(New TreeNode("UNITS MEASUREMENTS 3"))
            '---:
            n = .Nodes.Add(New TreeNode("Chemical", 1, 1))
            root2 = .Nodes.Item(n)
            root2.Nodes.Add(New TreeNode("Aromatics"))
            root2.Nodes.Add(New TreeNode("Carbonions"))
            root2.Nodes.Add(New TreeNode("Proton Chemical Shifts"))
            root2.Nodes.Add(New TreeNode("Electrode Chemical Potentials"))
            root2.Nodes.Add(New TreeNode("Electrode Chemical Potentials 1"))

            root2.Nodes.Add(New TreeNode("Preparation of Alcohols"))
            root2.Nodes.Add(New TreeNode("Preparation of Alcohols 1"))
            root2.Nodes.Add(New TreeNode("Preparation of Alkanes"))
            root2.Nodes.Add(New TreeNode("Preparation of Alkenes"))
            root2.Nodes.Add(New TreeNode("Preparation of Alkyenes"))
            root2.Nodes.Add(New TreeNode("Preparation of Alkylhalides"))
            root2.Nodes.Add(New TreeNode("Preparation of Amines"))
            root2.Nodes.Add(New TreeNode("PREPARATION OF CARBOXYLIC ACIDS"))
            root2.Nodes.Add(New TreeNode("PREPARATION OF ETHERS"))
            root2.Nodes.Add(New TreeNode("PREPARATION/REACTION OF ESTERS"))
            root2.Nodes.Add(New TreeNode("PREPARATION/REACTION OF ESTERS 1"))
            root2.Nodes.Add(New TreeNode("REACTION OF AMINES 1"))
            root2.Nodes.Add(New TreeNode("REACTION OF AMINES"))
            root2.Nodes.Add(New TreeNode("REACTION OF AMIDES"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALDEHYDES"))
            root2.Nodes.Add(New TreeNode("REACTION OF ACIDCHLORIDES"))
            root2.Nodes.Add(New TreeNode("REACTION OF CARBOXYLIC ACIDS"))
            root2.Nodes.Add(New TreeNode("REACTION OF EPOXIDES"))
            root2.Nodes.Add(New TreeNode("REACTION OF BENZENE"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALKYNES"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALKENES 1"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALKENES"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALKANES"))
            root2.Nodes.Add(New TreeNode("REACTION OF ALCOHOLS"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF ALDEHYDES, KETONES"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF ACIDCHLORIDES"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF CARBOXYLIC ACIDS"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF AROMATICS"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF ALKENES"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF ALKANES"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF ALCOHOLS"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF AMIDES"))
            root2.Nodes.Add(New TreeNode("PROPERTIES OF AMIDES 1"))
            root2.Nodes.Add(New TreeNode("IRONIZATION ENERGIES OF GASEOUS ATOMS"))
            root2.Nodes.Add(New TreeNode("IRONIZATION ENERGIES OF GASEOUS ATOMS 1"))
            root2.Nodes.Add(New TreeNode("IRONIZATION ENERGIES OF GASEOUS ATOMS 2"))
            root2.Nodes.Add(New TreeNode("LATTICE ENGERGY"))
            root2.Nodes.Add(New TreeNode("STANDARD ENTHALPIES OF FORMATION OF GASEOUS ATOMS"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS OF FORMATION OF COMPOUNDS 1"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS OF FORMATION OF COMPOUNDS 2"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 1"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 2"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 3"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 4"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 5"))
            root2.Nodes.Add(New TreeNode("STANDARD HEATS DATA FOR INORGANIC AND ORGANIC COMPOUNDS 6"))

            '------------------------------
            n = .Nodes.Add(New TreeNode("Options", 1, 1))
            root3 = .Nodes.Item(n)
            root3.Nodes.Add(New TreeNode("Open File"))
            root3.Nodes.Add(New TreeNode("Zoom in"))
            root3.Nodes.Add(New TreeNode("Zoom out"))
            root3.Nodes.Add(New TreeNode("Rotate Clockwise"))
            root3.Nodes.Add(New TreeNode("Rotate FlipX"))
            root3.Nodes.Add(New TreeNode("Rotate FlipXY"))
            root3.Nodes.Add(New TreeNode("Rotate FlipY"))
        End With
        '
        ' THIS IS FOR ALL ROOTS GENERATED
        '
        MainForm.DefInstance.treeView1.Refresh()
    End Sub

    ''' <summary>
    ''' Rebuilds treeView1 as the problem-solver menu with six roots (work, heat, mass flow,
    ''' conduction, physics, chemistry). It stores them in root1 to root6, then resets the equation
    ''' inputs and the instruction text.
    ''' </summary>
    Public Sub heat_solvers_setup()
        Dim st4, st5, st6 As String
        Dim node As TreeNode
        '---: 
        set_invisible_panels()
        '-----------------------------------
        With MainForm.DefInstance.treeView1
            .Visible = True
            ' Clearing first means a call after info_chart_setup replaces that menu entirely
            ' rather than appending these six roots to it.
            .Nodes.Clear()
            .Refresh()
            ' Root icons: Work uses image 2 and every later root uses image 1, the same pattern as
            ' info_chart_setup.
            n = .Nodes.Add(New TreeNode("Work", 2, 2))
            root1 = .Nodes.Item(n)
            root1.Nodes.Add(New TreeNode("Changing Volume, at constant pressure, W"))
            root1.Nodes.Add(New TreeNode("Piston, changing Volume, at constant pressure"))
            root1.Nodes.Add(New TreeNode("Work, Volume & Pressure Change, W"))
            root1.Nodes.Add(New TreeNode("Work, Compressor"))
            '---:
            n = .Nodes.Add(New TreeNode("Heat", 1, 1))
            root2 = .Nodes.Item(n)
            root2.Nodes.Add(New TreeNode("Heat Temperature Rise, Q"))
            root2.Nodes.Add(New TreeNode("Combustion, example"))
            root2.Nodes.Add(New TreeNode("Heat changes in a closed system, example"))
            root2.Nodes.Add(New TreeNode("Isolated system with a phase change, example"))
            root2.Nodes.Add(New TreeNode("Bomb Calorimeter")) 'prog 3,container, water, sample, fuse, samp,12
            root2.Nodes.Add(New TreeNode("Bomb Calorimeter - 1"))  'prog 7 calorim, contain, water, stirrer
            root2.Nodes.Add(New TreeNode("Gas Calorimeter")) 'prog 8, calorim, contain, water, sample
            root2.Nodes.Add(New TreeNode("Generator Steam")) ' prog 2  generator, water, three hours operation
            'mod_heatcond, thermal heat
            root2.Nodes.Add(New TreeNode("Heat Exchanger, Parallel Flow"))
            root2.Nodes.Add(New TreeNode("Heat Exchanger, Counter Flow"))
            root2.Nodes.Add(New TreeNode("Heat Exchanger, Cross Flow"))
            root2.Nodes.Add(New TreeNode("Expansion of Solid Body, Length"))
            root2.Nodes.Add(New TreeNode("Expansion of Solid Body, Area"))
            root2.Nodes.Add(New TreeNode("Expansion of Solid Body, Volume"))
            root2.Nodes.Add(New TreeNode("Expansion of Liquid Body, Volume"))
            root2.Nodes.Add(New TreeNode("Bending due to heat"))
            '------------------------------
            n = .Nodes.Add(New TreeNode("Mass Flow", 1, 1))
            root3 = .Nodes.Item(n)
            root3.Nodes.Add(New TreeNode("Mass Flow through a pipe"))
            root3.Nodes.Add(New TreeNode("Mass Flow through a Ducted Pipe"))
            root3.Nodes.Add(New TreeNode("Manometer"))
            '------------------------------
            n = .Nodes.Add(New TreeNode("Heat Conduction", 1, 1))
            ' root4 to root6 are the module fields declared at the top, so these nodes stay
            ' reachable after the sub returns, just like root1 to root3.
            root4 = .Nodes.Item(n)
            root4.Nodes.Add(New TreeNode("Conduction through composite flat plates"))
            root4.Nodes.Add(New TreeNode("Conduction through a Pipe"))
            root4.Nodes.Add(New TreeNode("Conduction through composite Pipe"))
            root4.Nodes.Add(New TreeNode("Conduction through Fins"))
            ' Added right after the Conduction children with no separator, but it is still a new
            ' top-level root because it goes through .Nodes.Add and not root4.Nodes.Add.
            n = .Nodes.Add(New TreeNode("Physics situations", 1, 1))
            root5 = .Nodes.Item(n)
            root5.Nodes.Add(New TreeNode("Cable towing"))
            root5.Nodes.Add(New TreeNode("Stopping Force"))
            root5.Nodes.Add(New TreeNode("Sliding Object"))
            root5.Nodes.Add(New TreeNode("Weight Comparison"))
            root5.Nodes.Add(New TreeNode("Two objects, pulley"))
            root5.Nodes.Add(New TreeNode("Object hanging from a rope"))
            root5.Nodes.Add(New TreeNode("Object sliding down plane"))
            root5.Nodes.Add(New TreeNode("Object stopped from sliding down plane"))
            root5.Nodes.Add(New TreeNode("Objects on a pulley"))
            root5.Nodes.Add(New TreeNode("Objects on a pulley, on a plane"))
            root5.Nodes.Add(New TreeNode("Objects on a pulley, on a inclined plane"))
            root5.Nodes.Add(New TreeNode("Object moving stopped by friction"))
            root5.Nodes.Add(New TreeNode("Objects connected via pulley, friction exists"))
            ' chemistry solution
            n = .Nodes.Add(New TreeNode("Chemistry situations", 1, 1))
            root6 = .Nodes.Item(n)
            root6.Nodes.Add(New TreeNode("Abundance: Atomic Mass & Isotopic"))
            root6.Nodes.Add(New TreeNode("Abundance: Atomic Mass & Isotopic 1"))
            root6.Nodes.Add(New TreeNode("Titrations Acid-Base 1"))
        End With
        '---:
        MainForm.DefInstance.treeView1.Refresh()
        With MainForm.DefInstance
            ' With Option Strict Off, the numeric 0 is converted to the string "0", so each of the
            ' ten boxes shows 0 and no earlier entry remains.
            .TextBox_equ1.Text = 0 : .TextBox_equ10.Text = 0
            .TextBox_equ2.Text = 0 : .TextBox_equ3.Text = 0
            .TextBox_equ4.Text = 0 : .TextBox_equ5.Text = 0
            .TextBox_equ6.Text = 0 : .TextBox_equ7.Text = 0
            .TextBox_equ8.Text = 0 : .TextBox_equ9.Text = 0
            ' write method of use to screen
            Dim st1 As String = "METHOD of USE : 1. Select a problem situation to solve from the side seletion tree menu. "
            Dim st2 As String = "Enter approperiate numerical values in each of the displayed input boxes. "
            Dim st3 As String = "Press the calculate button. Results will be displayed."
            .rtxt_instr.Text = st1 & st2 & st3
            ' rtxt_instr receives the instructions, while RichText_instruct is emptied, so no text
            ' from a previous mode is left in it.
            .RichText_instruct.ResetText()
        End With
        
    End Sub

    ''' <summary>
    ''' Shows the equation panel with all ten label and text-box pairs visible and enabled, and
    ''' hides truss_pa1, pan_heat and pan_instruct. It does not mirror heat_solvers_invisible
    ''' exactly: that sub also hides grpbox_chemical and GroupBox3, and this one does not show them
    ''' again.
    ''' </summary>
    Private Sub heat_solvers_visible()
        With MainForm.DefInstance
            .panel_equations.Visible = True
            .truss_pa1.Visible = False
            .pan_heat.Visible = False
            .pan_instruct.Visible = False
            '---:
            .Lab_equs1.Visible = True : .Lab_equs1.Enabled = True
            .Lab_equs2.Visible = True : .Lab_equs2.Enabled = True
            .Lab_equs3.Visible = True : .Lab_equs3.Enabled = True
            .Lab_equs4.Visible = True : .Lab_equs4.Enabled = True
            .Lab_equs5.Visible = True : .Lab_equs5.Enabled = True
            .Lab_equs6.Visible = True : .Lab_equs6.Enabled = True
            .Lab_equs7.Visible = True : .Lab_equs7.Enabled = True
            .Lab_equs8.Visible = True : .Lab_equs8.Enabled = True
            .Lab_equs9.Visible = True : .Lab_equs9.Enabled = True
            .Lab_equs10.Visible = True : .Lab_equs10.Enabled = True
            '---:
            .TextBox_equ1.Visible = True : .TextBox_equ1.Enabled = True
            .TextBox_equ2.Visible = True : .TextBox_equ2.Enabled = True
            .TextBox_equ3.Visible = True : .TextBox_equ3.Enabled = True
            .TextBox_equ4.Visible = True : .TextBox_equ4.Enabled = True
            .TextBox_equ5.Visible = True : .TextBox_equ5.Enabled = True
            .TextBox_equ6.Visible = True : .TextBox_equ6.Enabled = True
            .TextBox_equ7.Visible = True : .TextBox_equ7.Enabled = True
            .TextBox_equ8.Visible = True : .TextBox_equ8.Enabled = True
            .TextBox_equ9.Visible = True : .TextBox_equ9.Enabled = True
            .TextBox_equ10.Visible = True : .TextBox_equ10.Enabled = True
            .P_cal.Visible = True : .P_cal.Enabled = True
            .picbox_equations.Visible = True : .picbox_equations.Enabled = True
            .P_cal.Visible = True : .P_cal.Enabled = True
        End With
    End Sub
    ''' <summary>
    ''' Hides fourteen answer labels on frmsolutions: lab_ans_1 to lab_ans_7 and lab_ans_prs_7 to
    ''' lab_ans_prs_13. Only Visible is changed, so each label's text and Enabled state are left as
    ''' they were.
    ''' </summary>
    Private Sub frmsolutions_invisible()
        With frmsolutions.DefInstance
            .lab_ans_1.Visible = False
            .lab_ans_2.Visible = False
            .lab_ans_3.Visible = False
            .lab_ans_4.Visible = False
            '---:
            .lab_ans_5.Visible = False
            .lab_ans_6.Visible = False
            .lab_ans_7.Visible = False
            '---:
            .lab_ans_prs_7.Visible = False
            .lab_ans_prs_8.Visible = False
            .lab_ans_prs_9.Visible = False
            .lab_ans_prs_10.Visible = False
            .lab_ans_prs_11.Visible = False
            .lab_ans_prs_12.Visible = False
            .lab_ans_prs_13.Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Hides the equation panel and every label, text box and button that heat_solvers_visible
    ''' shows, and also hides grpbox_chemical and GroupBox3. The text box contents are not cleared;
    ''' heat_solvers_setup is the routine that zeroes them.
    ''' </summary>
    Private Sub heat_solvers_invisible()
        '--------------------------------------
        With MainForm.DefInstance
            .panel_equations.Visible = False
            .truss_pa1.Visible = False
            .pan_heat.Visible = False
            .grpbox_chemical.Visible = False
            .GroupBox3.Visible = False
            .grpbox_chemical.Visible = False
            '---:
            .Lab_equs1.Visible = False : .Lab_equs1.Enabled = False
            .Lab_equs2.Visible = False : .Lab_equs2.Enabled = False
            .Lab_equs3.Visible = False : .Lab_equs3.Enabled = False
            .Lab_equs4.Visible = False : .Lab_equs4.Enabled = False
            .Lab_equs5.Visible = False : .Lab_equs5.Enabled = False
            .Lab_equs6.Visible = False : .Lab_equs6.Enabled = False
            .Lab_equs7.Visible = False : .Lab_equs7.Enabled = False
            .Lab_equs8.Visible = False : .Lab_equs8.Enabled = False
            .Lab_equs9.Visible = False : .Lab_equs9.Enabled = False
            .Lab_equs10.Visible = False : .Lab_equs10.Enabled = False
            '---:
            .TextBox_equ1.Visible = False : .TextBox_equ1.Enabled = False
            .TextBox_equ2.Visible = False : .TextBox_equ2.Enabled = False
            .TextBox_equ3.Visible = False : .TextBox_equ3.Enabled = False
            .TextBox_equ4.Visible = False : .TextBox_equ4.Enabled = False
            .TextBox_equ5.Visible = False : .TextBox_equ5.Enabled = False
            .TextBox_equ6.Visible = False : .TextBox_equ6.Enabled = False
            .TextBox_equ7.Visible = False : .TextBox_equ7.Enabled = False
            .TextBox_equ8.Visible = False : .TextBox_equ8.Enabled = False
            .TextBox_equ9.Visible = False : .TextBox_equ9.Enabled = False
            .TextBox_equ10.Visible = False : .TextBox_equ10.Enabled = False
            '---:
            .P_cal.Visible = False : .P_cal.Enabled = False
            .picbox_equations.Visible = False : .picbox_equations.Enabled = False
            .P_cal.Visible = False : .P_cal.Enabled = False
        End With
        '--------------------------------------
    End Sub

    '---------------------------------------
    Public pi As Double = 3.14159265359
    ''' <summary>
    ''' The number in parentheses is the upper bound, not the count. am1_ holds 24 Doubles (indexes
    ''' 0 to 23), db1_ holds 7 and st1_ holds 10, all starting at 0.0.
    ''' </summary>
    Public am1_(23) As Double
    Public db1_(6) As Double
    Public st1_(9) As Double

    ''' <summary>
    ''' Each of these two-dimensional arrays has bounds (1, 1), so it holds 2 by 2 = 4 Doubles
    ''' indexed (0..1, 0..1).
    ''' </summary>
    Public feed(1, 1) As Double
    Public prod(1, 1) As Double
    Public heat(1, 1) As Double
    '----------
    Private strans1, strans2, strans3 As String
    ''' <summary>
    ''' In VB.NET the As clause applies to every name in the list, so all three of these are Double,
    ''' just as strans1 to strans3 are all String.
    ''' </summary>
    Private strsum1, strsum2, strsum3 As Double
    '---:

    Private filename As String
    ''' <summary>
    ''' Scratch Doubles q0 to q10, all starting at 0.0. They are Private, so only code in this
    ''' module can read or change them.
    ''' </summary>
    Private q0, q1, q2, q3, q4 As Double
    Private q5, q6, q7, q8, q9, q10 As Double

    Private sum2 As Double
    Private sum3 As Double
    Private sum4 As Double
    Private sum5 As Double
    Private sum6 As Double
    Private sum7 As Double
    Public gas_con As Boolean
    ''' <summary>
    ''' Short fields hold -32768 to 32767. Arithmetic that goes past that range raises an
    ''' OverflowException under VB's default integer overflow checking, and it is not wrapped
    ''' silently.
    ''' </summary>
    Public t_rows_mol, t_cols_mol, d_rows_mol, d_cols_mol As Short
    Public heat_total_columns, heat_total_rows As Short
    '------------------
    Public save_option As Boolean
    Public kcomp As Short
    Public k As Short
    Public dat_true As Short
    Public com As Double
    ''' <summary>
    ''' A Byte holds only 0 to 255. Assigning a value outside that range fails the same way as the
    ''' Short counters.
    ''' </summary>
    Public general_print As Byte
    ''' <summary>
    ''' Each name in these two lists is a Short because of the trailing As clause, and each starts
    ''' at 0 until some routine assigns it.
    ''' </summary>
    Public t_rows, coltotal, comp_count, fz, procount, h_count, colk As Short
    Public hhtotal, HTOTALS, zf, htotal, ghcols, pptotal, prow As Short
    Public sub_1_total As Double
    Public sub_2_total As Double
    Public wid_col As Short
    ''' <summary>
    ''' Private Doubles for mole, mass and concentration figures. They keep their values between
    ''' calls, so a routine that sums into them must reset them first or the previous run's total
    ''' carries over.
    ''' </summary>
    Private mol1, rowcolch, mol2, tmolw, tmol, tmass As Double
    Private molfac_total, mass_total, p_comp, molw_total As Double
    Private conc, mol_comp, total_mass, m_weight As Double
    Private comp_total As Double
    Private c_mass As Double
    Private mol_total As Double
    Private molp_total As Double
    ''' <summary>
    ''' Kept as strings, not numbers. With Option Strict Off, using them in numeric expressions
    ''' relies on implicit conversion at run time.
    ''' </summary>
    Public strindex As String = "5"
    Public strunit_set As String = ".0000"
    '-----------------------------
    '-----------------------------
    Public installdate As String = VB.DateAndTime.Now

End Module
