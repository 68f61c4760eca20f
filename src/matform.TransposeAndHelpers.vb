' Fills, transposes, adds and subtracts square matrices of size n, read from matsq, in the m1
' control array, with the first matrix at indices from 0, the second from 100 and results written
' to smat from 0. Positions use a stride of ten, so stepping by 1 and stepping by 10 move along
' the two directions of a matrix. The transpose handlers set the shared fields td and jd, and mt1
' or mt2 reads them; the handler then calls mapply_Click. The errorhandler label that calls
' error_pro is reached by an error and also by falling through on a normal finish.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class matform
	Inherits System.Windows.Forms.Form
	
	Private Sub rmat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rmat.Click
        On Error GoTo errorhandler
        Dim dimension As Double

        dimension = Val(matsq.Text)

        ' The angle in amat is taken in radians, as Math.Cos and Math.Sin expect, and only the
        ' second matrix (indices from 100) is filled.
        Select Case dimension
            Case 2
                m1.Item(100).Text = Math.Cos(CDbl(amat.Text))
                m1.Item(110).Text = -1 * Math.Sin(CDbl(amat.Text))
                m1.Item(101).Text = Math.Sin(CDbl(amat.Text))
                m1.Item(111).Text = Math.Cos(CDbl(amat.Text))

            Case 3
                m1.Item(100).Text = Math.Cos(CDbl(amat.Text))
                m1.Item(110).Text = -1 * Math.Sin(CDbl(amat.Text))
                m1.Item(101).Text = Math.Sin(CDbl(amat.Text))
                m1.Item(111).Text = Math.Cos(CDbl(amat.Text))
                ' For size 3 the third row and column become those of the identity, so the 2D
                ' rotation acts on the first two axes only.
                m1.Item(112).Text = 0
                m1.Item(102).Text = 0
                m1.Item(120).Text = 0
                m1.Item(121).Text = 0
                m1.Item(122).Text = 1

            ' Sizes 4 to 10 are refused and leave before error_pro; sizes such as 0 or 1 match no
            ' case and fall straight through to the label.
            Case 4 To 10
                MsgBox("Matrix 1 must of 2 or 3 Dimension", MsgBoxStyle.Exclamation, "Matrices")
                Exit Sub
        End Select
