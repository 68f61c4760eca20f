' Gives the form a lazily created default instance, attaches shared click and select handlers to
' every menu item, and turns tree picks into setup calls. A menu click on a tree-building item
' stores its text in mnuselect_previous and then runs that item's setup routine. Later tree events
' read the stored text to decide what a node pick means. Chemical node picks do one of four
' things: fill data from a named file, start a numbered constants setup, open a dialog, or show
' one frame through show_chem_frame. The constructor runs InitializeComponent before wiring menu
' events, because the wiring walks the form's Menu, which the designer code builds.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Dim bol_register As Boolean = False


    'Variables used in panning
    Dim m_PanStartPoint As New Point
    Dim m_X1 As Integer = 0
    Dim m_Y1 As Integer = 0
    Dim m_X2 As Integer = 0
    Dim m_Y2 As Integer = 0
    Dim m_point As Boolean = False
    Dim oDeltaX As Integer = 0
    Dim oDeltaY As Integer = 0

    Public WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton3 As System.Windows.Forms.RadioButton
    Public WithEvents groupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below bind AfterSelect and NodeMouseClick to
    ''' this tree.
    ''' </summary>
    Public WithEvents treeView1 As System.Windows.Forms.TreeView

    Public WithEvents radioButton9 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton19 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton18 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton20 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton21 As System.Windows.Forms.RadioButton
    Public WithEvents checkBox1 As System.Windows.Forms.CheckBox
    Public WithEvents panel_units As System.Windows.Forms.Panel
    Public WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton6 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton7 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton4 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton5 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton8 As System.Windows.Forms.RadioButton
    Public WithEvents label2 As System.Windows.Forms.Label
    Public WithEvents label1 As System.Windows.Forms.Label
    Public WithEvents radioButton13 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton12 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton11 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton10 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton17 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton16 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton15 As System.Windows.Forms.RadioButton
    Public WithEvents radioButton14 As System.Windows.Forms.RadioButton
    Public WithEvents menuItem3 As System.Windows.Forms.MenuItem
    Public WithEvents menuItem2 As System.Windows.Forms.MenuItem
    Public WithEvents menuItem1 As System.Windows.Forms.MenuItem
    Public WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents label3 As System.Windows.Forms.Label
    Public WithEvents txtunitinput As System.Windows.Forms.TextBox

    Public Shared Property DefInstance() As MainForm
        Get
            ' A disposed default (for example, after the form was closed) is replaced, so callers
            ' always get a usable form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag tells New that this instance is the default, so it registers itself
                ' before InitializeComponent runs.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MainForm)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Only the first instance can become the default; any later New leaves the stored default
        ' untouched.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' If the entry-point lookup throws, the error is dropped and the default stays
                ' unset; the first DefInstance read then creates one.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        InitializeMenuEvents(Menu, AddressOf MenuItem_Click, AddressOf MenuItem_Select)
    End Sub


