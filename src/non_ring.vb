''' <summary>
''' Sums three weighted totals from quantities typed into eleven text boxes, writes them to labels
''' on MainForm's default instance, and then closes. Each box that holds a positive number adds its
''' value times three fixed coefficients, one for each total. A shared default instance lets other
''' code reach one live form through DefInstance, which builds a new form when none exists or the
''' old one is disposed.
''' </summary>
Friend Class non_ring
	Inherits System.Windows.Forms.Form

	Public Sub New()
		MyBase.New()
		' The constructor adopts itself as the default instance only when none is set, either
		' while the DefInstance getter is building it or when this type declares the program's
		' entry point; the empty Catch leaves the default unset if that check throws.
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

#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As non_ring
	''' <summary>
	''' True only while the getter constructs a form, so the constructor knows to register itself.
	''' </summary>
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As non_ring
		Get
			' A disposed form is replaced here, so access after disposal yields a fresh, empty
			' form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New non_ring
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As non_ring)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo L0
        Dim C, C_net, C_aro As Double

        C = 0
        C_aro = 0
        C_net = 0


        ' Val returns 0 for blank or non-numeric text, so such boxes and negative values are
        ' skipped. For example, "3" here adds 0.06 to C, 0.681 to C_aro and 0.165 to C_net.
        If Val(_n_r_0.Text) > 0 Then
            C = Val(_n_r_0.Text) * 0.02 + C
            C_aro = Val(_n_r_0.Text) * 0.227 + C_aro
            C_net = Val(_n_r_0.Text) * 0.055 + C_net
        End If
        If Val(_n_r_1.Text) > 0 Then
            C = Val(_n_r_1.Text) * 0.02 + C
            C_aro = Val(_n_r_1.Text) * 0.227 + C_aro
            C_net = Val(_n_r_1.Text) * 0.055 + C_net
        End If
        If Val(_n_r_2.Text) > 0 Then
            C = Val(_n_r_2.Text) * 0.012 + C
            C_aro = Val(_n_r_2.Text) * 0.21 + C_aro
            C_net = Val(_n_r_2.Text) * 0.051 + C_net
        End If
        If Val(_n_r_3.Text) > 0 Then
            ' A 0.0 coefficient leaves C unchanged for this box.
            C = Val(_n_r_3.Text) * 0.0 + C
            C_aro = Val(_n_r_3.Text) * 0.21 + C_aro
            C_net = Val(_n_r_3.Text) * 0.041 + C_net
        End If
        If Val(_n_r_4.Text) > 0 Then
            C = Val(_n_r_4.Text) * 0.018 + C
            C_aro = Val(_n_r_4.Text) * 0.198 + C_aro
            C_net = Val(_n_r_4.Text) * 0.045 + C_net
        End If
        If Val(_n_r_5.Text) > 0 Then
            C = Val(_n_r_5.Text) * 0.018 + C
            C_aro = Val(_n_r_5.Text) * 0.198 + C_aro
            C_net = Val(_n_r_5.Text) * 0.045 + C_net
        End If
        If Val(_n_r_6.Text) > 0 Then
            C = Val(_n_r_6.Text) * 0.0 + C
            C_aro = Val(_n_r_6.Text) * 0.198 + C_aro
            C_net = Val(_n_r_6.Text) * 0.036 + C_net
        End If
        If Val(_n_r_7.Text) > 0 Then
            C = Val(_n_r_7.Text) * 0.0 + C
            C_aro = Val(_n_r_7.Text) * 0.198 + C_aro
            C_net = Val(_n_r_7.Text) * 0.036 + C_net
        End If
        If Val(_n_r_8.Text) > 0 Then
            C = Val(_n_r_8.Text) * 0.005 + C
            C_aro = Val(_n_r_8.Text) * 0.153 + C_aro
            C_net = Val(_n_r_8.Text) * 0.036 + C_net
        End If
        ' Every coefficient here is 0.0, so this box never changes any total.
        If Val(_n_r_9.Text) > 0 Then
            C = Val(_n_r_9.Text) * 0.0 + C
            C_aro = Val(_n_r_9.Text) * 0.0 + C_aro
            C_net = Val(_n_r_9.Text) * 0.0 + C_net
        End If
        If Val(_n_r_10.Text) > 0 Then
            C = Val(_n_r_10.Text) * 0.005 + C
            C_aro = Val(_n_r_10.Text) * 0.153 + C_aro
            C_net = Val(_n_r_10.Text) * 0.036 + C_net
        End If

        ' Each Double is converted implicitly to text when assigned to a label.
        MainForm.DefInstance.lab_chem_ans_1.Text = C
        MainForm.DefInstance.lab_chem_ans_8.Text = C_aro
        MainForm.DefInstance.lab_chem_ans_15.Text = C_net
        non_ring.DefInstance.Close()
        Exit Sub
' Any runtime error above jumps here, so no totals are written and the form is not closed.
L0:
        error_pro()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Closes the default instance without writing any totals.
		non_ring.DefInstance.Close()
	End Sub
	
	Private Sub non_ring_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
	End Sub
End Class
