' Handles the buttons and key filters of a form that works on square matrices of size 2 to 10 held
' in text box arrays. The m1 array holds two matrices, one based at index 0 and one at index 100,
' with each cell at base + 10*row + column. Results go to smat at offset 10*row + column. The size
' comes from matsq and, except in matset, is checked again by each handler. Multiplication and the
' matsub button both end by calling mapply's click handler, while the rotation and reflection
' presets only fill the 100-based matrix.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic
Imports System
Partial Friend Class matform
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills smat(10r+c) with the sum over k of m1(100+10r+k) * m1(10k+c), so the result is the
	''' 100-based matrix times the 0-based one. For example, with n=2, smat(10) = m1(0)*m1(110) +
	''' m1(10)*m1(111).
	''' </summary>
	Private Sub matmult_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles matmult.Click
		On Error GoTo matmult_Click_Error
		' Val turns non-numeric text into 0, so an empty ncol always passes this check.
		If Val(ncol.Text) > Val(matsq.Text) Then
			MsgBox("Your Selected Column Does not exist, Re-select the column you wish to manipulate and try again.", MsgBoxStyle.Information)
			Exit Sub
		End If
		
		' xm, xy and j are not declared in this method and carry over between calls, so they are
		' reset here. xm walks the columns of the 0-based matrix, xy is the start of the current
		' row in the 100-based matrix, and j is the output slot.
		xm = 0
		xy = 100
		j = 0 ' index variables for solution matrix
		
		' This is a string match, so the text must be exactly "2" to "10". Any other text computes
		' nothing but still reaches the mapply call.
		Select Case matsq.Text
			Case Is = "2"
				Dim u As Integer
				Dim s As Integer
				u = 1
				Do 
					smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)))
					' The 2x2 case runs as one flat loop over four cells. After smat(1) is
					' written, j is set to 9 and xm to -1 so that the increments below give j=10
					' and xm=0, which starts result row 1, while xy moves to 110, which is row 1
					' of the 100-based matrix.
					If j = 1 Then
						j = 9
						xm = -1
						xy = 110
					End If
					xm = xm + 1
					j = j + 1
					u = u + 1
				Loop While u <= 4
			' Sizes 3 to 10 share one pattern: the inner loop fills one result row, then xm
			' restarts, xy moves down one row, and j skips the 10-n unused slots in that row. For
			' n=3, j ends the row at 3 and +7 takes it to 10.
			Case Is = "3"
				xm = 0
				j = 0
				Dim u As Integer
				Dim s As Integer
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 3
					xm = 0
					xy = xy + 10
					j = j + 7
					u = u + 1
				Loop While u <= 3
			Case Is = "4"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 4
					xm = 0
					xy = xy + 10
					j = j + 6
					u = u + 1
				Loop While u <= 4
			Case Is = "5"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 5
					xm = 0
					xy = xy + 10
					j = j + 5
					u = u + 1
				Loop While u <= 5
			Case Is = "6"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)) + (CDbl(m1(xm + 50).Text) * CDbl(m1(xy + 5).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 6
					xm = 0
					xy = xy + 10
					j = j + 4
					u = u + 1
				Loop While u <= 6
			Case Is = "7"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)) + (CDbl(m1(xm + 50).Text) * CDbl(m1(xy + 5).Text)) + (CDbl(m1(xm + 60).Text) * CDbl(m1(xy + 6).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 7
					xm = 0
					xy = xy + 10
					j = j + 3
					u = u + 1
				Loop While u <= 7
			Case Is = "8"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)) + (CDbl(m1(xm + 50).Text) * CDbl(m1(xy + 5).Text)) + (CDbl(m1(xm + 60).Text) * CDbl(m1(xy + 6).Text)) + (CDbl(m1(xm + 70).Text) * CDbl(m1(xy + 7).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 8
					xm = 0
					xy = xy + 10
					j = j + 2
					u = u + 1
				Loop While u <= 8
			Case Is = "9"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)) + (CDbl(m1(xm + 50).Text) * CDbl(m1(xy + 5).Text)) + (CDbl(m1(xm + 60).Text) * CDbl(m1(xy + 6).Text)) + (CDbl(m1(xm + 70).Text) * CDbl(m1(xy + 7).Text)) + (CDbl(m1(xm + 80).Text) * CDbl(m1(xy + 8).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 9
					xm = 0
					xy = xy + 10
					j = j + 1
					u = u + 1
				Loop While u <= 9
			' No skip is needed here because a full row of 10 already brings j to the next
			' multiple of 10, so smat 0 to 99 fill in order.
			Case Is = "10"
				Dim u As Integer
				Dim s As Integer
				xm = 0
				j = 0
				u = 1
				Do 
					s = 1
					Do 
						smat(j).Text = CStr((CDbl(m1(xm).Text) * CDbl(m1(xy).Text)) + (CDbl(m1(xm + 10).Text) * CDbl(m1(xy + 1).Text)) + (CDbl(m1(xm + 20).Text) * CDbl(m1(xy + 2).Text)) + (CDbl(m1(xm + 30).Text) * CDbl(m1(xy + 3).Text)) + (CDbl(m1(xm + 40).Text) * CDbl(m1(xy + 4).Text)) + (CDbl(m1(xm + 50).Text) * CDbl(m1(xy + 5).Text)) + (CDbl(m1(xm + 60).Text) * CDbl(m1(xy + 6).Text)) + (CDbl(m1(xm + 70).Text) * CDbl(m1(xy + 7).Text)) + (CDbl(m1(xm + 80).Text) * CDbl(m1(xy + 8).Text)) + (CDbl(m1(xm + 90).Text) * CDbl(m1(xy + 9).Text)))
						j = j + 1
						xm = xm + 1
						s = s + 1
					Loop While s <= 10
					xm = 0
					xy = xy + 10
					u = u + 1
				Loop While u <= 10
		End Select
		
		mapply_Click(mapply, New System.EventArgs())
		
' This label is reached both by falling through after normal completion and on any runtime error,
' so error_pro runs in both cases. The Exit Sub paths above bypass it.
matmult_Click_Error: 
		mod_error.error_pro()
	End Sub
	
	''' <summary>
	''' Validates the size in matsq, then sets diff to 10 minus the size before calling mvis. For a
	''' size of 4, diff is 6.
	''' </summary>
	Private Sub matset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles matset.Click
		On Error GoTo matset_Click_Error
		
		' CDbl raises an error on empty or non-numeric text, which jumps to the label. Or
		' evaluates both sides every time.
		If CDbl(matsq.Text) < 2 Or CDbl(matsq.Text) > 10 Then
			MsgBox("Incorrect Dimension", MsgBoxStyle.Exclamation, "Matrices")
			Exit Sub
		End If
		
		' Text such as "2.0" passes the numeric check but matches no case here, so diff and mvis
		' are left untouched.
		Select Case matsq.Text
			Case Is = "2" '//lowest dim allowed if its 2
				diff = 8
				mvis()
			Case Is = "3"
				diff = 7
				mvis()
			Case Is = "4"
				diff = 6
				mvis()
			Case Is = "5"
				diff = 5
				mvis()
			Case Is = "6"
				diff = 4
				mvis()
			Case Is = "7"
				diff = 3
				mvis()
			Case Is = "8"
				diff = 2
				mvis()
			Case Is = "9"
				diff = 1
				mvis()
			Case Is = "10"
				diff = 0
				mvis()
		End Select

matset_Click_Error:
		mod_error.error_pro()
	End Sub
	
	''' <summary>
	''' Rejects '/', space to ',', ':' to '&gt;' and '@' to '~'. This leaves digits, '-', '.', '?'
	''' and control keys such as Backspace, which sit below space.
	''' </summary>
	Private Sub matsq_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles matsq.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case Asc("/")
				KeyAscii = 0
			Case Asc(" ") To Asc(",")
				KeyAscii = 0
			Case Asc(":") To (Asc(">"))
				KeyAscii = 0
			Case Asc("@") To Asc("~")
				KeyAscii = 0
		End Select
		' Only Handled suppresses the key. The zeroed KeyAscii is never written back to KeyChar.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Uses the same column check as multiplication, then runs msact and recomputes through
	''' mapply's handler.
	''' </summary>
	Private Sub matsub_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles matsub.Click
		On Error GoTo matsub_Click_Error
		
		If Val(ncol.Text) > Val(matsq.Text) Then
			MsgBox("Your Selected Column Does not exist, Re-select the column you wish to manipulate and try again.", MsgBoxStyle.Information)
			Exit Sub
		End If
		
		msact()
		mapply_Click(mapply, New System.EventArgs())

matsub_Click_Error:
		mod_error.error_pro()
	End Sub
	
	Private Sub md1_Click()
		Dim RichTextBox1 As Object
		RichTextBox1.Tab = 0
	End Sub

	Private Sub md2_Click()
		Dim RichTextBox2 As Object
		RichTextBox2.Tab = 0
	End Sub
	
	Private Sub mdo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mdo.Click
		DefInstance.Close()
	End Sub
	
	Private Sub mdone_Click()
		Dim RichTextBox1 As Object
		RichTextBox1.Tab = 0
	End Sub
	
	''' <summary>
	''' Uses the same key filter as matsq.
	''' </summary>
	Private Sub ncol_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles ncol.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case KeyAscii
			Case Asc("/")
				KeyAscii = 0
			Case Asc(" ") To Asc(",")
				KeyAscii = 0
			Case Asc(":") To (Asc(">"))
				KeyAscii = 0
			Case Asc("@") To Asc("~")
				KeyAscii = 0
		End Select
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Writes [[cos a, -sin a], [sin a, cos a]] into the 100-based matrix, with a taken from amat
	''' in radians. Because multiplication computes the 100-based matrix times the 0-based one, a
	''' following multiply rotates each column of the first matrix counterclockwise. For example,
	''' a=0 gives the identity matrix.
	''' </summary>
	Private Sub rant_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rant.Click
		On Error GoTo rant_Click_Error
		
		' Val gives 0 for non-numeric text, so sizes below 2 match no case and fall through to the
		' label with nothing written.
		Select Case Val(matsq.Text)
			Case 2
				m1(100).Text = CStr(Math.Cos(CDbl(amat.Text)))
				m1(110).Text = CStr(Math.Sin(CDbl(amat.Text)))
				m1(101).Text = CStr((-1) * Math.Sin(CDbl(amat.Text)))
				m1(111).Text = CStr(Math.Cos(CDbl(amat.Text)))
			Case 3
				m1(100).Text = CStr(Math.Cos(CDbl(amat.Text)))
				m1(110).Text = CStr(Math.Sin(CDbl(amat.Text)))
				m1(101).Text = CStr((-1) * Math.Sin(CDbl(amat.Text)))
				m1(111).Text = CStr(Math.Cos(CDbl(amat.Text)))
				' For 3x3, the plane rotation fills the top-left block and row and column 2 are
				' set to identity, which gives a rotation about the third axis.
				m1(112).Text = CStr(0)
				m1(102).Text = CStr(0)
				m1(120).Text = CStr(0)
				m1(121).Text = CStr(0)
				m1(122).Text = CStr(1)
			Case 4 To 10
				MsgBox("Matrix 1 must of 2 or 3 Dimension, for this function to commence", MsgBoxStyle.Exclamation, "Matrices")
				Exit Sub
		End Select