errorhandler:       error_pro()


    End Sub
	
	Private Sub t1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles t1.Click
        On Error GoTo errorhandler
        ' Val turns non-numeric text into 0, so a blank ncol always passes this check.
        If Val(ncol.Text) > Val(matsq.Text) Then
            MsgBox("Your Selected Column Does not exist, Re-select the column you wish to manipulate and try again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Select Case matsq.Text
            ' For size 2 only the off-diagonal cells 1 and 10 trade places, so no loop is needed.
            Case 2
                smat.Item(0).Text = m1.Item(0).Text
                smat.Item(1).Text = m1.Item(10).Text
                smat.Item(10).Text = m1.Item(1).Text
                smat.Item(11).Text = m1.Item(11).Text
            Case 3
                ' In each case td is 10n - 1 and jd is 10 - n, and mt1 uses these to move between
                ' rows after each pass.
                td = 29
                jd = 7
                mt1()
            Case 4
                td = 39
                jd = 6
                mt1()
            Case 5
                td = 49
                jd = 5
                mt1()
            Case 6
                td = 59
                jd = 4
                mt1()
            Case 7
                td = 69
                jd = 3
                mt1()
            Case 8
                td = 79
                jd = 2
                mt1()
            Case 9
                td = 89
                jd = 1
                mt1()
            Case 10
                td = 99
                jd = 0
                mt1()
        End Select

        ' The transposed result in smat is then handled by the mapply handler.
        mapply_Click(mapply, New System.EventArgs())
errorhandler:       error_pro()


    End Sub
	
	
	Sub mvis()
        On Error GoTo errorhandler
        Dim i As Short
        Dim D As Short

        ' Both matrices are shown cell by cell, n cells per group, starting from 0 and 100.
        xm = 0
        xy = 100

        For i = 1 To matsq.Text

            For D = 1 To matsq.Text
                m1.Item(xm).Visible = True
                m1.Item(xy).Visible = True
                xy += 1
                xm += 1
            Next D

            ' diff, set elsewhere, is added after each group of n cells to reach the start of the
            ' next group.
            xm = xm + diff
            xy = xy + diff
            ' One x11 control is shown for each of the n groups.
            x11.Item(i - 1).Visible = True
        Next i
errorhandler:       error_pro()


    End Sub
	
	'adding is not so easy as multiplaction, as the matrices has to be same size
	Sub madd()
        On Error GoTo errorhandler
        'adding matrices
        Dim i As Short
        Dim D As Short

        xy = 100 'addr of second matrix
        xm = 0
        j = 0 'temp storage here add og above  xy and xm


        For i = 1 To matsq.Text

            For D = 1 To matsq.Text
                ' Subtracting a negated value gives a + b; CDbl fails on empty or non-numeric
                ' text, which jumps to the handler.
                smat.Item(j).Text = CDbl(m1.Item(xm).Text) - (-CDbl(m1.Item(xy).Text))
                j += 1
                xy += 1
                xm += 1
            Next D
            xm = xm + diff
            xy = xy + diff
            j = j + diff
        Next i
errorhandler:       error_pro()

    End Sub
	
	Sub msact()
        On Error GoTo errorhandler
        'subtracting matrices
        Dim i As Short
        Dim D As Short

        xy = 100 'addr of second matrix
        xm = 0
        j = 0 'temp storage here add og above  xy and xm


        For i = 1 To matsq.Text

            For D = 1 To matsq.Text
                ' Each cell of the second matrix is subtracted from the matching cell of the
                ' first, so the order of the operands matters.
                smat.Item(j).Text = CDbl(m1.Item(xm).Text) - CDbl(m1.Item(xy).Text)
                j += 1
                xy += 1
                xm += 1
            Next D
            xm = xm + diff
            xy = xy + diff
            j = j + diff
        Next i
errorhandler:       error_pro()
    End Sub
	
	Sub mt1()
        On Error GoTo errorhandler
        Dim i As Short
        Dim D As Short

        xm = 0
        j = 0

        For i = 1 To matsq.Text

            For D = 1 To matsq.Text
                ' Reading steps by 10 while writing steps by 1, so one line of m1 becomes one line
                ' of smat in the other direction.
                smat.Item(j).Text = m1.Item(xm).Text
                j += 1
                xm += 10
            Next D
            ' For n = 3, after the inner loop xm is 30, and taking away td = 29 gives 1; j goes
            ' from 3 to 10 with jd = 7, so smat 0 to 2 take m1 0, 10, 20 and smat 10 to 12 take m1
            ' 1, 11, 21.
            xm = xm - td
            j = j + jd
        Next i
errorhandler:       error_pro()

    End Sub
	
	'transposing mat 2
	
	Private Sub t2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles t2.Click
        On Error GoTo errorhandler
        If Val(ncol.Text) > Val(matsq.Text) Then
            MsgBox("Your Selected Column Does not exist, Re-select the column you wish to manipulate and try again.", MsgBoxStyle.Information)
            Exit Sub
        End If

        Select Case matsq.Text
            Case 2
                ' Same direct swap as t1_Click, but taken from the second matrix, which starts at
                ' 100.
                smat.Item(0).Text = m1.Item(100).Text
                smat.Item(1).Text = m1.Item(110).Text
                smat.Item(10).Text = m1.Item(101).Text
                smat.Item(11).Text = m1.Item(111).Text
            Case 3
                td = 29
                jd = 7
                mt2()
            Case 4
                td = 39
                jd = 6
                mt2()
            Case 5
                td = 49
                jd = 5
                mt2()
            Case 6
                td = 59
                jd = 4
                mt2()
            Case 7
                td = 69
                jd = 3
                mt2()
            Case 8
                td = 79
                jd = 2
                mt2()
            Case 9
                td = 89
                jd = 1
                mt2()
            Case 10
                td = 99
                jd = 0
                mt2()
        End Select

        mapply_Click(mapply, New System.EventArgs())
errorhandler:       error_pro()


    End Sub
	
	Sub mt2()
        On Error GoTo errorhandler
        Dim i As Short
        Dim D As Short

        ' Works like mt1 with the same td and jd, but starts reading at 100, so for n = 3 the
        ' second line of smat starts from m1 101.
        xy = 100
        j = 0
        For i = 1 To matsq.Text

            For D = 1 To matsq.Text
                smat.Item(j).Text = m1.Item(xy).Text
                j += 1
                xy += 10
            Next D
            xy = xy - td
            j = j + jd
        Next i
errorhandler:       error_pro()


    End Sub
	Private Sub Frame4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Frame4.Enter
	
	End Sub
End Class
