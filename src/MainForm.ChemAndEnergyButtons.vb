' Event handlers for the main form, covering four areas. Seven text boxes accept only number-like
' keys. The tree selection or a button's caption picks the solver, the data-file lookup or the
' dialog to open. A drag in a picture box scrolls its panel. A heat-balance entry sequence runs in
' a fixed order: en_okay sets the stream and heat-change counts, next_comp takes each feed
' component, prod_comp takes each product component, h_change takes each heat change, and
' hsolution is called once entry is finished. Those steps share the form-level counters
' comp_count, h_count, ghcols, prow, t_rows, fz and colk, and they enable or disable one another's
' buttons to enforce the order.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Color
Imports System.Drawing.Bitmap
Imports System.IO
Imports System.IO.File
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rejects '/' (47) and the ranges 32-44, 58-62 and 64-126 after calling ascii_check. Codes
    ''' outside those ranges are let through, such as digits 48-57, '-' (45), '.' (46) and control
    ''' keys like backspace (8). For example, '5' is 53, so KeyAscii stays 53 and the key is typed;
    ''' 'a' is 97, so KeyAscii becomes 0 and Handled stops the character. tbox_3 to tbox_8 below
    ''' repeat this filter exactly, so a change to the allowed keys has to be made in all seven
    ''' handlers.
    ''' </summary>
    Private Sub tbox_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        ' Setting Handled is what actually suppresses the character; zeroing KeyAscii alone has no
        ' effect on the text box.
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TBox_4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Tbox_5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_7.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub tbox_8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        Select Case KeyAscii

            Case 47
                Call ascii_check()
                KeyAscii = 0
            Case 32 To 44, 58 To 62, 64 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Solves for the selected tree node, with the action chosen by the menu recorded in
    ''' mnuselect_previous. A node with no parent is a top-level heading rather than an equation or
    ''' situation, so it gets the instruction panel instead.
    ''' </summary>
    Private Sub P_cal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P_cal.Click
        Dim deg_tnode As System.Windows.Forms.TreeNode
        Dim sel_nodes As String

        With Me.treeView1
            deg_tnode = .SelectedNode.Parent
        End With

        sel_nodes = Me.mnuselect_previous.ToUpper()

        Select Case sel_nodes
            ' The units menu has no action for this button.
            Case "&UNITS"
            Case "SITUATION SOLVERS"

                If Not IsNothing(deg_tnode) Then

                    Call setup_heat_options(Me.treeView1.SelectedNode.Text, sender)

                Else

                    Me.txt_instruct.Text = "No Equation\Selection has been made. Please Select an option to solve for from the left hand menu selection. For further information of the selection chosen, select the help option on the main menu."
                    Me.pan_instruct.Visible = True

                End If

            Case "EQUATIONS"

                If Not IsNothing(deg_tnode) Then

                    ' setup_equations receives the node text plus the parent's index and the
                    ' node's index within it, so it can locate the equation by position as well as
                    ' by name.
                    Call setup_equations(Me.treeView1.SelectedNode.Text, Me.treeView1.SelectedNode.Parent.Index, Me.treeView1.SelectedNode.Index, sender)

                Else

                    Me.txt_instruct.Text = "No Equation\Selection has been made. Please Select an option to solve for from the left hand menu selection. For further information of the selection chosen, select the help option on the main menu."
                    Me.pan_instruct.Visible = True

                End If

        End Select

    End Sub

    ''' <summary>
    ''' Maps the selected tree node to a data file and looks up the combo box's current text in it.
    ''' The file names start with a backslash, so search_chemdat can append them to a folder path.
    ''' Nodes not listed here leave the selection change without effect.
    ''' </summary>
    Private Sub Combox_dataload_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combox_dataload.SelectedIndexChanged
        Select Case Me.treeView1.SelectedNode.Text.ToUpper()
            Case "CHEMICAL INORGANIC PROPERTIES"

                Call search_chemdat("\chemdata.dat", Me.Combox_dataload.Text)

            Case "CHEMICAL ORGANIC PROPERTIES"

                Call search_chemdat("\organicdata.txt", Me.Combox_dataload.Text)

            Case "SOLIDS"
                Call search_chemdat("\solids.txt", Me.Combox_dataload.Text)

            Case "LIQUIDS"
                Call search_chemdat("\liquids.txt", Me.Combox_dataload.Text)

            Case "GASES"
                Call search_chemdat("\gases.txt", Me.Combox_dataload.Text)

            Case "PHYSICAL CHEMICAL DATA"
                Call search_chemdat("\hbaldta.dat", Me.Combox_dataload.Text)

            Case "COMPOUND"
                Call search_chemdat("\therm1.dat", Me.Combox_dataload.Text)

            Case "ELEMENT"
                Call search_chemdat("\therm.dat", Me.Combox_dataload.Text)

        End Select
    End Sub

    ''' <summary>
    ''' btn_chem_1 through btn_chem_6 are reused across screens: each one's caption, set elsewhere,
    ''' decides which dialog opens. A caption not listed does nothing.
    ''' </summary>
    Private Sub btn_chem_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_1.Click
        Select Case btn_chem_1.Text

            Case "Non-ring"
                non_ring.DefInstance.ShowDialog()

            Case "Atomic/molecular"
                diff_liq_1.DefInstance.ShowDialog()

            Case "Contribution comp. A"
                ' gas_con is the only thing that separates this path from the "Contribution
                ' comp.B" path on btn_chem_2, which opens the same gasdiff dialog with gas_con set
                ' to False.
                gas_con = True
                gasdiff.DefInstance.ShowDialog()


            Case "Alkane/Olefin/Alkyne"
                Alkane.DefInstance.ShowDialog()

            Case "Viscosity Data"
                viscal.DefInstance.ShowDialog()

        End Select

    End Sub

    Private Sub btn_chem_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_2.Click
        Select Case btn_chem_2.Text
            Case "Ring"
                ring.DefInstance.ShowDialog()

            Case "Oxygen/Ring"
                diff_liq_2.DefInstance.ShowDialog()

            Case "Contribution comp.B"
                gas_con = False
                gasdiff.DefInstance.ShowDialog()


            Case "In a Ring"
                in_a_ring.DefInstance.ShowDialog()

            Case "Binary Mixtures"
                ' Unlike the other choices, this opens bvisc without a modal dialog, so the main
                ' form stays usable while it is open.
                bvisc.DefInstance.Show()


        End Select
    End Sub

    Private Sub btn_chem_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_3.Click
        Select Case btn_chem_3.Text
            Case "Halogen"
                Halo.DefInstance.ShowDialog()
            Case "Oxygen"
                oxy_gen.DefInstance.ShowDialog()


        End Select
    End Sub

    Private Sub btn_chem_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_4.Click
        Select Case btn_chem_4.Text
            Case "Oxygen"
                oxy.DefInstance.ShowDialog()

            Case "Halogen"
                hal_gen.DefInstance.ShowDialog()


        End Select
    End Sub

    Private Sub btn_chem_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_5.Click
        Select Case btn_chem_5.Text

            ' These two captions differ only in case. They select different dialogs only while
            ' string comparison is binary, which is the Option Compare default.
            Case "Nitrogen"
                nitro.DefInstance.ShowDialog()

            Case "nitrogen"
                nit_gen.DefInstance.ShowDialog()


        End Select
    End Sub

    Private Sub btn_chem_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_6.Click
        Select Case btn_chem_6.Text

            Case "Sulphur"
                sul.DefInstance.ShowDialog()

            Case "Sulphur/Hydrogen"
                sul_hyd.DefInstance.ShowDialog()


        End Select
    End Sub

    Private Sub btn_chem_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_7.Click

        mis.DefInstance.ShowDialog()

    End Sub

    ''' <summary>
    ''' Turns the selected node into the key that chem_prop_calculations switches on. Both organic
    ''' properties and gas diffusivities map to "GAS_LIQUID".
    ''' </summary>
    Private Sub btn_chem_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_chem_8.Click
        Select Case Me.treeView1.SelectedNode.Text.ToUpper()
            Case "CRITICAL CONSTANTS PROPERTIES"
                Call chem_prop_calculations("CRITICAL")
            Case "LIQUID DIFFUSIVITIES CALCULATIONS"
                Call chem_prop_calculations("DIFF_LIQUID")
            Case "CHEMICAL ORGANIC PROPERTIES"
                Call chem_prop_calculations("GAS_LIQUID")
            Case "GAS DIFFUSIVITIES CALCULATIONS"
                Call chem_prop_calculations("GAS_LIQUID")
            Case "PRED. LIQUID HEAT CAP. CALCULATIONS"
                Call chem_prop_calculations("PRED_HEAT")
            Case "VISCOSITY CALCULATIONS"
                Call chem_prop_calculations("CAL_VIS")
            Case "THERM LIQUIDS"
                Call chem_prop_calculations("THERM_LIQUIDS")
            Case "THERM GASES"
                Call chem_prop_calculations("THERM_GASES")

        End Select
    End Sub

    Private Sub menuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuItem2.Click
        Calculator.DefInstance.ShowDialog()


    End Sub


    Private Sub btn_apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_apply.Click

        ' This looks up the physical chemical data file whatever node is selected, the same file
        ' the combo box uses for "PHYSICAL CHEMICAL DATA".
        Call search_chemdat("\hbaldta.dat", Me.Combox_dataload.Text)

    End Sub

    Private Sub btn_apply1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_apply1.Click
        Call chem_prop_calculations("SUR_TEN")
    End Sub

    ''' <summary>
    ''' Moves the SI unit text between Label5 and Label6 according to the check state. The variable
    ''' yes is always True, so Case yes acts as Case True.
    ''' </summary>
    Private Sub checkBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBox1.CheckedChanged
        Dim yes As Boolean = True

        Select Case Me.checkBox1.Checked
            Case False
                Me.Label5.Text = ""
                Me.Label6.Text = Me.lab_siunit.Text
            Case yes
                Me.Label5.Text = Me.lab_siunit.Text
                Me.Label6.Text = ""
        End Select
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.impan.AutoScroll = True

        ' AutoSize makes pb1 take the size of its image, so the dimensions read next are the
        ' image's. picbox_x and picbox_yh are the half-width and half-height, while picbox_xh and
        ' picbox_y hold the full width and height.
        Me.pb1.SizeMode = PictureBoxSizeMode.AutoSize
        Me.picbox_x = (Me.pb1.Width) / 2
        Me.picbox_y = Me.pb1.Height
        Me.picbox_yh = (Me.pb1.Height) / 2
        Me.picbox_xh = Me.pb1.Width

    End Sub

    Private Sub pb1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb1.MouseDown
        ' The pan start point is recorded for any mouse button. Only a left click goes on to
        ' record a marked point.
        Me.m_PanStartPoint = New Point(e.X, e.Y)

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub

        m_Drawing = True
        ' m_point alternates the left clicks: the first stores (m_X1, m_Y1), the second stores
        ' (m_X2, m_Y2), and the third overwrites the first pair again.
        If m_point = False Then
            m_X1 = e.X
            m_Y1 = e.Y
            m_point = True
        Else
            m_X2 = e.X
            m_Y2 = e.Y
            m_point = False
        End If

    End Sub

    Private Sub pb1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb1.MouseMove

        Dim DeltaX As Integer
        Dim DeltaY As Integer

        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub


        ' The offset is the start point minus the current point, so dragging the image left 20
        ' pixels gives DeltaX = 20 and scrolls the content right.
        DeltaX = Me.m_PanStartPoint.X - e.X
        DeltaY = Me.m_PanStartPoint.Y - e.Y

        ' Reading AutoScrollPosition returns negative offsets, while setting it takes positive
        ' ones, so subtracting the read value adds the current scroll. For example, if the panel
        ' is scrolled 100 pixels (read as -100) and DeltaX is 20, the new position is 20 - (-100)
        ' = 120.
        Me.impan.AutoScrollPosition = New System.Drawing.Point((DeltaX - Me.impan.AutoScrollPosition.X), (DeltaY - Me.impan.AutoScrollPosition.Y))

        ' These are computed after the scroll, so they use the position the panel actually
        ' accepted, which may have been clamped at its scroll limits.
        oDeltaX = DeltaX - Me.impan.AutoScrollPosition.X
        oDeltaY = DeltaY - Me.impan.AutoScrollPosition.Y

    End Sub


    Private Sub pb1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pb1.Paint

        Dim gr As Graphics
        Dim pn As Pen
        pn = New Pen(Red, 3)
        gr = e.Graphics

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        MsgBox("Here Print")
    End Sub

    Private Sub texit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Same flow as the EQUATIONS branch of P_cal_Click; this button does nothing for any other
    ''' menu.
    ''' </summary>
    Private Sub tcal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcal.Click
        Dim deg_tnode As System.Windows.Forms.TreeNode
        Dim sel_nodes As String

        With Me.treeView1
            deg_tnode = .SelectedNode.Parent
        End With

        sel_nodes = Me.mnuselect_previous.ToUpper()

        Select Case sel_nodes
            Case "EQUATIONS"
                If Not IsNothing(deg_tnode) Then
                    Call setup_equations(Me.treeView1.SelectedNode.Text, Me.treeView1.SelectedNode.Parent.Index, Me.treeView1.SelectedNode.Index, sender)

                Else
                    Me.txt_instruct.Text = "No Equation\Selection has been made. Please Select an option to solve for from the left hand menu selection. For further information of the selection chosen, select the help option on the main menu."
                    Me.pan_instruct.Visible = True
                End If
        End Select
    End Sub

    Private Sub en_okay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles en_okay.Click
        ' Val turns text that is empty or not numeric into 0, so such entries fail this check. The
        ' number of heat changes in pchange is not checked, and 0 is allowed; prod_comp_Click then
        ' goes straight to hsolution.
        If Val(Me.pstreams.Text) > 0 And Val(Me.fstreams.Text) > 0 Then
            Me.next_comp.Enabled = True

            ' h_count counts down in h_change_Click, so heat changes are numbered from the total
            ' down to 1.
            h_count = Val(Me.pchange.Text)

            ' ReDim discards any earlier contents. With upper bounds (1, n), each array has
            ' indices 0 to 1 in the first dimension and 0 to n in the second.
            ReDim feed(1, Val(Me.fstreams.Text))
            ReDim prod(1, Val(Me.pstreams.Text))
            ReDim heat(1, Val(Me.pchange.Text))

            Me.n_num_lab.Enabled = True
            Me.Label4.Enabled = True    'feed stream
            Me._Label10_1.Enabled = True
            Me.nstream.Enabled = True   'number value of Feed Stream
            Me.Label11.Enabled = True
            Me.Label5.Enabled = True
            Me.Label6.Enabled = True
            Me._Label7_0.Enabled = True
            Me._Label8_0.Enabled = True
            Me.Label15.Enabled = True
            Me.ncomp.Enabled = True
            Me.Text4.Enabled = True
            Me.com_name.Enabled = True
            Me._Text5_1.Enabled = True
            Me._Text5_2.Enabled = True
            Me.Temp_change.Enabled = True
            Me.Label38.Enabled = True
            Me.Label39.Enabled = True

            ' Disabling this button fixes the stream counts for the rest of the entry sequence,
            ' because the arrays above are sized from them.
            Me.en_okay.Enabled = False

        Else
            MsgBox("Error !, The values of feed & product streams must be greater than 0,(> 0), Please adjust the stream values before continuing.", 64, "ChemMaths - Heat Cal.")


        End If
    End Sub


    ''' <summary>
    ''' Records one feed component and, when a stream's components are used up, moves on to the next
    ''' feed stream or hands over to product entry.
    ''' </summary>
    Private Sub next_comp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles next_comp.Click
        On Error GoTo error_pro

        ' A component count of 0 stops here, before any counter changes, so the click can simply
        ' be retried.
        If Val(Me.ncomp.Text) = 0 Then
            Call MsgBox("Number of components for a stream must be greater then 0. Enter a value, greater then 0, for the number of components for theis stream, both proceeding. ")
            Exit Sub
        Else
            ' comp_count is loaded from the ncomp box on a stream's first component and
            ' decremented on each click.
            If comp_count <= 0 Then comp_count = Val(Me.ncomp.Text)
            ' With ncomp = 3, the first click loads 3 and leaves 2, the second leaves 1, and the
            ' third leaves 0, which ends the stream. n_num_lab shows how many components remain.
            comp_count = comp_count - 1
            Me.n_num_lab.Text = comp_count
            ' These counters are advanced before grid_display is called, so the grid sees the
            ' updated counts for this component.
            ghcols = ghcols + 1 'to count the number of columns used in this heat module
            prow = prow + 1
            t_rows = t_rows + 1
            grid_display()

            ' With fstreams = 2, finishing stream 1 moves nstream to 2. Finishing stream 2 takes
            ' the ElseIf branch, which resets nstream to 1 for the first product stream.
            If comp_count = 0 And Val(Me.fstreams.Text) <> Val(Me.nstream.Text) Then
                Me.nstream.Text = Val(Me.nstream.Text) + 1
                Call MsgBox("Enter new data for stream No. = " & Val(Me.nstream.Text))
                coltotal = coltotal + 1
                Me._Text5_5.Text = 0
            ElseIf comp_count = 0 And Val(Me.fstreams.Text) = Val(Me.nstream.Text) Then
                Me.next_comp.Enabled = False
                Me.nstream.Text = 1
                Call MsgBox("Enter product data for stream " & Val(Me.nstream.Text))
                Me.Label4.Text = "PRODUCT STREAM"
                ' prod_comp becomes usable only here, after the last feed component, and next_comp
                ' is disabled at the same moment, so the two stages cannot overlap.
                Me.prod_comp.Enabled = True

            End If

        End If
        ' The name is cleared and both value boxes are reset to 1, ready for the next component.
        Me.com_name.Text = ""
        Me._Text5_1.Text = 1
        Me._Text5_2.Text = 1


