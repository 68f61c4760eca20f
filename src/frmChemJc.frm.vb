Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Signed-number filter, shared by the _stream_info boxes, ch1m to ch3m and the txt_f, txt_a
	''' and txt_x boxes. The listed codes leave out 45 ('-'), 46 ('.') and the digits 48 to 57, so a
	''' value such as -0.25 types through without reaching ascii_check.
	''' </summary>
	Private Sub _stream_info_3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_3.KeyPress
		' Asc turns the key into a number so the ranges below can test it. Backspace (8) and Enter
		' (13) are below 32 and match no case, so editing keys are never sent to the check.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' The match is on the numeric code, so a space (32) or a comma (44) lands in 32 To 44 and
		' goes to the check; a value typed with spaces or thousands separators loses those
		' characters.
		Select Case KeyAscii
			' Every code in these ranges is a printable non-numeric character. For example, 'a' is
			' 97 and falls in 64 To 126. Keep this list the same in every handler of this kind so
			' those boxes all accept the same characters.
			Case 47, 32 To 44, 58 To 62, 64 To 126
				' ascii_check takes no arguments, so it is given neither the key nor the box.
				' Which keys reach it is decided only by the ranges above.
				Call ascii_check()
				' KeyAscii is a local copy, so zeroing it changes nothing in eventArgs; it is only
				' the flag read by the If below. A key whose code is already 0, the null
				' character, skips ascii_check yet is still swallowed by that If.
				KeyAscii = 0
		End Select
		' Setting Handled to True keeps the character out of the box. When this test is false, the
		' key is inserted as typed.
		If KeyAscii = 0 Then
			' ascii_check has returned before this runs, so whatever it does happens while the
			' rejected character is still pending, before the box is told to drop it.
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace for this copy of the signed filter: '5' gives 53, which lies between 48 and 57,
	''' matches no case, leaves KeyAscii at 53 and is inserted.
	''' </summary>
	Private Sub _stream_info_4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_4.KeyPress
		' Only typed characters reach KeyPress. Text assigned to the box from code raises no
		' KeyPress, so a value loaded that way is never filtered here.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' 'e' is 101, inside 64 To 126, so exponent forms such as 1e5 cannot be typed; '+' is
			' 43, inside 32 To 44, so an explicit plus sign goes to the check too.
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		' Any code above 126 falls in no case, keeps its value and so reaches this test unchanged;
		' such a character is inserted just as a digit would be.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The three _stream_info handlers hold identical lists; a range changed in one belongs in the
	''' other two, or the boxes stop agreeing on what a signed value may contain.
	''' </summary>
	Private Sub _stream_info_5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _stream_info_5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' 47 is listed on its own because '/' sits between '.' (46) and '0' (48), outside
			' every range; it keeps a fraction such as 1/2 from typing through.
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		' Escape (27) and the other codes under 32 match no case, keep a nonzero value and are not
		' marked Handled, so the box receives them as usual.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Unsigned-number filter, used by the remaining boxes. Here 32 To 45 takes in the minus sign,
	''' so only the digits 48 to 57 and the point 46 pass without ascii_check. A value such as 1.5
	''' types through, but the '-' of -1.5 goes to the check.
	''' </summary>
	Private Sub fstreams_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles fstreams.KeyPress
		' The unsigned filter is repeated verbatim in every handler from here through cmol and
		' again in ch1mw to ccon; each box's rule lives in its own copy.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' Unlike the signed filter, 58 To 126 is one unbroken block, so every letter and
			' symbol above '9' goes to the check.
			Case 47, 32 To 45, 58 To 126
				' Trace for typing -1.5 here: '-' (45) reaches this call and is dropped, then '1',
				' '.' and '5' are inserted, so the box ends up holding 1.5 rather than refusing
				' the whole entry.
				Call ascii_check()
				KeyAscii = 0
		End Select
		' Each key is judged alone, without reading the text already in the box, so neither the
		' count nor the position of '.' is limited; 1.2.3 is accepted key by key.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Same list as fstreams. A minus typed here reaches ascii_check, while the same key typed into
	''' a _stream_info box is inserted.
	''' </summary>
	Private Sub pstreams_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pstreams.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			' ':' (58) opens the upper block and '~' (126) closes it, so both cases of letters and
			' every symbol between them go to the check.
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Because 45 is inside 32 To 45, a negative value cannot be keyed into pchange; only digits
	''' and '.' get through.
	''' </summary>
	Private Sub pchange_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles pchange.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' A value such as 12 types through, and so does 1.5, since 46 is left out as well; no case
	''' tells a whole number from a decimal.
	''' </summary>
	Private Sub ncomp_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ncomp.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' eventSender is never read, so the outcome depends only on the key, never on which box raised
	''' the event.
	''' </summary>
	Private Sub text4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' _Text5_1 and _Text5_2 have separate handlers with the same list; each can be changed alone,
	''' which would give the pair different rules.
	''' </summary>
	Private Sub _text5_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _Text5_1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace for _Text5_2: typing 7x keeps 7 and drops 'x' (120), which sits in 58 To 126.
	''' </summary>
	Private Sub _text5_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _Text5_2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' A minus typed here is dropped, so a value below zero cannot be typed into Temp_change; a
	''' leading '.' as in .5 still passes.
	''' </summary>
	Private Sub temp_change_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Temp_change.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Space (32) is the first code of 32 To 45, so spaces before, inside or after a number are
	''' refused in R_flux.
	''' </summary>
	Private Sub r_flux_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles R_flux.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Backspace (8) is below 32 and matches no case, so deleting characters in Rel_vol works
	''' normally.
	''' </summary>
	Private Sub rel_vol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Rel_vol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace: '%' is 37, inside 32 To 45, so typing 50% keeps 50 and sends the '%' to ascii_check.
	''' </summary>
	Private Sub rel_strip_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles rel_strip.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' '0' (48) and '9' (57) sit just above 47 and just below 58, the edges of the listed ranges,
	''' so every digit is inserted in f_text.
	''' </summary>
	Private Sub f_text_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles f_text.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' tops_text and bots_text carry the same unsigned list; a change meant for both has to be made
	''' in each.
	''' </summary>
	Private Sub tops_text_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles tops_text.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace for bots_text: typing 3,5 keeps 3, sends ',' (44) to the check and keeps 5, leaving 35
	''' in the box.
	''' </summary>
	Private Sub bots_text_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles bots_text.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' _data_1_0 to _data_1_3 each need their own handler because a Handles clause here names a
	''' single control. A new box in that set gets no filtering until it is added to a handler.
	''' </summary>
	Private Sub _data_1_0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _data_1_0.KeyPress
		' Unsigned list, unlike the _stream_info boxes, so a minus in any of _data_1_0 to
		' _data_1_3 is sent to ascii_check.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub _data_1_1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _data_1_1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace: typing 2.0E-3 in _data_1_2 keeps 2.0 and 3 and drops 'E' (69) and '-' (45), leaving
	''' 2.03 in the box.
	''' </summary>
	Private Sub _data_1_2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _data_1_2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub _data_1_3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _data_1_3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' amol, bmol and cmol share this list; ascii_check runs once per rejected key, so holding a
	''' letter down calls it again on every repeat.
	''' </summary>
	Private Sub amol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles amol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub bmol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles bmol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub cmol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cmol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' This handler has no Handles clause, so it runs only for a control subscribed to it with
	''' AddHandler. Changing its name or signature means changing that subscription too.
	''' </summary>
	Private Sub ch1m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		' ch1m to ch3m use the signed list even though they sit beside ch1mw to ch3mw, which use
		' the unsigned one, so '-' (45) is inserted here but sent to the check in the ch1mw to
		' ch3mw handlers.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' AddHandler can attach this method only to an event whose delegate takes (Object,
	''' KeyPressEventArgs), as KeyPressEventHandler does.
	''' </summary>
	Private Sub ch2m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace in ch3m: typing -0.5 inserts all four keys, since 45, 48, 46 and 53 each fall outside
	''' the listed ranges.
	''' </summary>
	Private Sub ch3m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' ch1mw to ch3mw and acon to ccon use the unsigned filter, while ch1m to ch3m use the signed
	''' one. Like those, they have no Handles clause and fire only when attached with AddHandler.
	''' </summary>
	Private Sub ch1mw_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		' Trace in ch1mw: typing -0.5 keeps 0.5; only the '-' (45) falls in 32 To 45 and is sent
		' to the check.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub ch2mw_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub ch3mw_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' acon to ccon use the same unsigned list as ch1mw to ch3mw, so '.' is allowed and a decimal
	''' such as 0.25 types through.
	''' </summary>
	Private Sub acon_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub bcon_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace in ccon: typing 1.0 keeps all three keys, while typing a1 keeps only 1 because 'a'
	''' (97) is in 58 To 126.
	''' </summary>
	Private Sub ccon_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs)
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 45, 58 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' The txt_f, txt_a and txt_x boxes share the signed filter. Changing one handler's case list
	''' without the others makes the six boxes in a group accept different input.
	''' </summary>
	Private Sub txt_f1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f1.KeyPress
		' Trace in txt_f1: '!' (33) falls in 32 To 44, '<' (60) in 58 To 62 and 'z' (122) in 64 To
		' 126, so each is dropped after the check.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_f2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_f3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_f4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace in txt_f5: '.' (46) sits between 44 and 47, so it matches no case and a point is
	''' inserted anywhere it is typed.
	''' </summary>
	Private Sub txt_f5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_f6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_f6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' txt_a1 to txt_a6 repeat the txt_f list; a minus and a point both pass, so -3.5 types through
	''' whole.
	''' </summary>
	Private Sub txt_a1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_a2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_a3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_a4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_a5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_a6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_a6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' Trace in txt_x1: typing 1/4 keeps 1 and 4 and drops '/', because 47 is matched by its own
	''' case, leaving 14.
	''' </summary>
	Private Sub txt_x1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_x2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x2.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_x3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x3.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_x4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x4.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Private Sub txt_x5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x5.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	''' <summary>
	''' txt_x6 is the last handler; its list matches txt_x1 to txt_x5 and the txt_f and txt_a
	''' groups.
	''' </summary>
	Private Sub txt_x6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txt_x6.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case 47, 32 To 44, 58 To 62, 64 To 126
				Call ascii_check()
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
End Class