rant_Click_Error:
		mod_error.error_pro()
	End Sub
	
	''' <summary>
	''' Writes [[cos 2a, sin 2a], [sin 2a, -cos 2a]], a reflection across the line through the
	''' origin at angle a. For a=0 this is [[1,0],[0,-1]], which negates the second row of the
	''' matrix it multiplies.
	''' </summary>
	Private Sub rflex_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rflex.Click
		On Error GoTo rflex_Click_Error
		Select Case Val(matsq.Text)
			Case 2
				m1(100).Text = CStr(Math.Cos(2 * CDbl(amat.Text)))
				m1(110).Text = CStr(Math.Sin(2 * CDbl(amat.Text)))
				m1(101).Text = CStr(Math.Sin(2 * CDbl(amat.Text)))
				m1(111).Text = CStr((-1) * Math.Cos(2 * CDbl(amat.Text)))
			Case 3
				m1(100).Text = CStr(Math.Cos(2 * CDbl(amat.Text)))
				m1(110).Text = CStr(Math.Sin(2 * CDbl(amat.Text)))
				m1(101).Text = CStr(Math.Sin(2 * CDbl(amat.Text)))
				m1(111).Text = CStr((-1) * Math.Cos(2 * CDbl(amat.Text)))
				' As in rant_Click, row and column 2 become identity, so the third coordinate
				' passes through unchanged.
				m1(112).Text = CStr(0)
				m1(102).Text = CStr(0)
				m1(120).Text = CStr(0)
				m1(121).Text = CStr(0)
				m1(122).Text = CStr(1)
			Case 4 To 10
				MsgBox("Matrix 1 must be of 2 or 3 Dimension for this function to work, Please re-dimension your Matrix 1", MsgBoxStyle.Exclamation, "Matrices")
				Exit Sub
		End Select

rflex_Click_Error: 
		mod_error.error_pro()
	End Sub

End Class
