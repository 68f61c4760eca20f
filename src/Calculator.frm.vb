' Scientific calculator form that builds an expression as text in richtxt_readout, with AddExp
' inserting each piece at the caret. Constant buttons put a caption in nlabel and insert the
' value's text. Function buttons either insert a function name with an open parenthesis, or at
' once replace the readout with a computed number. Each menu item's Popup handler calls its Click
' handler, which calls the matching button handler, so both routes share one code path. Counters
' and flags live at module level and are reset by Calculator_Load, which Cancel_Click runs again;
' hy_Click keeps trig, the button captions and the HYP indicator in step.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class Calculator
	Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
	''' <summary>
	''' Creates the form lazily when the cached one is Nothing or disposed, so reading the property
	''' after the form is closed and disposed yields a new form. The setter stores any value
	''' unchecked, and storing Nothing makes the next Get build a fresh form.
	''' </summary>
	Public Shared Property DefInstance() As Calculator
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				' The flag stays True only while the New call below runs.
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Calculator
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

    ''' <summary>
    ''' Replaces the current selection with Exp, or inserts it at the caret when nothing is
    ''' selected, then leaves the caret just after it. Mid is 1-based, so Mid(text, 1, ts) keeps the
    ''' ts characters before the caret and ts + 1 + SelectionLength skips the selection. Example:
    ''' "12+34" with the caret at 3 and Exp "Sin(" gives "12+" &amp; "Sin(" &amp; "34" = "12+Sin(34"
    ''' with the caret at 7.
    ''' </summary>
    Private Sub AddExp(ByVal Exp As String)
        Dim ts As Short
        ts = richtxt_readout.SelectionStart
        richtxt_readout.Text = VB.Mid(richtxt_readout.Text, 1, ts) & Exp & VB.Mid(richtxt_readout.Text, ts + 1 + richtxt_readout.SelectionLength)
        ' Setting Text above moves the caret, so the text is selected in full and then collapsed
        ' to zero length, leaving no selection before the caret is placed.
        richtxt_readout.SelectionStart = 0
        richtxt_readout.SelectionLength = Len(richtxt_readout.Text)
        richtxt_readout.SelectionLength = 0
        richtxt_readout.SelectionStart = ts + Len(Exp)
        ' Hands focus back to the readout after a button click so typing carries on at the new
        ' caret.
        richtxt_readout.Focus()
    End Sub

    Private Sub bohrcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bohrcon.Click
        nlabel.Text = "Bohr radius (m)"
        ' Constants go in as expression text, with the power of ten written as "10 ^ n", so they
        ' join whatever is already in the readout rather than replacing it.
        AddExp("5.29177249 * 10 ^ -11")
    End Sub

    Private Sub boltcon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles boltcon.Click
        nlabel.Text = "Boltzmann constant (J/k)"
        AddExp("1.380657 * 10 ^ -23")
    End Sub

    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        ' Cancel_Click clears the whole expression, not only the current entry.
        richtxt_readout.Text = ""
        op1 = 0
        op2 = 0
        ' Rerunning the load handler resets every counter and flag along with the two operands;
        ' the trig mode then follows the HYP label, which C leaves as it is.
        Calculator_Load(Me, New System.EventArgs())
        If hyp.Visible Then trig = "hype"
    End Sub

    Private Sub cancelentry_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelEntry.Click
        richtxt_readout.Text = ""
        ' After the readout is cleared, a Backspace keystroke goes to whichever control has focus
        ' at that moment.
        SendKeys.Send("{BS}")
    End Sub

    Private Sub cav_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cav.Click
        nlabel.Text = "Avogadros Number"
        AddExp("6.0221367 * 10 ^ 23")
    End Sub

	
	Private Sub cccos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cccos.Click
		' Any runtime error during the insert jumps to eh and is reported through cal_error; Exit
		' Sub keeps the normal path from falling into the handler.
		On Error GoTo eh
		AddExp("Cos(")
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub ccdone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ccdone.Click
		' Closes whatever form DefInstance returns; because the getter builds a new form when the
		' cached one is Nothing or disposed, this window closes only when it is the cached
		' instance.
		DefInstance.Close()
	End Sub
	
	Private Sub ccpi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ccpi.Click
		AddExp("3.14159265359")
	End Sub
	
	Private Sub ccsin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ccsin.Click
		On Error GoTo eh
		AddExp("Sin(")
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub ce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ce.Click
		nlabel.Text = "Elementary charge (C)"
		AddExp("1.60217738 * 10 ^ -19")
	End Sub
	
	''' <summary>
	''' Replaces the readout with its value divided by 1000, so "2500" becomes "2.5". CDbl fails on
	''' an empty readout or on expression text such as "2+3", and that error goes to cal_error.
	''' </summary>
	Private Sub ceng_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo eh
		richtxt_readout.Text = CStr(CDbl(richtxt_readout.Text) / 1000)
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	''' <summary>
	''' Only flips the inv indicator's visibility; no other state changes here.
	''' </summary>
	Private Sub cmd_inv_trig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_inv_trig.Click
		If inv.Visible = True Then
			inv.Visible = False
			
		Else
			inv.Visible = True
			
		End If
	End Sub
	
	Private Sub cme_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cme.Click
		nlabel.Text = "Electron mass (kg)"
		AddExp("9.1093897 * 10 ^ -31")
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		nlabel.Text = "Ratio proton mass to electron mass"
		AddExp("1836.152701")
	End Sub
	
	
	''' <summary>
	''' Puts the readout text on the clipboard as plain text. SetDataObject without the copy
	''' argument does not keep the data once the application exits.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		'This code does a copy to the clipboard with format
		Dim Clip As New DataObject
		
		Clip.SetData(DataFormats.Text, richtxt_readout.Text)
		Clipboard.SetDataObject(Clip)
	End Sub
	
	Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Only the presence of text format is checked, so any text, numeric or not, replaces the
		' readout unchanged.
		If Not Clipboard.GetDataObject.GetDataPresent(DataFormats.Text) Then
			MsgBox("Clipboard contains invalid data. i.e. Non-Numeric. The Data can not be used", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "GraphsPro")
		Else
			richtxt_readout.Text = CType(Clipboard.GetDataObject.GetData(DataFormats.Text), String)
		End If
	End Sub
	
	
	''' <summary>
	''' Picks a formula from the visible angle-unit indicator (lrad or ldeg) and the cccos caption
	''' that hy_Click sets, either "cosx" or "Hcos". Nothing happens when neither indicator is
	''' visible or the caption is something else.
	''' </summary>
	Private Sub Command4_Click()
		On Error GoTo eh
		If lrad.Visible = True And cccos.Text = "cosx" Then
			Readout.Text = CStr(System.Math.Tan(CDbl(Readout.Text)))
		ElseIf ldeg.Visible = True And cccos.Text = "cosx" Then 
			' Converts degrees to radians before Tan: 45 * pi / 180 is about 0.785, and Tan of
			' that is about 1.
			y = CDbl(Readout.Text) * pi / 180
			Readout.Text = CStr(System.Math.Tan(y))
		ElseIf lrad.Visible = True And cccos.Text = "Hcos" Then 
			' The double negative turns the denominator into a sum, giving (e^x - e^-x) / (e^x +
			' e^-x); for x = 0 that is 0 / 2 = 0. Neither unit mode converts the value in this
			' case.
			Readout.Text = CStr((System.Math.Exp(CDbl(Readout.Text)) - System.Math.Exp(-1 * CDbl(Readout.Text))) / (System.Math.Exp(CDbl(Readout.Text)) - -System.Math.Exp(-CDbl(Readout.Text))))
		ElseIf ldeg.Visible = True And cccos.Text = "Hcos" Then 
			y = CDbl(Readout.Text)
			Readout.Text = CStr((System.Math.Exp(y) - System.Math.Exp(-1 * y)) / (System.Math.Exp(y) - -System.Math.Exp(-y)))
		End If
		Exit Sub
eh: 
		' Error 13 is the type mismatch CDbl raises on non-numeric readout text. It shows a
		' message and clears everything through Cancel_Click, while any other error number ends
		' the handler with no message.
		Select Case Err().Number
			Case 13
				MsgBox("Error ! check Display", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Calculator")
				Cancel_Click(Cancel, New System.EventArgs())
			Case Else
			
			
		End Select
	End Sub
	
	''' <summary>
	''' Has no parameters or Handles clause, so it runs only when it is called, as mnucosx_Click
	''' does.
	''' </summary>
	Private Sub cosin_Click() 
		
		On Error GoTo eh
		
		AddExp("invcos(")
		Exit Sub
eh: 
		cal_error()
		
	End Sub
	
	Private Sub curie_const_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles curie_const.Click
		nlabel.Text = "Curie constant disintegrations s^-1"
		AddExp("3.7 * 10 ^ 10")
	End Sub
	
    Private Sub dalton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles dalton.Click
        nlabel.Text = "Atomic mass unit constant g"
        AddExp("1.661 * 10 ^ -24")
    End Sub
	
	Private Sub Decimal_Renamed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Decimal_Renamed.Click
		AddExp(".")
	End Sub
	
	Private Sub degms_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Compared with -1, which is the numeric value of True, so the first branch runs when
		' DecimalFlag is True.
		If DecimalFlag = - 1 Then
			spcpos = InStr(Readout.Text, ".") 'find the position of the decimal point
			' spcpos is the 1-based position of the point, so for "13.5" it is 3, lword becomes
			' "13" and the fraction is 0.5.
			rword = VB.Right(Readout.Text, Len(Readout.Text) - spcpos) 'get right of number i.e. "13.56" number of times to right if spcpos = 3
			lword = VB.Left(Readout.Text, spcpos - 1)
			sword = (Val(Readout.Text) - Val(lword)) * 60 'the decimal part as minutes
			' For 13.5 the minutes are 0.5 * 60 = 30, so Fix gives 30 and the seconds (30 - 30) *
			' 60 = 0, and the readout becomes "13'30'0".
			Readout.Text = ((((lword & "'") & Fix(sword)) & "'") & ((sword - Fix(sword)) * 60)) 'convert decimal to minutes and seconds
		Else
			' Without the flag, zero minutes are appended to the whole number as it stands.
			Readout.Text = Readout.Text & "'00"
		End If
	End Sub
	
	Private Sub epson_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles epson.Click
		nlabel.Text = "Permittivity constant (F/m)"
		AddExp("8.85418781762 * 10 ^ -12")
	End Sub
	
	Private Sub ex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo eh
		' Val reads only the leading number, so "5abc" yields 5 and passes the check; the CDbl
		' below then fails and goes to cal_error.
		ok = Val(richtxt_readout.Text)
		' Values above 706 are turned away with a message before Exp is tried; 700 passes, and
		' Exp(700) is about 1.0E+304.
		If ok > 706 Then
			MsgBox("The Value entered is too large for calculation, use a value less than 706", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Calculator")
			Exit Sub
		End If
		richtxt_readout.Text = CStr(System.Math.Exp(CDbl(richtxt_readout.Text)))
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub facon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles facon.Click
		nlabel.Text = "Faraday constant (C/mol)"
		AddExp("9.6485309 * 10 ^ 4")
    End Sub
	
	Private Sub facon_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Str puts a leading space before a non-negative number, so the appended text begins with
		' a space.
		Text1.Text = Text1.Text & Str(96485.30900000001)
	End Sub
	
	Private Sub fixit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo eh
		' Fix truncates toward zero, so 2.7 becomes 2 and -2.7 becomes -2.
		richtxt_readout.Text = CStr(VB.Fix(1 * CDbl(richtxt_readout.Text)))
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub Calculator_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		
	End Sub
	
	Private Sub Calculator_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Dim cbo As Short
		
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		cbo = KeyAscii
		' Only the "0" key (code 48) is routed, to Number_Click(0); every other key passes through
		' untouched.
		Select Case cbo
			Case 48
				Number_Click(0)
		End Select
		' Handled is set only when KeyAscii is 0.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Calculator_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		nExp = 0
		' ReDim Preserve with upper bound 0 keeps only element 0, which is then blanked, so the
		' expression list restarts with one empty entry.
		ReDim Preserve Expressions(nExp)
		Expressions(nExp) = ""
		
		' DecimalFlag starts False here, so degms_Click takes its "'00" branch until something
		' else sets the flag.
		trig = "normal" : DecimalFlag = False : numops = 0 : nums = 0 : x = 0
		cal_x = 0 : cal_y = 0 : cal_tx = 0 : cal_ty = 0 : cal_ax = 0 : cal_ay = 0 : pluscount = 0 : minuscount = 0 : sumtimes = 0 : sumdiv = 0
		calresult = 0 : plusresult = 0 : negresult = 0 : plusadd = False : minusadd = False : textkeypress = True : topower = False
		
	End Sub
	
	Private Sub gav_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles gav.Click
		nlabel.Text = "Gravitational constant (m^3/s^2.kg)"
		AddExp("6.6726 * 10 ^ -11")
	End Sub
	
	Private Sub grav_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles grav.Click
		nlabel.Text = "Gravitational constant (m/s^2)"
		AddExp("9.81")
	End Sub
	
	Private Sub hy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles hy.Click
		' Trig mode, the three function captions, the HYP indicator and the menu check all change
		' together. Command4_Click selects its formula from the exact caption text "cosx" or
		' "Hcos", and Cancel_Click reads hyp.Visible to restore trig, so these must stay in step.
		If hyp.Visible = True Then
			trig = "normal"
			ccsin.Text = "sinx"
			cccos.Text = "cosx"
			ttan.Text = "tanx"
			hyp.Visible = False
			mnuhyp.Checked = False
		Else
			trig = "hype"
			ccsin.Text = "Hsin"
			cccos.Text = "Hcos"
			ttan.Text = "Htan"
			hyp.Visible = True
			mnuhyp.Checked = True
		End If
	End Sub
	
	Private Sub ihsin()
		' Both branches insert the same text, so the result does not depend on lrad.
		If lrad.Visible = True Then
			AddExp("ihsin(")
		Else
			AddExp("ihsin(")
		End If
	End Sub
	
	Private Sub ihtan()
		If lrad.Visible = True Then
			AddExp("ihtan(")
		Else
			AddExp("ihtan(")
		End If
	End Sub
	
	Private Sub ihycos()
		If lrad.Visible = True Then
			AddExp("ihcos(")
		Else
			AddExp("ihcos(")
		End If
	End Sub
	
	Private Sub invstan_Click() 
		
		On Error GoTo eh
		
		' Like cosin_Click, this takes no event arguments and runs only when called.
		AddExp("invtan(")
		Exit Sub
eh: 
		cal_error()
		
	End Sub
	
	Private Sub itan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles itan.Click
		On Error GoTo eh
		' ok holds 1 - x squared; only inputs with x squared above 1 are turned away here.
		ok = -1 * CDbl(Readout.Text) * CDbl(Readout.Text) + 1
		If ok < 0 Then 'check if value is within range
			MsgBox("Error : cannot solve ! incorrect value range", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Calculator")
			Exit Sub
		End If
		' Pow(..., 0.5) is the square root of 1 minus x squared, which the check above keeps at
		' zero or more. The radian branch shows the ratio ic / iss of two Atan results.
		If lrad.Visible = True Then
			ic = System.Math.Atan(-1 * CDbl(Readout.Text) / System.Math.Pow(-1 * CDbl(Readout.Text) * CDbl(Readout.Text) + 1, 0.5)) + 1.5708
			iss = System.Math.Atan(CDbl(Readout.Text) / System.Math.Pow(-1 * CDbl(Readout.Text) * CDbl(Readout.Text) + 1, 0.5))
			Readout.Text = CStr(ic / iss)
		Else
			' Same ratio as the radian branch, then multiplied by 180 / pi to turn radians into
			' degrees.
			y = ((System.Math.Atan(-1 * CDbl(Readout.Text) / System.Math.Pow(-1 * CDbl(Readout.Text) * CDbl(Readout.Text) + 1, 0.5)) + 1.5708) / System.Math.Atan(CDbl(Readout.Text) / System.Math.Pow(-1 * CDbl(Readout.Text) * CDbl(Readout.Text) + 1, 0.5)))
			Readout.Text = CStr(y * 180 / pi)
		End If
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub kn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kn.Click
		nlabel.Text = "Stefan-Bottzman constant (W/m^2.K^4)"
		AddExp("5.6705 * 10 ^ -8")
	End Sub
	
	Private Sub lght_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lght.Click
		nlabel.Text = "Speed of light,vacuum (m/s)"
		AddExp("299792458")
	End Sub
	
	Private Sub lnce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo eh
		ok = CDbl(richtxt_readout.Text)
		' Zero and negative values are turned away before the natural log is taken; 1 gives 0.
		If ok <= 0 Then
			MsgBox("Error : Value incorrect! Value must be greater than 0 (>0)", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Calculator")
			Exit Sub
		End If
		richtxt_readout.Text = CStr(System.Math.Log(CDbl(richtxt_readout.Text)))
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub log10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		On Error GoTo eh
		ok = CDbl(richtxt_readout.Text)
		If ok <= 0 Then
			MsgBox("Error : Value incorrect! Value must greater than 0 (>0)", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Calculator")
			Exit Sub
		End If
		' Base-10 log as a ratio of natural logs, so 1000 gives 3 up to floating-point rounding.
		richtxt_readout.Text = CStr(System.Math.Log(CDbl(richtxt_readout.Text)) / System.Math.Log(10))
		Exit Sub
eh: 
		cal_error()
	End Sub
	
	Private Sub mc1_Click()
		' The memory slot is the label's text, so it stores exactly what the readout shows,
		' expression text included.
		m1lab.Text = richtxt_readout.Text
	End Sub
	
	Private Sub mc2_Click()
		m2lab.Text = richtxt_readout.Text
	End Sub
	
	Private Sub mc3_Click()
		m3lab.Text = richtxt_readout.Text
	End Sub
	
	''' <summary>
	''' Unlike the other three memory handlers, this one has the event signature but no Handles
	''' clause.
	''' </summary>
	Private Sub mc4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		m4lab.Text = richtxt_readout.Text
	End Sub
	
	Public Sub mnuato_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuato.Popup
		' Opening this menu item has the same effect as clicking it, because Popup simply calls
		' the Click handler.
		mnuato_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuato_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuato.Click
		' Calls the button's handler with the button as sender and new EventArgs, so the menu and
		' the button set the same caption and insert the same text.
		dalton_Click(dalton, New System.EventArgs())
	End Sub
	
	Public Sub mnuavo_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuavo.Popup
		mnuavo_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuavo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuavo.Click
		cav_Click(cav, New System.EventArgs())
	End Sub
	
	Public Sub mnuboh_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuboh.Popup
		mnuboh_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuboh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuboh.Click
		bohrcon_Click(bohrcon, New System.EventArgs())
	End Sub
	
	Public Sub mnubohr_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnubohr.Popup
		mnubohr_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnubohr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnubohr.Click
		nlabel.Text = "Bohr magneton (J/T)"
		AddExp("9.2740154 * 10 ^ -24")
	End Sub
	
	Public Sub mnubolt_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnubolt.Popup
		mnubolt_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnubolt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnubolt.Click
		boltcon_Click(boltcon, New System.EventArgs())
	End Sub
	
	Public Sub mnucopy_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucopy.Popup
		mnucopy_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnucopy_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucopy.Click
		Command2_Click(Command2, New System.EventArgs())
	End Sub
	
	Private Sub mnucosx_Click() 
		
		Call cosin_Click()
		
	End Sub
	
	Public Sub mnucosx1_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucosx1.Popup
		mnucosx1_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnucosx1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucosx1.Click
		cccos_Click(cccos, New System.EventArgs())
	End Sub
	
	Public Sub mnucur_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucur.Popup
		mnucur_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnucur_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnucur.Click
		curie_const_Click(curie_const, New System.EventArgs())
	End Sub
	
	Public Sub mnudeg_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudeg.Popup
		mnudeg_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnudeg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudeg.Click
		mo_Click(mo, New System.EventArgs())
	End Sub
	
	Public Sub mnudeuterium_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudeuterium.Popup
		mnudeuterium_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnudeuterium_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudeuterium.Click
		nlabel.Text = "Deuterium atom mass (u)"
		AddExp("2.0141019")
	End Sub
	
	Public Sub mnudiv_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudiv.Popup
		mnudiv_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnudiv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnudiv.Click
		' Goes to the shared operator handler with index 0; mnuequals_Click passes 4 to the same
		' handler.
		Operator_Click(0)
	End Sub
	
	Public Sub mnuele_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuele.Popup
		mnuele_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuele_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuele.Click
		cme_Click(cme, New System.EventArgs())
	End Sub
	
	Public Sub mnuelect_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelect.Popup
		mnuelect_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuelect_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelect.Click
		remecon_Click(remecon, New System.EventArgs())
	End Sub
	
	Public Sub mnuelectcomp_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelectcomp.Popup
		mnuelectcomp_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuelectcomp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelectcomp.Click
		nlabel.Text = "Electron Compton wavelength (m)"
        AddExp("2.42631058 * 10 ^ -12")
	End Sub
	
	Public Sub mnuelectron_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelectron.Popup
		mnuelectron_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuelectron_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelectron.Click
		nlabel.Text = "Electron magnetic moment (J/T)"
        AddExp("9.28477 * 10 ^ -24")
	End Sub
	
	Public Sub mnuelem_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelem.Popup
		mnuelem_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuelem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuelem.Click
		ce_Click(ce, New System.EventArgs())
	End Sub
	
	Public Sub mnuequals_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuequals.Popup
		mnuequals_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuequals_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuequals.Click
		Operator_Click(4)
	End Sub
	
	Public Sub mnuexit_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexit.Popup
		mnuexit_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexit.Click
		ccdone_Click(ccdone, New System.EventArgs())
	End Sub
	
	Public Sub mnuexp_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexp.Popup
		mnuexp_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuexp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexp.Click
	End Sub
	
	Public Sub mnuexpx_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexpx.Popup
		mnuexpx_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuexpx_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuexpx.Click
	End Sub
	
	Public Sub mnufar_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufar.Popup
		mnufar_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnufar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufar.Click
		facon_Click(facon, New System.EventArgs())
	End Sub
	
	Public Sub mnufive_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufive.Popup
		mnufive_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnufive_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufive.Click
		' Menu digits enter through the same Number_Click path as the "0" key in
		' Calculator_KeyPress.
		Number_Click(5)
	End Sub
	
	Public Sub mnufix_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufix.Popup
		mnufix_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnufix_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnufix.Click
	End Sub
	
	Public Sub mnugra_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnugra.Popup
		mnugra_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnugra_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnugra.Click
		gav_Click(gav, New System.EventArgs())
	End Sub
	
	Public Sub mnugrat_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnugrat.Popup
		mnugrat_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnugrat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnugrat.Click
		grav_Click(grav, New System.EventArgs())
	End Sub
	
	Public Sub mnuhelium_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhelium.Popup
		mnuhelium_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuhelium_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhelium.Click
		nlabel.Text = "Helium atom mass (u)"
		' Atomic masses are inserted as plain decimals with no power-of-ten part.
		AddExp("4.0026032")
	End Sub
	
	Public Sub mnuhydrogenatommass_Popup(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhydrogenatommass.Popup
		mnuhydrogenatommass_Click(eventSender, eventArgs)
	End Sub
	
	Public Sub mnuhydrogenatommass_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuhydrogenatommass.Click
		nlabel.Text = "Hydrogen atom mass (u)"
		' Like the other mass constants, this inserts at the caret and replaces any selected text.
		AddExp("1.007825035")
	End Sub
	
	
End Class
