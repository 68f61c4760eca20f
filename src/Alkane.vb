' Sums nine text box values, each scaled by its own fixed factor, and writes the total to a label
' on MainForm's default instance before closing. A shared field holds a default instance, created
' on demand by DefInstance and set by the constructor only during that creation or when this type
' declares the entry point.
Option Strict Off
Option Explicit On
Friend Class Alkane
	Inherits System.Windows.Forms.Form
	Private Shared m_vb6FormDefInstance As Alkane
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' A failure reading the entry point is swallowed, leaving the default instance
					' unset.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		InitializeComponent()
	End Sub

	Public Shared Property DefInstance() As Alkane
		Get
			' A disposed form is replaced, so a closed form is never returned.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Alkane()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Alkane)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo lab_error
		Dim mass As Double
		mass = 0
		' Val gives 0 for empty or non-numeric text, so those boxes and non-positive values add
		' nothing; for example "2" here adds 73.68.
		If Val(_comp_con_0.Text) > 0 Then mass = mass + Val(_comp_con_0.Text) * 36.84
		If Val(_comp_con_1.Text) > 0 Then mass = mass + Val(_comp_con_1.Text) * 30.4
		If Val(_comp_con_2.Text) > 0 Then mass = mass + Val(_comp_con_2.Text) * 20.93
		If Val(_comp_con_3.Text) > 0 Then mass = mass + Val(_comp_con_3.Text) * 7.37
		If Val(_comp_con_4.Text) > 0 Then mass = mass + Val(_comp_con_4.Text) * 21.77
		If Val(_comp_con_5.Text) > 0 Then mass = mass + Val(_comp_con_5.Text) * 21.35
		If Val(_comp_con_6.Text) > 0 Then mass = mass + Val(_comp_con_6.Text) * 15.91
		If Val(_comp_con_7.Text) > 0 Then mass = mass + Val(_comp_con_7.Text) * 24.7
		If Val(_comp_con_8.Text) > 0 Then mass = mass + Val(_comp_con_8.Text) * 24.7
		MainForm.DefInstance.lab_chem_ans_1.Text = CStr(mass)
		Me.Close()
		Exit Sub
lab_error: 
		' After an error the label is not updated and the form stays open.
		error_pro()
	End Sub
	
	Private Sub Alkane_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
	End Sub
End Class
