''' <summary>
''' A dialog form that multiplies each positive number in four text boxes by fixed per-box factors,
''' sums the products into three totals, writes those totals into three labels on the main form's
''' default instance, and closes. A shared default instance gives other code one reachable copy of
''' the form. It is created lazily and rebuilt after disposal. Keystrokes in the first box are
''' filtered so only digits and control keys get through.
''' </summary>
Friend Class sul
	Inherits System.Windows.Forms.Form
	
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As sul
	Private Shared m_InitializingDefInstance As Boolean
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Public Shared Property DefInstance() As sul
		Get
			' A closed form is disposed, so a later access builds a fresh one, and the flag makes
			' the constructor adopt it as the default.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New sul()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		 Set(ByVal Value As sul)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
    Private Sub Command1_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim f, c, n As Object
        On Error GoTo L0
        n = 0
        f = 0
        c = 0
        ' Val yields 0 for text that does not start with a number, so such boxes add nothing, and
        ' neither do negative ones. Entering 100 here adds 1.5, 27 and 5.5 to n, f and c.
        If Val(_s_s_0.Text) > 0 Then
            n = n + Val(_s_s_0.Text) * 0.015
            f = f + Val(_s_s_0.Text) * 0.27
            c = c + Val(_s_s_0.Text) * 0.055
        End If
        If Val(_s_s_1.Text) > 0 Then
            n = n + Val(_s_s_1.Text) * 0.015
            f = f + Val(_s_s_1.Text) * 0.27
            c = c + Val(_s_s_1.Text) * 0.055
        End If
        If Val(_s_s_2.Text) > 0 Then
            n = n + Val(_s_s_2.Text) * 0.008
            f = f + Val(_s_s_2.Text) * 0.24
            c = c + Val(_s_s_2.Text) * 0.045
        End If
        If Val(_s_s_3.Text) > 0 Then
            n = n + Val(_s_s_3.Text) * 0.003
            f = f + Val(_s_s_3.Text) * 0.24
            c = c + Val(_s_s_3.Text) * 0.047
        End If
        MainForm.DefInstance.lab_chem_ans_6.Text = n
        MainForm.DefInstance.lab_chem_ans_13.Text = f
        MainForm.DefInstance.lab_chem_ans_20.Text = c
        Me.Close()
L0:     error_pro()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        DefInstance.Close()
    End Sub

    Private Sub s_s_KeyPress(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _s_s_0.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Every printable character except the digits 48 to 57 is rejected, including the
            ' decimal point, while control keys such as backspace pass.
            Case 47, 46, 32 To 45, 58 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