#Region "Menu Creation"

    Public Sub CreateMyMenu()
    End Sub

    ''' <summary>
    ''' Joins the click and select handlers to every item of the menu, at every depth.
    ''' </summary>
    Private Sub InitializeMenuEvents(ByVal menu As Menu, ByVal click As EventHandler, ByVal select_ As EventHandler)
        ' MenuItem derives from Menu, so the recursion below reaches submenus at any depth; a leaf
        ' has no items, which ends the walk.
        For Each item As MenuItem In menu.MenuItems
            AddHandler item.Click, click
            AddHandler item.Select, select_
            InitializeMenuEvents(item, click, select_)
        Next
    End Sub

    Private Sub MenuItem_Select(ByVal sender As Object, ByVal e As EventArgs)
        ' Select fires on highlight, before any click, so mnuselect holds the last item hovered,
        ' not necessarily the one clicked.
        mnuselect = CType(sender, MenuItem).Text
    End Sub

    ''' <summary>
    ''' Items that rebuild the tree become the mode that the tree pick and Calculate read.
    ''' </summary>
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim item_text As String = CType(sender, MenuItem).Text
        ' Cases match the item Text exactly, including the & mnemonic marker, so a designer text
        ' change must be mirrored here.
        Select Case item_text
            Case "&Unitset"
                setup_unitset()
            Case "&Exit"
                Me.Close()
            Case "&CALCULATOR"
                Calculator.DefInstance.ShowDialog()
            Case "Matrics"
                matform.DefInstance.ShowDialog()
            Case "Chemical Data", "Chemical Designer", "Equations", "Situation solvers", "&Units", "Informational Charts"
                ' This is stored before the setup call so the tree that setup builds is read in
                ' the matching mode by treeView1_AfterSelect.
                mnuselect_previous = item_text
                Select Case item_text
                    Case "Chemical Data" : chemical_setup(item_text)
                    Case "Chemical Designer" : Drawing_setup()
                    Case "Equations" : equation_solvers_setup()
                    Case "Situation solvers" : heat_solvers_setup()
                    Case "&Units" : setup_units()
                    Case "Informational Charts" : info_chart_setup()
                End Select
        End Select
    End Sub

    Private Sub treeView1_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles treeView1.AfterSelect
        If mnuselect_previous Is Nothing OrElse e.Node Is Nothing Then Exit Sub
        ' Upper-casing means the stored "&Units" is matched as "&UNITS"; the marker stays in the
        ' string.
        Select Case mnuselect_previous.ToUpper()
            Case "&UNITS"
                setup_units_options(e.Node.Text)
            Case "SITUATION SOLVERS"
                setup_heat_options(e.Node.Text, treeView1)
            Case "EQUATIONS"
                ' Root nodes are skipped. For the second child of the first root, the call is
                ' setup_equations(text, 0, 1, treeView1).
                If Not IsNothing(e.Node.Parent) Then setup_equations(e.Node.Text, e.Node.Parent.Index, e.Node.Index, treeView1)
            Case "CHEMICAL DATA", "CHEMICAL DESIGNER"
                chemical_node_select(e.Node.Text)
            Case "INFORMATIONAL CHARTS"
                If IsNothing(e.Node.Parent) Then Exit Sub
                If e.Node.Parent.Text = "Options" Then
                    ' An option node maps by position: Index 0 gives load_image(2, ""), and Index
                    ' 1 gives load_image(3, "").
                    load_image(e.Node.Index + 2, "")
                Else
                    ' A chart node named Steam gives load_image(1, "\Steam.gif").
                    load_image(1, "\" & e.Node.Text & ".gif")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' A click on the chart option node already selected changes no selection and raises no
    ''' AfterSelect, so the option acts here; NodeMouseClick comes before the selection changes.
    ''' </summary>
    Private Sub treeView1_NodeMouseClick(ByVal sender As Object, ByVal e As TreeNodeMouseClickEventArgs) Handles treeView1.NodeMouseClick
        ' Only a left click counts, and only on the node already selected; other clicks leave the
        ' work to AfterSelect.
        If e.Button = MouseButtons.Left AndAlso e.Node Is treeView1.SelectedNode AndAlso Not IsNothing(e.Node.Parent) AndAlso e.Node.Parent.Text = "Options" Then load_image(e.Node.Index + 2, "")
    End Sub

    Private Sub chemical_node_select(ByVal node_text As String)
        ' Node texts are compared upper-cased, so the case used in the tree's text does not
        ' matter.
        Select Case node_text.ToUpper()
            Case "CHEMICAL INORGANIC PROPERTIES" : pro_fill_dat("\chemdata.dat")
            Case "CHEMICAL ORGANIC PROPERTIES" : pro_fill_dat("\organicdata.txt")
            Case "PHYSICAL CHEMICAL DATA" : pro_fill_dat("\hbaldta.dat")
            Case "LIQUIDS" : pro_fill_dat("\liquids.txt")
            Case "GASES" : pro_fill_dat("\gases.txt")
            Case "SOLIDS" : pro_fill_dat("\solids.txt")
            Case "COMPOUND" : pro_fill_dat("\therm1.dat")
            Case "ELEMENT" : pro_fill_dat("\therm.dat")
            Case "CRITICAL CONSTANTS PROPERTIES" : critical_constants_setup(1)
            Case "LIQUID DIFFUSIVITIES CALCULATIONS" : critical_constants_setup(2)
            Case "GAS DIFFUSIVITIES CALCULATIONS" : critical_constants_setup(3)
            Case "PRED. LIQUID HEAT CAP. CALCULATIONS" : critical_constants_setup(4)
            Case "VISCOSITY CALCULATIONS" : critical_constants_setup(5)
            Case "THERM LIQUIDS" : critical_constants_setup(6)
            Case "THERM GASES" : critical_constants_setup(7)
            Case "SURFACE TENSION CALCULATIONS" : surface_ten_visible()
            Case "PERIODIC TABLE" : periodic.DefInstance.ShowDialog()
            Case "CHEMICAL STOIC." : show_chem_frame(Frame9)
            Case "DILUTIONS" : show_chem_frame(Frame3)
            Case "DISTILLATION - SMOKER" : show_chem_frame(Frame8)
            Case "HEAT CALCULATIONS" : show_chem_frame(Frame1)
            Case "MOLE CALCULATIONS" : show_chem_frame(Frame2)
            ' This sets the same mode a menu click would, so later tree picks are routed to
            ' setup_heat_options.
            Case "SITUATION SOLVERS"
                mnuselect_previous = "Situation solvers"
                heat_solvers_setup()
        End Select
    End Sub

    ''' <summary>
    ''' Shows one chemical calculation frame alone in pan_heat.
    ''' </summary>
    Public Sub show_chem_frame(ByVal frame As GroupBox)
        ' Every other content panel is hidden first, so only pan_heat and the chosen frame remain
        ' visible.
        For Each c As Control In New Control() {grpbox_chemical, GroupBox2, GroupBox3, panel_units, panel_equations, truss_pa1, impan}
            c.Visible = False
        Next
        For Each f As GroupBox In New GroupBox() {Frame1, Frame2, Frame3, Frame8, Frame9}
            ' A frame outside these five leaves all five hidden while pan_heat is still shown.
            f.Visible = f Is frame
        Next
        pan_heat.Visible = True
        ' BringToFront puts pan_heat above sibling controls that share its area.
        pan_heat.BringToFront()
        ' Showing the heat frame also runs its Command1 handler, as if its button had been
        ' pressed.
        If frame Is Frame1 Then Command1_Click(Command1, EventArgs.Empty)
        ' In a single-line If, every colon-separated statement depends on the condition. A grid
        ' with 2 rows becomes 15 rows by 3 columns and is set up; one with 15 or more rows is left
        ' alone.
        If frame Is Frame3 AndAlso AxMSFlexGriddil.Rows < 15 Then AxMSFlexGriddil.Rows = 15 : AxMSFlexGriddil.Cols = 3 : setup_grid()
    End Sub

#End Region

End Class
