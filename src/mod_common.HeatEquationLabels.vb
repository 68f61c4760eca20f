' Solves simple three-term relations and labels the equation inputs on the main form. sf3 and sd3
' each find which of the first three equation text boxes holds "?", take that slot as the unknown,
' and compute it from the other two values into the shared sum1. heat_eq takes an equation number,
' fills label captions for that equation's inputs, and calls equations_text_true with how many
' inputs the equation uses. In every case of heat_eq, that count equals the number of labels the
' case sets.
Option Strict Off
Option Explicit On
Partial Module mod_common
	
	
	''' <summary>
	''' Solves first = second × third for whichever slot is marked "?", writing the answer to sum1;
	''' val3 to val5 play no part in the result.
	''' </summary>
	Public Sub sf3(Optional ByVal val0 As Double = 1, Optional ByVal val1 As Double = 1, Optional ByVal val2 As Double = 1, Optional ByVal val3 As Double = 1, Optional ByVal val4 As Double = 1, Optional ByVal val5 As Double = 1)
		
		' No Exit Sub comes before the label, so error_pro runs after a normal pass as well as
		' after an error.
		On Error GoTo error_handler
		With MainForm.DefInstance
			' The checks run in order from equ1 to equ3, so if more than one box holds "?", the
			' earliest one decides the formula. If none holds "?", sum1 keeps its old value.
			If .TextBox_equ1.Text = "?" Then
				' Unknown first term: the product of the other two, e.g. val1 = 3 and val2 = 4
				' give sum1 = 12. The result passes through CStr and back through CDbl before it
				' is stored.
				sum1 = CDbl(CStr(CDbl(val1) * val2))
			ElseIf .TextBox_equ2.Text = "?" Then 
				' Unknown second term: val0 divided by val2, e.g. 12 / 4 = 3.
				sum1 = CDbl(CStr(val0 / val2))
			ElseIf .TextBox_equ3.Text = "?" Then 
				' Unknown third term: val0 divided by val1, e.g. 12 / 3 = 4.
				sum1 = CDbl(CStr(val0 / val1))
			End If
		End With
error_handler: 
		error_pro()
	End Sub
	
	''' <summary>
	''' Solves first = second ÷ third for whichever slot is marked "?", using the same slot order
	''' and sum1 output as sf3.
	''' </summary>
	Public Sub sd3(Optional ByVal val0 As Double = 1, Optional ByVal val1 As Double = 1, Optional ByVal val2 As Double = 1, Optional ByVal val3 As Double = 1, Optional ByVal val4 As Double = 1, Optional ByVal val5 As Double = 1)
		
		' As in sf3, control falls through into the label, so error_pro also runs on success.
		On Error GoTo error_handler
		With MainForm.DefInstance
			If .TextBox_equ1.Text = "?" Then
				' Unknown first term: the quotient val1 / val2, e.g. 10 / 2 = 5.
				sum1 = CDbl(CStr(val1 / val2))
			ElseIf .TextBox_equ2.Text = "?" Then 
				' Unknown dividend: val0 × val2, e.g. 5 × 2 = 10.
				sum1 = CDbl(CStr(CDbl(val0) * val2))
			ElseIf .TextBox_equ3.Text = "?" Then 
				' Unknown divisor: val1 / val0, e.g. 10 / 5 = 2.
				sum1 = CDbl(CStr(val1 / val0))
			End If
		End With
