' Collects up to four numeric entries, weights each positive one by three fixed factors, and sums
' them into three totals. The totals go to labels on the main form's default instance, and then
' this form closes. A shared default instance gives one form per application: DefInstance builds a
' new one when none exists or the old one is disposed.
Option Strict Off
Option Explicit On
Friend Class Halo
	Inherits System.Windows.Forms.Form
	
	Private Shared m_vb6FormDefInstance As Halo
	Private Shared m_InitializingDefInstance As Boolean
	
	Public Sub New()
		MyBase.New()
		' A new form becomes the default only while DefInstance is building it, or when this class
		' is the start-up type. Any failure of that lookup is ignored.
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
	
	Public Shared Property DefInstance() As Halo
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Halo()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Halo)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo L0
        Dim Middle As Double
		
		Dim Hal As Double
        Dim Carb As Double
		Hal = 0
		Middle = 0
		Carb = 0
		
		' Val returns 0 for blank or non-numeric text, so those fields are skipped. For example,
		' entering 10 adds 0.18, 2.24 and 0.18.
		If Val(_h_h_0.Text) > 0 Then
			Hal = Val(_h_h_0.Text) * 0.018 + Hal
			Middle = Val(_h_h_0.Text) * 0.224 + Middle
			Carb = Val(_h_h_0.Text) * 0.018 + Carb
		End If
		
		If Val(_h_h_1.Text) > 0 Then
			Hal = Val(_h_h_1.Text) * 0.017 + Hal
			Middle = Val(_h_h_1.Text) * 0.32 + Middle
			Carb = Val(_h_h_1.Text) * 0.049 + Carb
		End If
		
		If Val(_h_h_2.Text) > 0 Then
			Hal = Val(_h_h_2.Text) * 0.01 + Hal
			Middle = Val(_h_h_2.Text) * 0.5 + Middle
			Carb = Val(_h_h_2.Text) * 0.07 + Carb
		End If
		
		If Val(_h_h_3.Text) > 0 Then
			Hal = Val(_h_h_3.Text) * 0.012 + Hal
			Middle = Val(_h_h_3.Text) * 0.83 + Middle
			Carb = Val(_h_h_3.Text) * 0.095 + Carb
		End If
		
		MainForm.DefInstance.lab_chem_ans_3.Text = CStr(Hal)
		MainForm.DefInstance.lab_chem_ans_10.Text = CStr(Middle)
		MainForm.DefInstance.lab_chem_ans_17.Text = CStr(Carb)
		
		DefInstance.Close()
		
' The normal path falls through to this label as well, so error_pro runs after every click.
L0: 
		error_pro()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DefInstance.Close()
	End Sub
End Class