error_pro:
        Call error_pro()
    End Sub


    ''' <summary>
    ''' Records one product component. Once all product streams are done, it starts heat-change
    ''' entry or, if there are no heat changes, computes the solution.
    ''' </summary>
    Private Sub prod_comp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prod_comp.Click

        On Error GoTo error_pro

        ' As in next_comp_Click, comp_count is loaded from the ncomp box on a stream's first
        ' component and decremented on each click.
        If comp_count <= 0 Then comp_count = Val(Me.ncomp.Text)
        comp_count = comp_count - 1
        Me.n_num_lab.Text = comp_count
        t_rows = t_rows + 1
        ghcols = ghcols + 1
        fz = fz + 1
        prow = prow + 1
        gridprod()

        ' This runs before the stream number advances, so it disables product entry only when the
        ' final stream's last component is in.
        If comp_count = 0 And Val(Me.pstreams.Text) = Val(Me.nstream.Text) Then
            Me.prod_comp.Enabled = False
        End If
        ' Only a product stream that is not the last advances the stream number.
        If comp_count = 0 And Val(Me.pstreams.Text) <> Val(Me.nstream.Text) Then
            Me.nstream.Text = Val(Me.nstream.Text) + 1
            Call MsgBox("Enter new data for stream No. = " & Val(Me.nstream.Text))
            Me._Text5_6.Text = 0
        End If

        Me.com_name.Text = ""
        Me._Text5_1.Text = 1
        Me._Text5_2.Text = 1

        ' Both stage buttons are disabled only after the last feed and the last product component
        ' have been entered, so this block runs once at the end of product entry.
        If Val(Me.pchange.Text) > 0 And Me.next_comp.Enabled = False And Me.prod_comp.Enabled = False Then
            Call MsgBox("Enter heat change for Heat Change No. = " & h_count)
            ' The same value boxes are relabelled and the stream-related controls disabled, so the
            ' two value boxes now take one heat change at a time.
            Me._Label7_0.Text = "Heat Evolved + or -"
            Me._Label8_0.Text = "Flowrate (kmol/hr)"
            Me.Label6.Enabled = False
            Me.com_name.Enabled = False
            Me.Label4.Enabled = False
            Me.ncomp.Enabled = False
            Me.Label11.Enabled = False
            Me.nstream.Enabled = False
            Me.Label38.Enabled = False
            Me.Label39.Enabled = False
            Me.h_change.Enabled = True

        ElseIf Val(Me.pchange.Text) = 0 And Me.next_comp.Enabled = False And Me.prod_comp.Enabled = False Then
            Call hsolution()
        End If


error_pro:
        Call error_pro()


    End Sub

    ''' <summary>
    ''' Adds the product of the two value boxes to the running total in _Text5_7. For example, a
    ''' total of 0 with entries 2 and 50 becomes 100.
    ''' </summary>
    Private Sub h_change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h_change.Click
        On Error GoTo error_pro

        Me._Text5_7.Text = Val(Me._Text5_7.Text) + (Val(Me._Text5_2.Text) * Val(Me._Text5_1.Text))
        colk = colk + 1
        ' With pchange = 2, the first click leaves h_count = 1 and asks for heat change No. 1. The
        ' second leaves 0, disables the button and calls hsolution.
        h_count = h_count - 1
        If h_count <= 0 Then
            Me.h_change.Enabled = False
        Else
            Call MsgBox("Enter heat change for Heat Change No. = " & h_count)
        End If
        ' The button is disabled only when the count reaches 0, so hsolution runs once, after the
        ' last heat change has been added.
        If Me.h_change.Enabled = False Then
            Call hsolution()
        End If

error_pro:
        Call error_pro()
    End Sub

End Class
