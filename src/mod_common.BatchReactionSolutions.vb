' Solves one unknown of a chosen circuit formula and stores the answer in sum1. ft picks the
' formula, and the main form's equation text boxes are checked in order for the one that holds
' "?". The matching rearrangement is then computed from val0 to val4, where val0 goes with the
' first box, val1 with the second, and so on. Each result passes through CStr and back through
' CDbl before it is assigned. Any runtime error is routed to error_pro.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module mod_common
	''' <summary>
	''' The defaults of 1 leave unused operands neutral in products and quotients. The default ft of
	''' 1 matches no Case, so the call then leaves sum1 unchanged.
	''' </summary>
	Public Sub reactans(Optional ByVal ft As Byte = 1, Optional ByVal val0 As Double = 1, Optional ByVal val1 As Double = 1, Optional ByVal val2 As Double = 1, Optional ByVal val3 As Double = 1, Optional ByVal val4 As Double = 1)
		'ft - formula type
		'val0 - val4 - values
		'This function calculates the reactance for different type of elements of electric circuits
		'depending on the choise of the formula
		
		On Error GoTo error_proc
		
		Dim ref_to_mainform As WindowsApplication4.MainForm
		
		' The text boxes are read from the form's shared default instance, so they must already
		' hold the user's equation layout before this is called.
		ref_to_mainform = WindowsApplication4.MainForm.DefInstance
		
		' Inside each Case, the ElseIf chain solves only the lowest-numbered box holding exactly
		' "?". If no box holds "?", sum1 keeps its previous value.
		Select Case ft
			Case 160 ' series resonance of the circuits
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' For example, val1 = 2 and val2 = 3 give sum1 = 6, and the other branches
					' invert this same relation, val0 = val1 * val2.
					sum1 = CDbl(CStr(val1 * val2))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / val2))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / val1))
				End If
			Case 161 ' parallel resonance of the circuits
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' For example, val1 = 4 and val2 = 0.25 give 3. The third branch recovers val2
					' from these, since -(3 / 4 - 1) = 0.25.
					sum1 = CDbl(CStr(val1 * (1 - val2)))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / (1 - val2)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(-(val0 / val1 - 1)))
				End If
			Case 162 ' double loop
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' Subtracting -val2 * val3 is the same as adding val2 * val3. So val1 = 2,
					' val2 = 1 and val3 = 3 give 2 * 4 = 8, and the third branch returns (8 / 2 -
					' 1) / 3 = 1.
					sum1 = CDbl(CStr(val1 * (1 - (-val2 * val3))))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / (1 - (-val2 * val3))))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr((val0 / val1 - 1) / val3))
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr((val0 / val1 - 1) / val2))
				End If
			Case 163 ' number of puffed cathodes (scheme b)
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' Cases 169 and 170 use this same relation, val0 = val1 / val2.
					sum1 = CDbl(CStr(val1 / val2))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * val2))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / val0))
				End If
			Case 164 ' number of puffed cathodes (scheme a)
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 * (1 - val2) / (val3 * (1 - (-val4 * val2)))))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val3 * (1 - (-val4 * val2))) / (1 - val2)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					' This unknown has no rearrangement here, so the user is told and the routine
					' returns with sum1 untouched.
					MsgBox("Xa is not solved for.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
					Exit Sub
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (1 - val2 / (val0 * (1 - (-val4 * val2))))))
				ElseIf ref_to_mainform.TextBox_equ5.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (1 - val2 / (val0 * val3 - 1) / val2)))
				End If
			Case 165 ' inductive reactance parallel connection with the capacity
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 * (1 - val2) / (1 - (-val3 * val2))))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / ((1 - val2) / (1 - (-val3 * val2)))))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					MsgBox("Xa is not solved for.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information)
					Exit Sub
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (1 - val2 / val0 - 1) / val2))
				End If
			Case 166 ' u-shaped connection scheme 
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 * (1 - val2)))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / (1 - val2)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(-(val0 / val1 - 1)))
				End If
			Case 167 ' reactance of transducer (primary magnetization curve section) scheme a
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' Case 168 repeats this relation. For example, val1 = 6, val2 = 2 and val3 = 3
					' give 4, and the fourth branch returns 6 * 2 / 4 = 3.
					sum1 = CDbl(CStr(val1 * (val2 / val3)))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val3 / val2)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val3 / val1)))
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (val2 / val0)))
				End If
			Case 168 ' reactance of transducer (middle magnetization curve section) scheme a
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 * (val2 / val3)))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val3 / val2)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val3 / val1)))
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (val2 / val0)))
				End If
			Case 169 ' reactance of transducer(primary magnetization curve section) scheme b
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 / val2))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * val2))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / val0))
				End If
			Case 170 ' reactance of transducer(middle magnetization curve section) scheme b
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					sum1 = CDbl(CStr(val1 / val2))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * val2))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / val0))
				End If
			Case 171 ' reactance of the magneto-amplifier
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' For example, val1 = 12, val2 = 2, val3 = 1 and val4 = 2 give 12 / (2 * 3) =
					' 2.
					sum1 = CDbl(CStr(val1 / (val2 * (1 - (-val3 * val4)))))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 * (val2 * (1 - (-val3 * val4)))))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / (val0 * (1 - (-val3 * val4)))))
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / (val0 * val2 - 1) / val4))
				ElseIf ref_to_mainform.TextBox_equ5.Text = "?" Then 
					sum1 = CDbl(CStr(val1 / (val0 * val2 - 1) / val3))
				End If
			Case 172 'open cotractor
				If ref_to_mainform.TextBox_equ1.Text = "?" Then
					' val1 = 2, val2 = 5, val3 = 2 and val4 = 3 give 2 * (5 - 2) / 3 = 2.
					sum1 = CDbl(CStr(val1 * (val2 - val3) / val4))
				ElseIf ref_to_mainform.TextBox_equ2.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / (val2 - val3 / val4)))
				ElseIf ref_to_mainform.TextBox_equ3.Text = "?" Then 
					sum1 = CDbl(CStr(val0 / val1 * (val4 - -val3)))
				ElseIf ref_to_mainform.TextBox_equ4.Text = "?" Then 
					sum1 = CDbl(CStr(-(val0 / val1 * (val4 - -val2))))
				ElseIf ref_to_mainform.TextBox_equ5.Text = "?" Then 
					sum1 = CDbl(CStr(val1 * (val2 - val3 / val0)))
				End If
		End Select
		' The early Exit Sub paths and the error path skip this line. The variable is local, so
		' its lifetime ends with the call in any case.
		ref_to_mainform = Nothing
		Exit Sub
' The form lookup, an arithmetic step or the string round trip can each raise an error, and any of
' them jumps here. Because the failing assignment never completes, sum1 keeps its earlier value.
error_proc: 
		Call error_pro()
	End Sub
End Module
