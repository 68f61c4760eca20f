' Sums weighted amounts from six text boxes into three totals and shows them on MainForm. A shared
' default instance, created lazily through DefInstance, stands in for the form. Clicking Command1
' multiplies each positive box value by its own three fixed factors, writes the totals to
' MainForm's labels and closes this form.
Option Strict Off
Option Explicit On
Friend Class ring
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As ring
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		' The first instance becomes the shared default only when DefInstance is building it or
		' when this type holds the entry point; failures there, such as a null EntryPoint, are
		' swallowed.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As ring
		Get
			' A closed form is disposed, so a fresh instance replaces it; the flag tells the
			' constructor to register itself.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ring()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ring)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim chemAns16, chemAns9, chemAns2
		On Error GoTo loop_error
		chemAns16 = 0
		chemAns9 = 0
		chemAns2 = 0
		' Val gives 0 for blank or non-numeric text, so that box adds nothing. For example, 10 in
		' _r_r_0 adds 0.13, 1.84 and 0.445 to the three totals.
		If Val(_r_r_0.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_0.Text) * 0.013
			chemAns9 = chemAns9 + Val(_r_r_0.Text) * 0.184
			chemAns16 = chemAns16 + Val(_r_r_0.Text) * 0.0445
		End If
		If Val(_r_r_1.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_1.Text) * 0.012
			chemAns9 = chemAns9 + Val(_r_r_1.Text) * 0.192
			chemAns16 = chemAns16 + Val(_r_r_1.Text) * 0.046
		End If
		If Val(_r_r_2.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_2.Text) * 0.007
			chemAns9 = chemAns9 + Val(_r_r_2.Text) * 0.154
			chemAns16 = chemAns16 + Val(_r_r_2.Text) * 0.031
		End If
		If Val(_r_r_3.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_3.Text) * 0.011
			chemAns9 = chemAns9 + Val(_r_r_3.Text) * 0.154
			chemAns16 = chemAns16 + Val(_r_r_3.Text) * 0.037
		End If
		If Val(_r_r_4.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_4.Text) * 0.011
			chemAns9 = chemAns9 + Val(_r_r_4.Text) * 0.154
			chemAns16 = chemAns16 + Val(_r_r_4.Text) * 0.036
		End If
		If Val(_r_r_5.Text) > 0 Then
			chemAns2 = chemAns2 + Val(_r_r_5.Text) * 0.011
			chemAns9 = chemAns9 + Val(_r_r_5.Text) * 0.154
			chemAns16 = chemAns16 + Val(_r_r_5.Text) * 0.036
		End If
		MainForm.DefInstance.lab_chem_ans_2.Text = CStr(chemAns2)
		MainForm.DefInstance.lab_chem_ans_9.Text = CStr(chemAns9)
		MainForm.DefInstance.lab_chem_ans_16.Text = CStr(chemAns16)
		ring.DefInstance.Close()
loop_error:
		Call error_pro()
	End Sub

	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		ring.DefInstance.Close()
	End Sub

    Private Sub r_r_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _r_r_5.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Rejects every printable character except the digits 48 to 57, while control keys
            ' such as backspace pass. Only _r_r_5 is wired here.
            Case 47, 46, 32 To 45, 58 To 126
                Call ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
