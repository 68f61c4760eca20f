' Adds five text-box entries, each times its own fixed factor, shows the total on the main form's
' label, then closes this form; any error goes to error_pro.
Option Strict Off
Option Explicit On
Friend Class hal_gen
	Inherits System.Windows.Forms.Form
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo L0
        Dim tval As Double
        tval = 0
        ' Blank, non-numeric or non-positive entries are skipped; entering 2 here adds 72.02.
        If Val(_comp_con_23.Text) > 0 Then
            tval = tval + Val(_comp_con_23.Text) * 36.01
        End If
        If Val(_comp_con_24.Text) > 0 Then
            tval = tval + Val(_comp_con_24.Text) * 25.12
        End If
        If Val(_comp_con_25.Text) > 0 Then
            tval = tval + Val(_comp_con_25.Text) * 37.68
        End If
        If Val(_comp_con_26.Text) > 0 Then
            tval = tval + Val(_comp_con_26.Text) * 16.75
        End If
        If Val(_comp_con_27.Text) > 0 Then
            tval = tval + Val(_comp_con_27.Text) * 36.01
        End If

        ' Option Strict Off lets the Double convert to text implicitly.
        MainForm.DefInstance.lab_chem_ans_4.Text = tval
        hal_gen.DefInstance.Close()
        Exit Sub
L0:
        error_pro()
    End Sub
End Class
