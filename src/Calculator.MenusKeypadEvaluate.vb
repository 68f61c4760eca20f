' Connects the calculator form's menus, keypad buttons and constant buttons to one set of actions
' that build an expression as text and then evaluate it. Menu Popup and Click handlers forward to
' the button handlers. Those handlers either pass a token (a digit, an operator, a function
' prefix, or a constant written as mantissa * 10 ^ exponent) to AddExp, or change the readout's
' current number in place. Pressing equals goes through Operator_Click(4) to pro_solve, which
' hands the readout text to EvaluateExp, rewrites the result's E notation into the same
' power-of-ten form, and appends it to the Expressions history. The in-place functions use On
' Error GoTo labels that fall through into cal_error after success as well as after an error. The
' handlers share the readout, the nlabel caption, the memory labels and the history fields nExp
' and nTemp.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Calculator
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' These controls are declared WithEvents so the Handles clauses below can bind their Click
	''' events; the menu handlers also call several of their Click handlers directly, passing the
	''' control itself as sender.
	''' </summary>
	Public WithEvents ttan As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents rybergcon As System.Windows.Forms.Button
	Public WithEvents volmcon As System.Windows.Forms.Button
	Public WithEvents pmeacon As System.Windows.Forms.Button
	Public WithEvents mprocon As System.Windows.Forms.Button
	Public WithEvents mve As System.Windows.Forms.Button
	Public WithEvents kn As System.Windows.Forms.Button
	Public WithEvents rgas As System.Windows.Forms.Button
	Public WithEvents planke As System.Windows.Forms.Button
	Public WithEvents epson As System.Windows.Forms.Button
	Public WithEvents lght As System.Windows.Forms.Button
	Public WithEvents hy As System.Windows.Forms.Button
	Public WithEvents mo As System.Windows.Forms.Button
	Public WithEvents ccsin As System.Windows.Forms.Button
	Public WithEvents Cancel As System.Windows.Forms.Button
	''' <summary>
	''' Holds the fourth memory value as text; mr4_Click reads its Text and passes it to AddExp
	''' unchanged.
	''' </summary>
	Public WithEvents m4lab As System.Windows.Forms.Label
    ''' <summary>
    ''' Each menu item runs the same action on its Popup event as on its Click event, by forwarding
    ''' the same arguments; the items below repeat this pattern.
    ''' </summary>
    Public Sub mnuhyp_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhyp.Popup
        mnuhyp_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuhyp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhyp.Click
        hy_Click(hy, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' No Handles clause binds this method in this code; it reuses sinin_Click, so the menu and the
    ''' button insert the same inverse-sine prefix.
    ''' </summary>
    Private Sub mnuinvsinx_Click()
        sinin_Click()
    End Sub

    Public Sub mnulog_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnulog.Popup
        mnulog_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnulog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnulog.Click

    End Sub
    Public Sub mnumem1_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem1.Popup
        mnumem1_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' The first three memory menu items call their mc handlers with no arguments, while the fourth
    ''' passes Me and a new EventArgs.
    ''' </summary>
    Public Sub mnumem1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem1.Click
        mc1_Click()
    End Sub

    Public Sub mnumem2_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem2.Popup
        mnumem2_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnumem2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem2.Click
        mc2_Click()
    End Sub

    Public Sub mnumem3_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem3.Popup
        mnumem3_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnumem3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem3.Click
        mc3_Click()
    End Sub

    Public Sub mnumem4_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem4.Popup
        mnumem4_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnumem4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumem4.Click
        mc4_Click(Me, New System.EventArgs())
    End Sub
    Public Sub mnuminus_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuminus.Popup
        mnuminus_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Subtraction is operator code 3, the same code the _Operator_3 keypad button sends.
    ''' </summary>
    Public Sub mnuminus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuminus.Click
        Operator_Click(3)
    End Sub
    Public Sub mnumol_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumol.Popup
        mnumol_Click(eventSender, eventArgs)
    End Sub
    ''' <summary>
    ''' Like several other menu items, this one calls a button's handler directly and passes that
    ''' button as sender, so the action matches a click on the button.
    ''' </summary>
    Public Sub mnumol_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumol.Click
        volmcon_Click(volmcon, New System.EventArgs())
    End Sub
    Public Sub mnumuron_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumuron.Popup
        mnumuron_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' Each constant handler first sets nlabel to the constant's name and unit. It then inserts the
    ''' value as expression text (mantissa * 10 ^ exponent), so the number is computed together with
    ''' the rest of the expression when equals runs pro_solve.
    ''' </summary>
    Public Sub mnumuron_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnumuron.Click
        nlabel.Text = "Muon mass (kg)"
        AddExp("1.8835326 * 10 ^ -28")
    End Sub
    Public Sub mnunatlog_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunatlog.Popup
        mnunatlog_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnunatlog_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunatlog.Click

    End Sub
    Public Sub mnuneu_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuneu.Popup
        mnuneu_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnuneu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuneu.Click
        mve_Click(mve, New System.EventArgs())
    End Sub
    Public Sub mnunuclear_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunuclear.Popup
        mnunuclear_Click(eventSender, eventArgs)
    End Sub

    Public Sub mnunuclear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunuclear.Click
        nlabel.Text = "Nuclear magnetron (J/T)"
        AddExp("5.0507865 * 10 ^ -27")
    End Sub
    Public Sub mnunumeight_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumeight.Popup
        mnunumeight_Click(eventSender, eventArgs)
    End Sub

    ''' <summary>
    ''' The digit menu items take the same Number_Click path as the keypad buttons at the end of the
    ''' class.
    ''' </summary>
    Public Sub mnunumeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumeight.Click
        Number_Click(8)
    End Sub
    Public Sub mnunumfour_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumfour.Popup
        mnunumfour_Click(eventSender, eventArgs)
    End Sub
    Public Sub mnunumfour_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumfour.Click
        Number_Click(4)
    End Sub
	Public Sub mnunumnine_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumnine.Popup
		mnunumnine_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumnine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumnine.Click
		Number_Click(9)
	End Sub
	Public Sub mnunumone_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumone.Popup
		mnunumone_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumone.Click
		Number_Click(1)
	End Sub
	Public Sub mnunumseven_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumseven.Popup
		mnunumseven_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumseven_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumseven.Click
		Number_Click(7)
	End Sub
	Public Sub mnunumsix_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumsix.Popup
		mnunumsix_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumsix_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumsix.Click
		Number_Click(6)
	End Sub
	''' <summary>
	''' Number_Click keeps only the last character of Str(10), which is " 10", so this call passes
	''' "0".
	''' </summary>
	Private Sub mnunumten_Click()
		Number_Click(10)
	End Sub
	Public Sub mnunumthree_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumthree.Popup
		mnunumthree_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumthree_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumthree.Click
		Number_Click(3)
	End Sub
	Public Sub mnunumtwo_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumtwo.Popup
		mnunumtwo_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumtwo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumtwo.Click
		Number_Click(2)
	End Sub
	Public Sub mnunumzero_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumzero.Popup
		mnunumzero_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnunumzero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnunumzero.Click
		Number_Click(0)
	End Sub
	Public Sub mnuoneon_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuoneon.Popup
		mnuoneon_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuoneon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuoneon.Click
		
	End Sub
	Public Sub mnupaste_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupaste.Popup
		mnupaste_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnupaste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupaste.Click
		Command3_Click(Command3, New System.EventArgs())
	End Sub
	Public Sub mnuper_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuper.Popup
		mnuper_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuper_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuper.Click
		epson_Click(epson, New System.EventArgs())
	End Sub
	Public Sub mnupercent_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupercent.Popup

	End Sub

	Public Sub mnuperm_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuperm.Popup
		mnuperm_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuperm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuperm.Click
		pmeacon_Click(pmeacon, New System.EventArgs())
	End Sub
	Public Sub mnupla_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupla.Popup
		mnupla_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnupla_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupla.Click
		planke_Click(planke, New System.EventArgs())
	End Sub
	Public Sub mnuplus_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuplus.Popup
		mnuplus_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuplus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuplus.Click
		Operator_Click(1)
	End Sub
	Public Sub mnupow10_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupow10.Popup
		mnupow10_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnupow10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupow10.Click
		
	End Sub
	Public Sub mnupower_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupower.Popup
		mnupower_Click(eventSender, eventArgs)
	End Sub
	
	''' <summary>
	''' Inserts only the bare ^ operator; the user types the exponent afterwards.
	''' </summary>
	Public Sub mnupower_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupower.Click
		ypx_Click(ypx, New System.EventArgs())
	End Sub
	Public Sub mnupro_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupro.Popup
		mnupro_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnupro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnupro.Click
		mprocon_Click(mprocon, New System.EventArgs())
	End Sub
	Public Sub mnuprotonmag_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuprotonmag.Popup
		mnuprotonmag_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuprotonmag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuprotonmag.Click
		nlabel.Text = "Proton magnetic moment (J/T)"
		AddExp("1.41060761 * 10 ^ -26")
	End Sub
	Public Sub mnurad_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurad.Popup
		mnurad_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnurad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurad.Click
		mo_Click(mo, New System.EventArgs())
	End Sub
	Public Sub mnurat_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurat.Popup
		mnurat_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnurat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurat.Click
		Command1_Click(Command1, New System.EventArgs())
	End Sub
	Public Sub mnurmem1_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem1.Popup
		mnurmem1_Click(eventSender, eventArgs)
	End Sub
	
	''' <summary>
	''' Recalling memory from the menu passes Me as sender, and mr1_Click ignores both of its
	''' arguments.
	''' </summary>
	Public Sub mnurmem1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem1.Click
		mr1_Click(Me, New System.EventArgs())
	End Sub
	Public Sub mnurmem2_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem2.Popup
		mnurmem2_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnurmem2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem2.Click
		mr2_Click(Me, New System.EventArgs())
	End Sub
	Public Sub mnurmem3_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem3.Popup
		mnurmem3_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnurmem3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem3.Click
		mr3_Click(Me, New System.EventArgs())
	End Sub
	Public Sub mnurmem4_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem4.Popup
		mnurmem4_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnurmem4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnurmem4.Click
		mr4_Click(Me, New System.EventArgs())
	End Sub
	Public Sub mnuryd_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuryd.Popup
		mnuryd_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuryd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuryd.Click
		rybergcon_Click(rybergcon, New System.EventArgs())
	End Sub
	Public Sub mnusinx_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusinx.Popup
		mnusinx_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnusinx_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusinx.Click
		ccsin_Click(ccsin, New System.EventArgs())
	End Sub
	Public Sub mnuspeed_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuspeed.Popup
		mnuspeed_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuspeed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuspeed.Click
		lght_Click(lght, New System.EventArgs())
	End Sub
	Public Sub mnusqr_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusqr.Popup
		mnusqr_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnusqr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusqr.Click
		sqr_Click(sqr, New System.EventArgs())
	End Sub
	Public Sub mnusqrt_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusqrt.Popup
		mnusqrt_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnusqrt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnusqrt.Click
		sqrt_Click(sqrt, New System.EventArgs())
	End Sub
	Public Sub mnuste_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuste.Popup
		mnuste_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuste_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuste.Click
		kn_Click(kn, New System.EventArgs())
	End Sub
	Public Sub mnutan_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnutan.Popup
		mnutan_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnutan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnutan.Click
		ttan_Click(ttan, New System.EventArgs())
	End Sub
	''' <summary>
	''' Reuses invstan_Click, so the menu item and that handler insert the same text.
	''' </summary>
	Private Sub mnutanx_Click()
		invstan_Click()
	End Sub
	Public Sub mnuuni_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuuni.Popup
		mnuuni_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuuni_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuuni.Click
		rgas_Click(rgas, New System.EventArgs())
	End Sub
	Public Sub mnux_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnux.Popup
		mnux_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnux_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnux.Click
		' Multiplication is operator code 2, matching the _Operator_2 keypad button.
		Operator_Click(2)
	End Sub
	Public Sub mnuxfact_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuxfact.Popup
		
	End Sub
	''' <summary>
	''' Toggles the angle mode, using ldeg.Visible as the current state. If degrees are shown, it
	''' switches to radians, and the reverse. The two menu check marks and the two indicator labels
	''' are always set in opposite pairs, so only one mode ever appears active.
	''' </summary>
	Private Sub mo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mo.Click
		If ldeg.Visible Then
			ldeg.Visible = False
			mnudeg.Checked = False
			mnurad.Checked = True
			lrad.Visible = True
		Else
			mnudeg.Checked = True
			mnurad.Checked = False
			lrad.Visible = False
			ldeg.Visible = True
		End If
		
	End Sub
	Private Sub mprocon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mprocon.Click
		nlabel.Text = "Proton mass (kg)"
		AddExp("1.672623 * 10 ^ -27")
	End Sub
	''' <summary>
	''' Recalls memory 1 by inserting the label's caption into the expression. The guard only stops
	''' a caption that is Nothing; an empty string passes and goes to AddExp as it is.
	''' </summary>
	Private Sub mr1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If IsNothing(m1lab.Text) Then
			Return
		End If
		AddExp((m1lab.Text))
	End Sub
	Private Sub mr2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If IsNothing(m2lab.Text) Then
			Return
		End If
		AddExp((m2lab.Text))
	End Sub
	Private Sub mr3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If IsNothing(m3lab.Text) Then
			Return
		End If
		AddExp((m3lab.Text))
	End Sub
	
	Private Sub mr4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If IsNothing(m4lab.Text) Then
			Return
		End If
		AddExp((m4lab.Text))
	End Sub
	
	Private Sub mve_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mve.Click
		nlabel.Text = "Neutron mass (kg)"
		AddExp("1.6749286 * 10 ^ -27")
	End Sub
	''' <summary>
	''' Turns a digit code into its character. Str puts a leading space before a non-negative
	''' number, and Right(...,1) keeps the last character: 7 gives " 7" and then "7". Only that
	''' final character survives, so any code of two or more digits loses its leading digits.
	''' </summary>
	Private Sub Number_Click(ByVal num_option As Object)
		AddExp(VB.Right(Str(num_option), 1))
	End Sub
	
	''' <summary>
	''' Replaces the readout with its reciprocal in place instead of adding to the expression; for
	''' example, "4" becomes "0.25". Non-numeric text makes CDbl raise error 13, which jumps to the
	''' label so that cal_error can react. Zero is caught first with a message and Exit Sub, so that
	''' path skips cal_error. A successful run also falls into the label, and cal_error then finds
	''' Err.Number equal to 0 and does nothing.
	''' </summary>
	Private Sub on1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo on1_Error
		ok = CDbl(richtxt_readout.Text)
		If ok = 0 Then
			MsgBox("Error : Division by zero. Re-enter a non zero number, before using this function.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Calculator")
			Exit Sub
		Else
			richtxt_readout.Text = CStr(1 / CDbl(richtxt_readout.Text))
		End If
