' Drives a stepped matrix form where one frame at a time is shown for entering matrix 1, entering
' matrix 2, choosing an operation, or entering starting values for solving matrix 1. The load
' handler stacks all step frames on Frame2's bounds, and each step button toggles their visibility
' and the matrix-1 controls. Key filters limit typed characters in amat and dmat. imat fills the
' m1 grid as a scaled identity, mat_reset clears the grids, and matadd runs madd then mapply,
' which copies one ten-cell block of smat into mans.
Option Strict Off
Option Explicit On
Partial Friend Class matform
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 2 is the only step that re-enables the matrix 1 size, set and reset controls; every
    ''' other step disables them, so matrix 1 can be edited only from this screen.
    ''' </summary>
    Private Sub cmdmat1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdmat1.Click

        Label13(0).Visible = True
        Label13(1).Visible = True
        Label13(1).Text = "Step 2 Enter Details of the Matrices and perform operations to produced the resultant Matrix. Use the Buttons below to switch between matrices."
        Frame4.Visible = False
        Frame2.Visible = False
        _Frame1_1.Visible = False
        Frame3.Enabled = True
        Label1.Enabled = True
        matsq.Enabled = True
        matset.Enabled = True
        mat_reset.Enabled = True
        _Frame1_0.Visible = True

    End Sub

    ''' <summary>
    ''' Shows only the matrix 2 frame and locks the matrix 1 controls so they cannot change while
    ''' matrix 2 is entered.
    ''' </summary>
    Private Sub cmdmat2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdmat2.Click

        Label13(0).Visible = False
        Label13(1).Text = "Enter data or Select a Predefined Matrix for Matrix 2"
        Frame4.Visible = False
        Frame2.Visible = False
        _Frame1_1.Visible = True
        Frame3.Enabled = False
        Label1.Enabled = False
        matsq.Enabled = False
        matset.Enabled = False
        mat_reset.Enabled = False
        _Frame1_0.Visible = False

    End Sub

    ''' <summary>
    ''' Shows Frame2, the operation frame, with every other step frame hidden.
    ''' </summary>
    Private Sub cmdopermat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdopermat.Click

        Label13(0).Visible = False
        Label13(1).Text = "Select the Operation to preform on the two Matrices. Only One column of results will be displayed at once."
        Frame4.Visible = False
        Frame2.Visible = True
        _Frame1_1.Visible = False
        Frame3.Enabled = False
        Label1.Enabled = False
        matsq.Enabled = False
        matset.Enabled = False
        mat_reset.Enabled = False
        _Frame1_0.Visible = False

    End Sub

    ''' <summary>
    ''' Shows Frame4 for the starting values of the solution.
    ''' </summary>
    Private Sub cmdsolmat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsolmat.Click

        Label13(0).Visible = False
        Label13(1).Text = "Enter default values for the Solution of the Matrix, i.e. values for x1,x2 etc. Press the Calculate Button to commence the iteration process to solve Matrix 1."
        Frame4.Visible = True
        Frame2.Visible = False
        _Frame1_1.Visible = False
        Frame3.Enabled = False
        Label1.Enabled = False
        matsq.Enabled = False
        matset.Enabled = False
        mat_reset.Enabled = False
        _Frame1_0.Visible = False

        ' Reuses Command1's handler so the result labels from any earlier solve are blank when
        ' this step opens.
        Call Command1_Click(Command1, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Blanks the solution labels: indices 0 to 2 of the La4 to La9 arrays, then of the Lal5 to
    ''' Lal8 arrays, one row of each group per pass.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        On Error GoTo L0
        k = 0
        Do
            La4(k).Text = ""
            La5(k).Text = ""
            La6(k).Text = ""
            La7(k).Text = ""
            La8(k).Text = ""
            La9(k).Text = ""
            k = k + 1
        Loop Until k > 2

        k = 0
        Do
            Lal5(k).Text = ""
            Lal6(k).Text = ""
            Lal7(k).Text = ""
            Lal8(k).Text = ""
            k = k + 1
        Loop Until k > 2
L0:
        Call error_pro()
    End Sub

    Private Sub amat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles amat.KeyPress
        ' With Option Strict Off the key is handled as its character code; setting it to 0 marks
        ' the key as rejected.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        ' Rejects '/' and the codes 32-44, 58-62 and 64-126 after calling ascii_check. Digits
        ' (48-57), '-' (45), '.' (46), '?' (63) and control keys such as Backspace (8) pass.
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
    ''' Same ranges as amat, but rejected keys are dropped without calling ascii_check.
    ''' </summary>
    Private Sub dmat_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles dmat.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 47 'FORWARD SLASH
                KeyAscii = 0
            Case 32 To 44 'SPECIAL CHARACTERS
                KeyAscii = 0
            Case 58 To 62 '(MISC symbols).
                KeyAscii = 0
            Case 64 To 126 'LETTERS AND SPECIAL CHARACTERS
                KeyAscii = 0
            Case Else
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub matform_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Every step frame gets Frame2's position and size, so the frames occupy one spot and the
    ''' visibility flags alone decide which step shows.
    ''' </summary>
    Private Sub matform_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Frame4.Visible = False
        Frame2.Visible = False
        _Frame1_1.Visible = False
        Frame3.Visible = True
        _Frame1_0.Visible = True

        _Frame1_0.Top = Frame2.Top
        _Frame1_0.Left = Frame2.Left
        _Frame1_0.Height = Frame2.Height
        _Frame1_0.Width = Frame2.Width

        _Frame1_1.Top = Frame2.Top
        _Frame1_1.Left = Frame2.Left
        _Frame1_1.Height = Frame2.Height
        _Frame1_1.Width = Frame2.Width

        Frame4.Top = Frame2.Top
        Frame4.Left = Frame2.Left
        Frame4.Height = Frame2.Height
        Frame4.Width = Frame2.Width
    End Sub

    ''' <summary>
    ''' Builds a scaled identity in the m1 cells from index 100. Each row writes matsq zeros
    ''' starting at xy, then puts dmat's value on the diagonal cell scal. Example with matsq = 2:
    ''' m1(100) and m1(101) get 0, then m1(100) gets dmat's value and scal becomes 111.
    ''' </summary>
    Private Sub imat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imat.Click
        On Error GoTo L0
        Dim i As Integer
        Dim n As Integer
        scal = 100
        xy = 100
        j = 0
        ' CInt on empty or non-numeric size text raises an error, so the handler jumps to L0.
        For i = 1 To CInt(matsq.Text)
            For n = 1 To CInt(matsq.Text)
                m1(xy).Text = 0
                j = CShort(j + 1)
                xy = CShort(xy + 1)
            Next n
            ' Done after the row's zeros so that this row's zero loop does not overwrite the
            ' diagonal value.
            m1(scal).Text = dmat.Text
            scal = CShort(scal + 11)
            ' diff is added to the running index and to j after each row, moving to the start of
            ' the next row.
            xy = CShort(xy + diff)
            j = CShort(j + diff)
        Next i
L0:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' smat holds ten cells per column, so column c fills mans(0..9) from smat(10*(c-1)) to
    ''' smat(10*(c-1)+9). Example: ncol = 3 gives k - -20 = k + 20, copying smat(20..29). Text
    ''' outside 1 to 10 matches no case and leaves mans unchanged.
    ''' </summary>
    Private Sub mapply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mapply.Click
        On Error GoTo L0
        Select Case ncol.Text
            Case 1
                k = 0
                Do
                    mans(k).Text = smat(k).Text
                    k = k + 1
                Loop Until k > 9

            Case 2
                k = 0
                Do
                    mans(k).Text = smat(k - -10).Text
                    k = k + 1
                Loop Until k > 9

            Case 3
                k = 0
                Do
                    mans(k).Text = smat(k - -20).Text
                    k = k + 1
                Loop Until k > 9

            Case 4
                k = 0
                Do
                    mans(k).Text = smat(k - -30).Text
                    k = k + 1
                Loop Until k > 9

            Case 5
                k = 0
                Do
                    mans(k).Text = smat(k - -40).Text
                    k = k + 1
                Loop Until k > 9

            Case 6
                k = 0
                Do
                    mans(k).Text = smat(k - -50).Text
                    k = k + 1
                Loop Until k > 9

            Case 7
                k = 0
                Do
                    mans(k).Text = smat(k - -60).Text
                    k = k + 1
                Loop Until k > 9
            Case 8
                k = 0
                Do
                    mans(k).Text = smat(k - -70).Text
                    k = k + 1
                Loop Until k > 9

            Case 9
                k = 0
                Do
                    mans(k).Text = smat(k - -80).Text
                    k = k + 1
                Loop Until k > 9

            Case 10
                k = 0
                Do
                    mans(k).Text = smat(k - -90).Text
                    k = k + 1
                Loop Until k > 9
        End Select
L0:
        Call error_pro()
    End Sub

    ''' <summary>
    ''' Resets the entry index xm to 0 and xy to 100, the start index imat uses. Clears and hides
    ''' all 200 m1 cells and the ten x11 cells, and clears mans and all 100 smat cells.
    ''' </summary>
    Private Sub mat_reset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mat_reset.Click
        On Error GoTo L0

        Dim x As Integer
        xm = 0
        xy = 100

        For x = 0 To 199
            m1(x).Text = ""
            m1(x).Visible = False
        Next x
        For x = 0 To 9
            mans(x).Text = ""
            x11(x).Text = ""
            x11(x).Visible = False
        Next x
        For x = 0 To 99
            smat(x).Text = ""
        Next x

L0:

        Call error_pro()
    End Sub

    ''' <summary>
    ''' Val gives 0 for non-numeric text, so the guard stops only numeric column choices beyond the
    ''' matrix size; message style 64 shows the information icon.
    ''' </summary>
    Private Sub matadd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles matadd.Click
        On Error GoTo L0

        If Val(ncol.Text) > Val(matsq.Text) Then
            MsgBox("Your Selected Column Does not exist, Re-select the column you wish to manipulate and try again.", 64)
            Exit Sub
        End If
        ' madd runs before mapply, so the column copied into mans reflects smat after the
        ' addition.
        madd()
        Call mapply_Click(mapply, New System.EventArgs())

L0:
        Call error_pro()
    End Sub

End Class