error_handler: 
		error_pro()
	End Sub
	
	''' <summary>
	''' Sets the input captions for equation number heq. Numbers outside 1 to 47 still change
	''' filename but leave all labels as they were.
	''' </summary>
	Public Sub heat_eq(ByVal heq As Integer)
		
		' Set before the Select, so the same value applies whichever equation is chosen.
		filename = "\picclear.wmf"
		With MainForm.DefInstance
			' Each case writes captions only for the first n labels and passes the same n to
			' equations_text_true. Labels past n are not written here, so they keep any text from
			' an earlier call.
			Select Case heq
				' The cases are listed in no numeric order, and the equations_text_true call
				' sometimes comes before the label assignments and sometimes after. Inside a case,
				' that order does not affect which captions end up set.
				Case 47
					equations_text_true(3)
					.Lab_equs1.Text = "COPc="
					.Lab_equs2.Text = "Tc="
					.Lab_equs3.Text = "Th="
				Case 46
					equations_text_true(4)
					.Lab_equs1.Text = "COP="
					.Lab_equs2.Text = "h2 ="
					.Lab_equs3.Text = "h3 ="
					.Lab_equs4.Text = "h1 ="
				Case 45
					.Lab_equs1.Text = "COP="
					.Lab_equs2.Text = "Qout="
					.Lab_equs3.Text = "w ="
					equations_text_true(3)
				Case 44
					equations_text_true(3)
					.Lab_equs1.Text = "COPc="
					.Lab_equs2.Text = "Th ="
					.Lab_equs3.Text = "Tc ="
				Case 43
					.Lab_equs1.Text = "COP="
					.Lab_equs2.Text = "h1 ="
					.Lab_equs3.Text = "h4 ="
					.Lab_equs4.Text = "h2 ="
					equations_text_true(4)
				Case 42
					.Lab_equs1.Text = "COP="
					.Lab_equs2.Text = "Re ="
					.Lab_equs3.Text = "w ="
					equations_text_true(3)
				Case 41
					.Lab_equs1.Text = "w ="
					.Lab_equs2.Text = "h2 ="
					.Lab_equs3.Text = "h1="
					equations_text_true(3)
				Case 40
					.Lab_equs1.Text = "Qout="
					.Lab_equs2.Text = "h2 ="
					.Lab_equs3.Text = "h3="
					equations_text_true(3)
				Case 39
					.Lab_equs1.Text = "Ref ="
					.Lab_equs2.Text = "h1 ="
					.Lab_equs3.Text = "h4="
					equations_text_true(3)
				Case 38
					.Lab_equs1.Text = "v ="
					.Lab_equs2.Text = "x ="
					.Lab_equs3.Text = "vg="
					equations_text_true(3)
				Case 37
					.Lab_equs1.Text = "h ="
					.Lab_equs2.Text = "hf ="
					.Lab_equs3.Text = "x ="
					.Lab_equs4.Text = "hfg="
					equations_text_true(4)
				Case 36
					.Lab_equs1.Text = "hg ="
					.Lab_equs2.Text = "hf ="
					.Lab_equs3.Text = "hfg="
					equations_text_true(3)
				Case 35
					.Lab_equs1.Text = "Q ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "h2 ="
					.Lab_equs4.Text = "h1 ="
					equations_text_true(4)
				Case 34
					.Lab_equs1.Text = "bi ="
					.Lab_equs2.Text = "h ="
					.Lab_equs3.Text = "s ="
					.Lab_equs4.Text = "k ="
					equations_text_true(4)
				Case 33
					.Lab_equs1.Text = "fo ="
					.Lab_equs2.Text = "af ="
					.Lab_equs3.Text = "tf ="
					.Lab_equs4.Text = "s ="
					equations_text_true(4)
				Case 32
					.Lab_equs1.Text = "sc ="
					.Lab_equs2.Text = "v ="
					.Lab_equs3.Text = "D ="
					equations_text_true(3)
				Case 31
					.Lab_equs1.Text = "st ="
					.Lab_equs2.Text = "h ="
					.Lab_equs3.Text = "d ="
					.Lab_equs4.Text = "cp ="
					.Lab_equs5.Text = "u ="
					equations_text_true(5)
				Case 30
					.Lab_equs1.Text = "sh ="
					.Lab_equs2.Text = "hd ="
					.Lab_equs3.Text = "x ="
					.Lab_equs4.Text = "D ="
					equations_text_true(4)
				Case 29
					.Lab_equs1.Text = "le ="
					.Lab_equs2.Text = "ai ="
					.Lab_equs3.Text = "D ="
					equations_text_true(3)
				Case 28
					.Lab_equs1.Text = "kn ="
					.Lab_equs2.Text = "y ="
					.Lab_equs3.Text = "l ="
					equations_text_true(3)
				Case 27
					.Lab_equs1.Text = "ai ="
					.Lab_equs2.Text = "k ="
					.Lab_equs3.Text = "p ="
					.Lab_equs4.Text = "c ="
					equations_text_true(4)
				Case 26
					.Lab_equs1.Text = "Mv ="
					.Lab_equs2.Text = "mf ="
					.Lab_equs3.Text = "A ="
					equations_text_true(3)
				' The labels are assigned out of order, as 1, 3, 5, 2, 4, but all five are set
				' before the count of 5 is passed.
				Case 1
					.Lab_equs1.Text = "P ="
					.Lab_equs3.Text = "V ="
					.Lab_equs5.Text = "n ="
					.Lab_equs2.Text = "T ="
					.Lab_equs4.Text = "R ="
					equations_text_true(5)
				Case 2
					.Lab_equs1.Text = "D ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "v ="
					equations_text_true(3)
				Case 3
					.Lab_equs1.Text = "n ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "Mr ="
					equations_text_true(3)
				Case 4
					.Lab_equs1.Text = "ci ="
					.Lab_equs2.Text = "n ="
					.Lab_equs3.Text = "vi ="
					equations_text_true(3)
				Case 5
					.Lab_equs1.Text = "Qc ="
					.Lab_equs2.Text = "I ="
					.Lab_equs3.Text = "t ="
					equations_text_true(3)
				Case 6
					.Lab_equs1.Text = "P ="
					.Lab_equs2.Text = "F ="
					.Lab_equs3.Text = "A ="
					equations_text_true(3)
				Case 7
					.Lab_equs1.Text = "W ="
					.Lab_equs2.Text = "p ="
					.Lab_equs3.Text = "V ="
					equations_text_true(3)
				Case 8
					.Lab_equs1.Text = "Q ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "c ="
					.Lab_equs4.Text = "T1 ="
					.Lab_equs5.Text = "T2 ="
					equations_text_true(5)
				Case 9
					.Lab_equs1.Text = "Q ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "L ="
					equations_text_true(3)
				Case 10
					.Lab_equs1.Text = "Vol ="
					.Lab_equs2.Text = "v ="
					.Lab_equs3.Text = "A ="
					equations_text_true(3)
				Case 11
					.Lab_equs1.Text = "M ="
					.Lab_equs2.Text = "v ="
					.Lab_equs3.Text = "A ="
					.Lab_equs4.Text = "D ="
					equations_text_true(4)
				Case 12
					.Lab_equs1.Text = "q ="
					.Lab_equs2.Text = "U ="
					.Lab_equs3.Text = "A ="
					.Lab_equs4.Text = "T1 ="
					.Lab_equs5.Text = "T2 ="
					equations_text_true(5)
				Case 13
					.Lab_equs1.Text = "q ="
					.Lab_equs2.Text = "h ="
					.Lab_equs3.Text = "A ="
					.Lab_equs4.Text = "T1 ="
					.Lab_equs5.Text = "T2 ="
					equations_text_true(5)
				Case 14
					.Lab_equs1.Text = "Pr ="
					.Lab_equs2.Text = "u ="
					.Lab_equs3.Text = "cp ="
					.Lab_equs4.Text = "k ="
					equations_text_true(4)
				Case 15
					.Lab_equs1.Text = "U ="
					.Lab_equs2.Text = "hi ="
					.Lab_equs3.Text = "x ="
					.Lab_equs4.Text = "k ="
					.Lab_equs5.Text = "ho ="
					equations_text_true(5)
				Case 16
					.Lab_equs1.Text = "Re ="
					.Lab_equs2.Text = "v ="
					.Lab_equs3.Text = "l ="
					.Lab_equs4.Text = "D ="
					.Lab_equs5.Text = "u ="
					equations_text_true(5)
				Case 17
					.Lab_equs1.Text = "Nu ="
					.Lab_equs2.Text = "h ="
					.Lab_equs3.Text = "l ="
					.Lab_equs4.Text = "k ="
					equations_text_true(4)
				Case 18
					.Lab_equs1.Text = "P1 ="
					.Lab_equs2.Text = "T1 ="
					.Lab_equs3.Text = "P2 ="
					.Lab_equs4.Text = "T2 ="
					equations_text_true(4)
				Case 19
					.Lab_equs1.Text = "V1 ="
					.Lab_equs2.Text = "T1 ="
					.Lab_equs3.Text = "V2 ="
					.Lab_equs4.Text = "T2 ="
					equations_text_true(4)
				Case 20
					.Lab_equs1.Text = "Q ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "cp ="
					.Lab_equs4.Text = "T1 ="
					.Lab_equs5.Text = "T2 ="
					equations_text_true(5)
				Case 21
					.Lab_equs1.Text = "Q ="
					.Lab_equs2.Text = "m ="
					.Lab_equs3.Text = "cv ="
					.Lab_equs4.Text = "T1 ="
					.Lab_equs5.Text = "T2 ="
					equations_text_true(5)
				Case 22
					.Lab_equs1.Text = "R ="
					.Lab_equs2.Text = "cp ="
					.Lab_equs3.Text = "cv ="
					equations_text_true(3)
				Case 23
					.Lab_equs1.Text = "P1 ="
					.Lab_equs2.Text = "V1 ="
					.Lab_equs3.Text = "P2 ="
					.Lab_equs4.Text = "V2 ="
					equations_text_true(4)
					
				Case 24
					.Lab_equs1.Text = "P1 ="
					.Lab_equs2.Text = "V1 ="
					.Lab_equs3.Text = "P2 ="
					.Lab_equs4.Text = "V2 ="
					.Lab_equs5.Text = "n ="
					equations_text_true(5)
				' This is the last case in the list. It sets three captions, just like case 22
				' does.
				Case 25
					.Lab_equs1.Text = "y ="
					.Lab_equs2.Text = "cp ="
					.Lab_equs3.Text = "cv ="
					equations_text_true(3)
					
			End Select
		End With
	End Sub
End Module