on1_Error:
		cal_error()
	End Sub
	
	''' <summary>
	''' Codes 0 to 6 match the _Operator_n keypad buttons. Code 4 is the only one that evaluates
	''' rather than inserts, and any other value matches no Case and does nothing. Because op_option
	''' is an Object, Select Case compares it loosely under Option Strict Off.
	''' </summary>
	Private Sub Operator_Click(ByVal op_option As Object)
		
		Select Case op_option
			Case 0 'division
				AddExp("/")
			Case 1 'addition
				AddExp("+")
			Case 2 'multiply
				AddExp("*")
			Case 3 'Subtraction
				AddExp("-")
			Case 4 'Equals
				pro_solve()
			Case 5 'left bracket
				AddExp("(")
			Case 6 'right bracket
				AddExp(")")
		End Select
		
	End Sub
	''' <summary>
	''' Raises 10 to the readout's value in place. Val reads the leading numeric part and returns 0
	''' when there is none, so "2" gives "100", "3abc" gives "1000" and "abc" gives "1". The Nothing
	''' check supplies "1" first, so that case gives "10". Execution always reaches cal_error at the
	''' label, and cal_error acts only on error 13.
	''' </summary>
	Private Sub p10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo p10_Error
		If richtxt_readout.Text Is Nothing Then
			richtxt_readout.Text = CStr(1)
		End If
		richtxt_readout.Text = CStr(10 ^ Val(richtxt_readout.Text))
p10_Error:
		cal_error()
	End Sub
	''' <summary>
	''' Divides the readout by 100 in place, so "50" becomes "0.5". Non-numeric text raises error 13
	''' in CDbl, and cal_error then shows its message and calls Cancel_Click.
	''' </summary>
	Private Sub Percent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo Percent_Error
		richtxt_readout.Text = CStr(CDbl(richtxt_readout.Text) / 100)
Percent_Error:
		cal_error()
	End Sub
	Private Sub planke_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles planke.Click
		nlabel.Text = "Planck constant (J.s)"
		AddExp("6.6260754 * 10 ^ -34")
	End Sub
	Private Sub pm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		
	End Sub

    Private Sub pmeacon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pmeacon.Click
        nlabel.Text = "Permeability constant (H/m)"
        AddExp("1.25663706143 * 10 ^ -6")
    End Sub
	Private Sub remecon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles remecon.Click
		nlabel.Text = "Electron charge to mass ratio (C/kg)"
		AddExp("1.75881961 * 10 ^ 11")
	End Sub
	''' <summary>
	''' The gas constant is inserted as a plain decimal, with no power-of-ten part.
	''' </summary>
	Private Sub rgas_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rgas.Click
		nlabel.Text = "Universal gas constant (J/mol.k)"
		AddExp(("8.31451"))
	End Sub

    Private Sub rybergcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rybergcon.Click
        nlabel.Text = "Rydberg constant (m^-1)"
        AddExp(("1.0973731534 * 10 ^ 7"))
    End Sub
	''' <summary>
	''' Inserts the inverse-sine prefix with an open bracket; the user closes it with operator code
	''' 6. The error handler covers only the AddExp call, and cal_error runs afterwards on both
	''' paths.
	''' </summary>
	Private Sub sinin_Click()
		On Error GoTo sinin_Error
		AddExp(("invsin("))
sinin_Error:
		cal_error()
	End Sub

    ''' <summary>
    ''' Squaring is written as a power, so the expression text reads like 3^2.
    ''' </summary>
    Private Sub sqr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sqr.Click
        AddExp("^2")
    End Sub

    ''' <summary>
    ''' A square root is written as the power 0.5, so the square root of 9 appears as 9^0.5 in the
    ''' expression text.
    ''' </summary>
    Private Sub sqrt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles sqrt.Click
        AddExp("^0.5")
    End Sub

    ''' <summary>
    ''' Inserts the tangent prefix with an open bracket, in the same way as sinin_Click, and ends in
    ''' cal_error on both paths.
    ''' </summary>
    Private Sub ttan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ttan.Click
        On Error GoTo ttan_Error
        AddExp(("Tan("))
