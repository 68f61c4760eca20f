Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' This button's caption is set per quantity, so the cases span energy, length, power,
	''' pressure, volume and area. Each call passes the typed amount and the SI value of one of the
	''' named unit.
	''' </summary>
	Private Sub radioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton11.CheckedChanged
		' units_check runs before the caption is read or the input parsed, so it takes effect even
		' on clicks where CDbl later throws or no case matches.
		units_check()
		' Matching is on the exact text the button shows. There is no Case Else, so a text that
		' matches no case converts nothing but is still passed to units_label. Renaming a caption
		' means renaming its case too.
		Select Case CStr(radioButton11.Text)
			' If the CDbl below throws, the handler exits before the clear and the units_label
			' call at the end. The button then stays checked, and a further click on it raises no
			' CheckedChanged until something clears it.
			Case "hp-hr(British)"
				' CDbl parses with the current culture's separators and raises
				' InvalidCastException on empty or non-numeric text. 0.26845E+07 is 2,684,500 J
				' for one hp-hr(British).
				units_solutions((CDbl(txtunitinput.Text)), 0.26845E+07)
			Case "mm"
				' 0.001 m per mm: 250 typed passes 250 and 0.001, and 250 × 0.001 = 0.25 m.
				units_solutions((CDbl(txtunitinput.Text)), 0.001)
			Case "therm/hr"
				' 29308 W per therm/hr: a therm is 100,000 Btu of about 1055.06 J each, about
				' 1.055E+08 J, and spread over 3600 s that is about 29,300 W.
				units_solutions((CDbl(txtunitinput.Text)), 29308.0)
			Case "torr (or mmHg)"
				' 133.33 Pa per torr, so 760 torr gives about 101,331 Pa, close to the 101330 that
				' radioButton18 passes for "atm".
				units_solutions((CDbl(txtunitinput.Text)), 133.33)


			Case "US gal"
				' 0.0037853 m^3 per US gal, i.e. 3.7853 litres; 10 typed gives 10 × 0.0037853 =
				' 0.037853 m^3.
				units_solutions((CDbl(txtunitinput.Text)), 0.0037853)
			' The area cases from here to dm^2 recur on radioButton12 to radioButton16 with the
			' same factors, so a changed factor has to be changed in each copy.
			Case "in^2"
				' One inch is 0.0254 m, and 0.0254 squared is 0.00064516 m^2.
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				' 0.092903 m^2 per ft^2 is 0.3048 m squared.
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				' 4046.9 m^2 per acre, so about 2.47 acres make the 10,000 m^2 of one ha below.
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				' 10,000 m^2 per ha, a square 100 m on each side.
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				' 1E-6 m squared gives 1E-12 m^2.
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				' 0.1 m squared gives 0.01 m^2.
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		' Clearing Checked raises CheckedChanged again, so this handler runs a second time with
		' the button cleared and repeats the check and the conversion. Leaving the button
		' unchecked means the next click on it still fires the event.
		Me.radioButton11.Checked = False
		' On a click, the clear above re-enters this handler. That nested pass converts again,
		' finds the button already False so its own clear raises nothing, and calls units_label.
		' Control then returns here and units_label runs a second time with the same caption.
		units_label((radioButton11.Text))
	End Sub
	''' <summary>
	''' Same steps as radioButton11_CheckedChanged. Only the captions and factors this button can
	''' show differ.
	''' </summary>
	Private Sub radioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton12.CheckedChanged
		units_check()
		Select Case CStr(radioButton12.Text)
			' 0.26477E+07 is 2,647,700 J per hp-hr(metric), a little below the 2,684,500 J of the
			' British unit on radioButton11.
			Case "hp-hr(metric)"
				units_solutions((CDbl(txtunitinput.Text)), 0.26477E+07)
			Case "Nano metre"
				' 1E-9 m per nanometre; 500 typed gives 500 × 1E-9 = 5E-7 m.
				units_solutions((CDbl(txtunitinput.Text)), 0.000000001)
			Case "btu/s"
				' 1055.1 W per btu/s is the 1055.1 J used for Btu on radioButton13 to
				' radioButton16, delivered each second.
				units_solutions((CDbl(txtunitinput.Text)), 1055.1)
			Case "N/mm^2"
				' One mm^2 is 1E-6 m^2, so 1 N/mm^2 is 1E+06 Pa.
				units_solutions((CDbl(txtunitinput.Text)), 1000000.0)
			Case "lube oil barrel"
				' 0.20819 m^3 per lube oil barrel, about 208 litres.
				units_solutions((CDbl(txtunitinput.Text)), 0.20819)



			' Same area factors as radioButton11. Neither of these two buttons has a cm^2 case;
			' radioButton13 to radioButton16 add one.
			Case "in^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		Me.radioButton12.Checked = False
		units_label((radioButton12.Text))
	End Sub
	''' <summary>
	''' Same steps as radioButton11_CheckedChanged. Its cases cover energy, length, power, pressure
	''' and area captions.
	''' </summary>
	Private Sub radioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton13.CheckedChanged
		units_check()
		Select Case CStr(radioButton13.Text)
			Case "Btu"
				units_solutions((CDbl(txtunitinput.Text)), 1055.1)
			Case "Nautical mile"
				' 1852 m per nautical mile; 3 typed gives 5556 m.
				units_solutions((CDbl(txtunitinput.Text)), 1852)
			Case "kcal/s"
				' 4186.8 J per kcal, the same number used for kcal/m^3 on radioButton1 and Chu/lb
				' on radioButton4, so 1 kcal/s is 4186.8 W.
				units_solutions((CDbl(txtunitinput.Text)), 4186.8)
			Case "bar"
				' 0.1E+06 is 100,000 Pa per bar, so 2.5 bar gives 250,000 Pa.
				units_solutions((CDbl(txtunitinput.Text)), 0.1E+06)
			Case "cm^2"
				' 0.01 m squared gives 0.0001 m^2 per cm^2; 25 typed gives 0.0025 m^2.
				units_solutions((CDbl(txtunitinput.Text)), 0.0001)
			Case "in^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		Me.radioButton13.Checked = False
		units_label((radioButton13.Text))
	End Sub
	''' <summary>
	''' Like radioButton13, with pico. metre, erg/s and mbar in place of its length, power and
	''' pressure captions; the Btu and area cases are identical.
	''' </summary>
	Private Sub radioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton14.CheckedChanged
		units_check()
		Select Case CStr(radioButton14.Text)
			' Btu appears on radioButton13 to radioButton16 with the same 1055.1. Each handler
			' matches only its own button's Text, so the copies never compete, but they have to be
			' kept equal by hand.
			Case "Btu"
				units_solutions((CDbl(txtunitinput.Text)), 1055.1)
			Case "pico. metre"
				' 1E-12 m per picometre. The um^2 case below passes the same number as m^2, so a
				' shared value here does not mean a shared unit.
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "erg/s"
				' One erg is 1E-7 J, so 1 erg/s is 1E-7 W.
				units_solutions((CDbl(txtunitinput.Text)), 0.0000001)
			Case "mbar"
				' One mbar is a thousandth of the 100,000 Pa bar, so 100 Pa.
				units_solutions((CDbl(txtunitinput.Text)), 100)
			Case "cm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.0001)
			Case "in^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		Me.radioButton14.Checked = False
		units_label((radioButton14.Text))
	End Sub
	''' <summary>
	''' Like radioButton14, with yard, (m^3) atm/hr and psi as its length, power and pressure
	''' captions.
	''' </summary>
	Private Sub radioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton15.CheckedChanged
		units_check()
		Select Case CStr(radioButton15.Text)
			Case "Btu"
				units_solutions((CDbl(txtunitinput.Text)), 1055.1)
			Case "yard"
				' 0.9144 m per yard, 3 × 0.3048. The same yard case recurs on radioButton16 to
				' radioButton21.
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)
			Case "(m^3) atm/hr"
				' One m^3 at 101330 Pa per hour is 101330 / 3600, about 28.15 W.
				units_solutions((CDbl(txtunitinput.Text)), 28.15)
			Case "psi"
				' 6894.8 Pa per psi; 14.7 psi gives about 101,354 Pa, close to the 101330 used for
				' atm.
				units_solutions((CDbl(txtunitinput.Text)), 6894.8)
			Case "cm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.0001)
			Case "in^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		Me.radioButton15.Checked = False
		units_label((radioButton15.Text))
	End Sub
	Private Sub radioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton16.CheckedChanged
		units_check()
		Select Case CStr(radioButton16.Text)
			Case "Btu"
				units_solutions((CDbl(txtunitinput.Text)), 1055.1)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)
			' 0.022597 W per ft lbf/min: 1.3558 J per ft lbf, divided by 60 s.
			Case "ft lbf/min"
				units_solutions((CDbl(txtunitinput.Text)), 0.022597)
			Case "in Hg"
				' 3386.6 Pa per in Hg is 25.4 mm of mercury at the 133.33 Pa per torr (mmHg) used
				' on radioButton11: 25.4 × 133.33 ≈ 3386.6.
				units_solutions((CDbl(txtunitinput.Text)), 3386.6)
			Case "cm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.0001)
			Case "in^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.00064516)
			Case "ft^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.092903)
			Case "acre"
				units_solutions((CDbl(txtunitinput.Text)), 4046.9)
			Case "ha"
				units_solutions((CDbl(txtunitinput.Text)), 10000.0)
			Case "um^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.000000000001)
			Case "dm^2"
				units_solutions((CDbl(txtunitinput.Text)), 0.01)
		End Select
		Me.radioButton16.Checked = False
		units_label((radioButton16.Text))
	End Sub
    ''' <summary>
    ''' Only the two captions listed convert. Any other caption on this button skips the conversion
    ''' and is only relabelled.
    ''' </summary>
    Private Sub radioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton17.CheckedChanged
		units_check()
		Select Case CStr(radioButton17.Text)
			Case "at"
				' 98067 Pa is 9.8067 N, the kgf factor on radioButton4, acting on the 0.0001 m^2
				' of one cm^2.
				units_solutions((CDbl(txtunitinput.Text)), 98067)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)

		End Select
		' The clear and relabel follow the Select whether or not a case matched. A caption outside
		' both cases still resets the button and is passed to units_label.
		Me.radioButton17.Checked = False
		units_label((radioButton17.Text))
	End Sub
    ''' <summary>
    ''' Buttons 18 to 21 follow radioButton17: one caption of their own plus the shared yard case.
    ''' </summary>
    Private Sub radioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton18.CheckedChanged
		units_check()
		Select Case CStr(radioButton18.Text)
			Case "atm"
				' 101330 Pa per atm; 2 typed gives 202,660 Pa.
				units_solutions((CDbl(txtunitinput.Text)), 101330)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)

		End Select
		Me.radioButton18.Checked = False
		units_label((radioButton18.Text))
	End Sub

    Private Sub radioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton19.CheckedChanged
		units_check()
		Select Case CStr(radioButton19.Text)
			Case "matm"
				' 101.33 is one thousandth of the 101330 Pa used for "atm".
				units_solutions((CDbl(txtunitinput.Text)), 101.33)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)

		End Select
		Me.radioButton19.Checked = False
		units_label((radioButton19.Text))
	End Sub
    Private Sub radioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton20.CheckedChanged
		units_check()
		Select Case CStr(radioButton20.Text)
			Case "dyn/cm^2"
				' 0.1 Pa per dyn/cm^2: 1E-5 N, the dyne factor on radioButton1, over 1E-4 m^2.
				units_solutions((CDbl(txtunitinput.Text)), 0.1)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)

		End Select
		Me.radioButton20.Checked = False
		units_label((radioButton20.Text))
	End Sub
    Private Sub radioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioButton21.CheckedChanged
		units_check()
		Select Case CStr(radioButton21.Text)
			Case "tonf/in^2"
				' 15444000 Pa per tonf/in^2. Multiplied by the 0.00064516 m^2 of one in^2, that is
				' about 9964 N of force.
				units_solutions((CDbl(txtunitinput.Text)), 15444000)
			Case "yard"
				units_solutions((CDbl(txtunitinput.Text)), 0.9144)

		End Select
		Me.radioButton21.Checked = False
		units_label((radioButton21.Text))
	End Sub

    ''' <summary>
    ''' Screens one typed character by its code. Codes 32-44, 47, 58-62 and 64-126 call ascii_check.
    ''' The gaps 45-46 ('-' and '.'), 48-57 (digits) and 63 skip it. So do control codes such as
    ''' Backspace (8) and codes above 126.
    ''' </summary>
    Private Sub txtunitinput_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtunitinput.KeyPress
        ' Option Strict Off lets the Integer code from Asc be stored in a Short without a cast.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Letters fall in these ranges, 'e' and 'E' included, and so does the comma, so
            ' neither an exponent nor a comma can be typed. Only keystrokes are screened: text
            ' pasted into the box raises no KeyPress and is not filtered here.
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ' ascii_check is reached once per blocked keystroke, before the character is
                ' dropped; accepted keys never call it.
                ascii_check()
                KeyAscii = 0
        End Select
        ' Setting Handled stops the TextBox from inserting the character.
        If KeyAscii = 0 Then
            ' A typed NUL (code 0) matches no Case but already has KeyAscii 0. It is suppressed
            ' here too, without calling ascii_check.
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same screening as txtunitinput_KeyPress. Each box below repeats it, so a change to the
    ''' ranges has to be made in every handler.
    ''' </summary>
    Private Sub txt_chem_4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_chem_4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txt_chem_3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_chem_3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txt_chem_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_chem_2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub txt_chem_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_chem_1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same screening as txtunitinput_KeyPress, repeated per equation box.
    ''' </summary>
    Private Sub textbox_equ1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ2.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ3.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ4.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ7.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ8_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ8.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ9_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ9.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub textbox_equ10_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_equ10.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same screening as txtunitinput_KeyPress.
    ''' </summary>
    Private Sub tbox_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tbox_1.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 32 To 44, 47, 58 To 62, 64 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
