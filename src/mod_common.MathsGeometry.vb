' Solves one chosen unknown in a family of coordinate-geometry formulas picked by an index,
' reading operands from the shared values q0 to q4 and writing the answer to the shared sum1. The
' unknown is whichever TextBox_equ box on the main form holds a literal "?". The operand in the
' same position is the one left out: equ1 pairs with q0, equ2 with q1, and so on. Callers fill q0
' to q4 before the call and read sum1 afterwards, or strans1 for one branch of case 15.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Module mod_common
	
	
	''' <summary>
	''' intmathder selects the formula; a value outside 0 to 19 matches no case, so nothing is
	''' computed.
	''' </summary>
	Public Sub maths_geo(ByVal intmathder As Integer)
		On Error GoTo err_renamed
		
		With MainForm.DefInstance
			
			Select Case intmathder
				Case 0
					' Boxes are tested in order, so if several hold "?" only the first is solved;
					' if none does, sum1 keeps its previous value.
					If .TextBox_equ1.Text = "?" Then
						' Example: q1 = 2, q2 = 3 and q3 = 4 give 2 * 3 + 4 = 10; the branches
						' below invert this, so the second box gets (10 - 4) / 3 = 2.
						sum1 = Val(q1) * Val(q2) + Val(q3)
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = (Val(q0) - Val(q3)) / Val(q2)
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = (Val(q0) - Val(q3)) / Val(q1)
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 = Val(q0) - Val(q1) * Val(q2)
					End If
				Case 1
					If .TextBox_equ1.Text = "?" Then
						' Val turns unparsable text into 0 and returns a Double, so equal q3 and
						' q4 make this a floating division by zero that yields Infinity or NaN
						' rather than raising an error.
						sum1 = (Val(q1) - Val(q2)) / (Val(q3) - Val(q4))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Val(q2) + Val(q0) * (Val(q3) - Val(q4))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Val(q1) - Val(q0) * (Val(q3) - Val(q4))
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 = Val(q4) + (Val(q1) - Val(q2)) / Val(q0)
					ElseIf .TextBox_equ5.Text = "?" Then 
						sum1 = Val(q3) - (Val(q1) - Val(q2)) / Val(q0)
					End If
				Case 2
					If .TextBox_equ1.Text = "?" Then
						sum1 = Math.Tan(Val(q1))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Atan(Val(q0))
					End If
				Case 3
					If .TextBox_equ1.Text = "?" Then
						' Negative reciprocal: q1 = 2 gives -0.5, and the same formula serves both
						' directions.
						sum1 =  - 1 / (Val(q1))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = - 1 / Val(q0)
					End If
				Case 4
					If .TextBox_equ1.Text = "?" Then
						' Points (1, 2) and (4, 6), entered as q1 = 1, q2 = 4, q3 = 2 and q4 = 6,
						' give sqrt(9 + 16) = 5.
						sum1 = Math.Sqrt(Math.Pow((Val(q1) - Val(q2)), 2) + Math.Pow((Val(q3) - Val(q4)), 2))
					ElseIf .TextBox_equ2.Text = "?" Then 
						' These positions are not solved; the branches only warn and leave sum1 as
						' it was.
						MsgBox("Only the distance can be determined", MsgBoxStyle.Exclamation, "Maths")
					ElseIf .TextBox_equ3.Text = "?" Then 
						MsgBox("Only the distance can be determined", MsgBoxStyle.Exclamation, "Maths")
					ElseIf .TextBox_equ4.Text = "?" Then 
						MsgBox("Only the distance can be determined", MsgBoxStyle.Exclamation, "Maths")
					ElseIf .TextBox_equ5.Text = "?" Then 
						MsgBox("Only the distance can be determined", MsgBoxStyle.Exclamation, "Maths")
					End If
				Case 5
					If .TextBox_equ1.Text = "?" Then
						' Average of q1 and q2, so 2 and 8 give 5; the other branches recover one
						' endpoint as 2 * q0 minus the other endpoint, and case 6 repeats these
						' formulas.
						sum1 = (Val(q1) + Val(q2)) / 2
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Val(q0) * 2 - Val(q2)
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Val(q0) * 2 - Val(q1)
					End If
				Case 6
					If .TextBox_equ1.Text = "?" Then
						sum1 = (Val(q1) + Val(q2)) / 2
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Val(q0) * 2 - Val(q2)
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Val(q0) * 2 - Val(q1)
					End If
				Case 7
					If .TextBox_equ1.Text = "?" Then
						sum1 = (Val(q1) - Val(q2)) / (Val(q3) - Val(q4))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Val(q0) * (Val(q3) - Val(q4)) + Val(q2)
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 =  - (Val(q0) * (Val(q3) - Val(q4))) + Val(q1)
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 = (Val(q1) - Val(q2)) / Val(q0) + Val(q4)
					ElseIf .TextBox_equ5.Text = "?" Then 
						sum1 =  - ((Val(q1) - Val(q2)) / Val(q0)) + Val(q3)
					End If
				Case 8
					If .TextBox_equ1.Text = "?" Then
						' Math.Atan returns radians, so q1 = 1 and q2 = 0 give atan(1), about
						' 0.785.
						sum1 = Math.Atan((Val(q1) - Val(q2)) / (1 + Val(q1) * Val(q2)))
					ElseIf .TextBox_equ2.Text = "?" Then 
						MsgBox("m2, not solved for !")
					ElseIf .TextBox_equ3.Text = "?" Then 
						MsgBox("m1, not solved for !")
					End If
				Case 9
					If .TextBox_equ1.Text = "?" Then
						MsgBox("Only a,b,c are solved for !")
					ElseIf .TextBox_equ2.Text = "?" Then 
						MsgBox("Only a,b,c are solved for !")
					ElseIf .TextBox_equ3.Text = "?" Then 
						' These branches rearrange q0² + q1² + q2*q0 + q3*q1 + q4 = 0 for q2, q3
						' or q4; the first two divide by q0 or q1 respectively.
						sum1 = ( - 1 * Math.Pow(Val(q0), 2) - Math.Pow(Val(q1), 2) - Val(q3) * Val(q1) - Val(q4)) / Val(q0)
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 = ( - 1 * Math.Pow(Val(q0), 2) - Math.Pow(Val(q1), 2) - Val(q2) * Val(q0) - Val(q4)) / Val(q1)
					ElseIf .TextBox_equ5.Text = "?" Then 
						sum1 =  - Math.Pow(Val(q0), 2) - Math.Pow(Val(q1), 2) - Val(q2) * Val(q0) - Val(q3) * Val(q1)
					End If
				Case 10
					If .TextBox_equ1.Text = "?" Then
						' Math.Sqrt of a negative sum returns NaN, which reaches sum1 without an
						' error.
						sum1 = Math.Sqrt(Math.Pow(Val(q1), 2) + Math.Pow(Val(q2), 2) - Val(q3))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt(Math.Pow(Val(q0), 2) - Math.Pow(Val(q2), 2) + Val(q3))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Sqrt(Math.Pow(Val(q0), 2) - Math.Pow(Val(q1), 2) + Val(q3))
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 =  - Math.Pow(Val(q0), 2) + Math.Pow(Val(q1), 2) + Math.Pow(Val(q2), 2)
					End If
				Case 11
					If .TextBox_equ1.Text = "?" Then
						' Cases 11 and 12 share the relation q1 = -2 * q0.
						sum1 =  - Val(q1) / 2
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = -2 * Val(q0)
					End If
				Case 12
					If .TextBox_equ1.Text = "?" Then
						sum1 =  - Val(q1) / 2
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = -2 * Val(q0)
					End If
				Case 13
					If .TextBox_equ1.Text = "?" Then
						' Rearrangements of q0² = (1 + q3²/q2²) * q1²; q1 = 3, q2 = 4 and q3 = 4
						' give sqrt(2 * 9), about 4.24.
						sum1 = Math.Sqrt(((1 + Math.Pow(Val(q3), 2) / Math.Pow(Val(q2), 2)) * Math.Pow(Val(q1), 2)))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q0), 2) / (1 + Math.Pow(Val(q3), 2) / Math.Pow(Val(q2), 2))))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q3), 2) / (-1 + Math.Pow(Val(q0), 2) / Math.Pow(Val(q1), 2))))
					ElseIf .TextBox_equ4.Text = "?" Then 
						sum1 = Math.Sqrt(((-1 + Math.Pow(Val(q0), 2) / Math.Pow(Val(q1), 2)) * Math.Pow(Val(q2), 2)))
					End If
				Case 14
					If .TextBox_equ1.Text = "?" Then
						' Uses q0² = q1² + q2², so 3 and 4 give 5.
						sum1 = Math.Sqrt((Math.Pow(Val(q1), 2) + Math.Pow(Val(q2), 2)))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q0), 2) - Math.Pow(Val(q2), 2)))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q0), 2) - Math.Pow(Val(q1), 2)))
					End If
				Case 15
					If .TextBox_equ1.Text = "?" Then
						' This branch writes text to strans1 instead of sum1, putting "+-" in
						' front of the angle in radians.
						strans1 = "+-" & Math.Atan(Val(q1) / Val(q2))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Val(q2) * Math.Tan(q0)
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Val(q1) / Math.Tan(q0)
					End If
				Case 16
					If .TextBox_equ1.Text = "?" Then
						' Cases 16 to 18 share q0 * q2 = q1², so q1 = 6 and q2 = 4 give 9.
						sum1 = Math.Pow(Val(q1), 2) / Val(q2)
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Val(q0) * Val(q2)))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Pow(Val(q1), 2) / Val(q0)
					End If
				Case 17
					If .TextBox_equ1.Text = "?" Then
						sum1 = Math.Pow(Val(q1), 2) / Val(q2)
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Val(q0) * Val(q2)))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Pow(Val(q1), 2) / Val(q0)
					End If
				Case 18
					If .TextBox_equ1.Text = "?" Then
						sum1 = Math.Pow(Val(q1), 2) / Val(q2)
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Val(q0) * Val(q2)))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Pow(Val(q1), 2) / Val(q0)
					End If
				Case 19
					If .TextBox_equ1.Text = "?" Then
						' Here q1² = q0² + q2², so q1 = 5 and q2 = 4 give 3.
						sum1 = Math.Sqrt((Math.Pow(Val(q1), 2) - Math.Pow(Val(q2), 2)))
					ElseIf .TextBox_equ2.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q0), 2) + Math.Pow(Val(q2), 2)))
					ElseIf .TextBox_equ3.Text = "?" Then 
						sum1 = Math.Sqrt((Math.Pow(Val(q1), 2) - Math.Pow(Val(q0), 2)))
					End If
			End Select
			
		End With
		
		
' Control reaches this label both by leaving the With block normally and through the On Error
' jump, so error_pro runs at the end of every call.
err_renamed: 
		error_pro()
		
	End Sub
End Module
