' Sums three weighted text-box entries into a label on the main form's shared instance, then
' closes; the shared members below supply a lazily created default instance of this form.
Option Strict Off
Option Explicit On
Friend Class sul_hyd
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As sul_hyd
	Private Shared m_InitializingDefInstance As Boolean
	
	Public Sub New()
		MyBase.New()
		' An instance becomes the shared default only while DefInstance is building it, or when
		' this form's type holds the program's entry point.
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
	
	Public Shared Property DefInstance() As sul_hyd
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New sul_hyd()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As sul_hyd)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Dim array_result As Double
		On Error GoTo here
		' Val yields 0 for blank or non-numeric text, so such entries add nothing; e.g. 1 and 2 in
		' the first two boxes give 44.8 + 66.98 = 111.78.
		If Val(_comp_con_32.Text) > 0 Then
			array_result = array_result + (Val(_comp_con_32.Text) * 44.8)
		End If
		If Val(_comp_con_33.Text) > 0 Then
			array_result = array_result + (Val(_comp_con_33.Text) * 33.49)
		End If
		If Val(_comp_con_34.Text) > 0 Then
			array_result = array_result + (Val(_comp_con_34.Text) * 14.65)
		End If
		MainForm.DefInstance.lab_chem_ans_6.Text = array_result
		Me.Close()
' Control reaches this label both on an error and after Me.Close.
here: 
		error_pro()
		
	End Sub
End Class