ttan_Error:
        cal_error()
    End Sub
    Private Sub volmcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles volmcon.Click
		nlabel.Text = "Molar volume of ideal gas at STP (m^3/mol)"
		AddExp("2.24 * 10 ^ -2")
	End Sub
	''' <summary>
	''' Replaces the readout with its factorial, built as a running product in a Double. Values
	''' above 170 are refused because 171! is beyond the range of Double. The check uses the exact
	''' CDbl value, but the loop bound uses CInt, which rounds halves to even: "4.5" gives 4! = 24
	''' and "5.5" gives 6! = 720. A bound below 1 runs the loop zero times and leaves 1, so "0" and
	''' "-3" both give "1". For example, "5" gives 1*2*3*4*5 = 120.
	''' </summary>
	Private Sub xfact_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo xfact_Error
		Dim x As Double
		Dim xf As Double
		
		xf = 1
		ok = CDbl(richtxt_readout.Text)
		
		If ok > 170 Then
			MsgBox("The Value is too large for calculation, use a value less than 170", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Calculator")
			Exit Sub
		End If
		For x = 1 To CInt((richtxt_readout.Text))
			xf = xf * x
		Next x
		richtxt_readout.Text = CStr(xf)
xfact_Error:
		cal_error()
	End Sub
	''' <summary>
	''' Inserts the power operator on its own; the power menu item calls this handler.
	''' </summary>
	Private Sub ypx_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ypx.Click
		AddExp(("^"))
	End Sub
	''' <summary>
	''' Shared error reporter for the handlers that use On Error GoTo. It reads Err.Number, and only
	''' 13 (type mismatch, which CDbl or CInt raise on non-numeric text) shows the message and calls
	''' Cancel_Click. Any other number is ignored, including 0 after a successful run.
	''' </summary>
	Public Sub cal_error()
        Dim hh As Integer = Err.Number
        Select Case hh
            Case 13
                MsgBox("Error ! An incorrect value has been entered,Check the Display and re-enter the number if the value is incorrect ", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Calculator")
                Cancel_Click(Cancel, New System.EventArgs())
            Case Else
                Exit Select
        End Select
    End Sub
	
	''' <summary>
	''' Evaluates the whole readout as one expression. Spaces are removed first, so an inserted
	''' constant such as "6.6260754 * 10 ^ -34" reaches EvaluateExp as "6.6260754*10^-34". The
	''' readout is set to "0" and do_once to True before EvaluateExp receives the cleaned text, a
	''' result variable and the readout twice. When EvaluateExp returns False, this method writes
	''' nothing more to the readout and adds nothing to the history.
	''' </summary>
	Public Sub pro_solve()
		Dim s As String
		Dim c As String
		Dim i As Byte
		Dim sc As String
		Dim J As Byte
		Dim val_ As Double
		Dim res As String
		
        s = Trim(richtxt_readout.Text)
		s = Replace(s, " ", "")
		richtxt_readout.Text = s
		' From here s holds the cleaned expression, so the readout can be cleared to "0" before
		' evaluation without losing the input.
		richtxt_readout.Text = "0"
		richtxt_readout.SelectionLength = 0
		richtxt_readout.SelectionLength = Len(s)
		do_once = True
        If EvaluateExp(s, val_, 0, richtxt_readout, richtxt_readout) Then
            richtxt_readout.Text = CStr(val_)
			c = ""
			res = Trim(richtxt_readout.Text)
			J = Len(res)
			
			' CStr uses scientific notation with an E for very large or very small values. Each E
			' is replaced by *10^, so "1.5E-20" becomes "1.5*10^-20", the same power syntax the
			' constant buttons insert.
			For i = 1 To J
				sc = Mid(res, i, 1)
				Select Case sc
					Case "E"
						sc = "*10^"
					Case Else
				End Select
				c = c & sc
			Next i
			
			richtxt_readout.Text = c
			' Moves the caret to the end, so further typing continues after the result.
			richtxt_readout.SelectionStart = Len(richtxt_readout.Text)
			
			' This parses as (s = Expressions(nExp)) = False, so an entry is added only when the
			' evaluated input differs from the newest stored entry. The comparison uses the input
			' s, but the value stored is the formatted result. ReDim Preserve grows the array by
			' one and keeps the earlier entries, and nTemp is set to the new last index.
			If s = Expressions(nExp) = False Then
				nExp = nExp + 1
				ReDim Preserve Expressions(nExp)
				Expressions(nExp) = richtxt_readout.Text
				nTemp = nExp
			End If
		End If
		' Focus returns to the readout whether or not the evaluation succeeded.
		richtxt_readout.Focus()
		
	End Sub
	''' <summary>
	''' Each keypad operator button passes its own array index as the operator code, which is how
	''' codes 0 to 6 line up with the buttons.
	''' </summary>
	Private Sub _Operator_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_1.Click
		
		Operator_Click(1)
		
	End Sub
	Private Sub _Operator_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_0.Click
		
		Operator_Click(0)
		
	End Sub
	Private Sub _Operator_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_2.Click
		
		Operator_Click(2)
		
	End Sub
	Private Sub _Operator_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_3.Click
		
		Operator_Click(3)
		
	End Sub
	Private Sub _Operator_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_5.Click
		
		Operator_Click(5)
		
	End Sub
	Private Sub _Operator_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_6.Click

		Operator_Click(6)

	End Sub
	Private Sub _Operator_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Operator_4.Click
		
		Operator_Click(4)
		
	End Sub
	''' <summary>
	''' Each keypad digit button passes its own digit to Number_Click, the same path the digit menu
	''' items use.
	''' </summary>
	Private Sub _Number_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_7.Click
		
		Number_Click(7)
		
	End Sub
	Private Sub _Number_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_8.Click
		
		Number_Click(8)
		
	End Sub
	Private Sub _Number_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_9.Click
		
		Number_Click(9)
		
	End Sub
	Private Sub _Number_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_4.Click
		
		Number_Click(4)
		
	End Sub
	Private Sub _Number_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_5.Click
		
		Number_Click(5)
		
	End Sub

	Private Sub _Number_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_6.Click
		
		Number_Click(6)
		
	End Sub
	Private Sub _Number_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_3.Click
		
		Number_Click(3)
		
	End Sub
	Private Sub _Number_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_2.Click
		
		Number_Click(2)
		
	End Sub
	Private Sub _Number_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_1.Click
		
		Number_Click(1)
		
	End Sub
	Private Sub _Number_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Number_0.Click
		
		Number_Click(0)
		
	End Sub
End Class
