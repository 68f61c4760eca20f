' Multiplies each positive numeric entry from five text fields by its own fixed factor, sums the
' products, writes the total to MainForm's answer field and closes this form. A shared default
' instance is created on first use and recreated after disposal.
Option Strict Off
Option Explicit On

Friend Class nit_gen
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		MyBase.New()
		' Becomes the default instance only while DefInstance is building it, or when this type
		' declares the program entry point; any failure of that check is ignored.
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
	
#Region "Upgrade Support "
	Private Shared m_vb6FormDefInstance As nit_gen
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As nit_gen
		Get
			' Rebuilds a disposed form so callers never receive a closed instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New nit_gen
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As nit_gen)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo L0
		Dim nit_mass As Double
		nit_mass = 0
		
		' Val reads leading digits, so blank or non-positive entries add nothing. For example, "2"
		' here adds 2 × 31.4 = 62.8.
		If Val(_comp_con_35.Text) > 0 Then _
			nit_mass = nit_mass + (Val(_comp_con_35.Text) * 31.4)
		If Val(_comp_con_28.Text) > 0 Then _
			nit_mass = nit_mass + (Val(_comp_con_28.Text) * 58.62)
		If Val(_comp_con_29.Text) > 0 Then _
			nit_mass = nit_mass + (Val(_comp_con_29.Text) * 43.96)
		If Val(_comp_con_30.Text) > 0 Then _
			nit_mass = nit_mass + (Val(_comp_con_30.Text) * 18.84)
		If Val(_comp_con_31.Text) > 0 Then _
			nit_mass = nit_mass + (Val(_comp_con_31.Text) * 58.7)
		
		MainForm.DefInstance.lab_chem_ans_5.Text = CStr(nit_mass)
		DefInstance.Close()
		Exit Sub
L0:
		' Any runtime error lands here, skipping the result update and close.
		error_pro()
	End Sub
End Class
