' Works out a Le Bas molar volume from the atom and molecule counts typed into the _diff_lq boxes.
' Each positive count is multiplied by the matching entry of volume, the products are summed, and
' the total goes to MainForm's lab_chem_ans_1 before the form closes. DefInstance creates the
' shared form on demand and rebuilds it once it has been disposed.
Option Strict Off
Option Explicit On
Friend Class diff_liq_1
	Inherits System.Windows.Forms.Form
	
	' Le Bas volumes, m^3/kmol, of the atoms and molecules captioned beside _diff_lq_0 to
	' _diff_lq_21 (the oxygen kinds, Cl, N and ring corrections are on diff_liq_2).
	Private Shared ReadOnly volume() As Double = {0.0148, 0.0037, 0.027, 0.037, 0.0256, 0.027, 0.0299, 0.0532, 0.0484, 0.0307, 0.034, 0.0515, 0.0143, 0.0189, 0.0329, 0.0715, 0.0312, 0.0258, 0.0236, 0.0364, 0.0256, 0.0448}
	Private Shared ReadOnly caption() As String = {"C", "H", "Br", "I", "S", "P", "Air", "Br2", "Cl2", "CO", "CO2", "COS", "H2", "H2O", "H2S", "I2", "N2", "NH3", "NO", "N2O", "O2", "SO2"}
	
	Public Sub New()
		MyBase.New()
		' Only the first form created can become the default, and only while DefInstance is
		' building it or when its type declares the program's entry point.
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
	Private Shared m_vb6FormDefInstance As diff_liq_1
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As diff_liq_1
		Get
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New diff_liq_1()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As diff_liq_1)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo error1
		
		Dim n As Double
		Dim i As Integer
		n = 0
		' Example: 2 C and 6 H give 2*0.0148 + 6*0.0037 = 0.0518.
		For i = 0 To volume.Length - 1
			' Blank, non-numeric, zero or negative counts read as Val <= 0 and add nothing.
			If Val(_diff_lq(i).Text) > 0 Then
				n = n + Val(_diff_lq(i).Text) * volume(i)
			End If
		Next
		
		MainForm.DefInstance.lab_chem_ans_1.Text = CStr(n)
		
		diff_liq_1.DefInstance.Close()
		Exit Sub
' Any error, such as a missing box, reaches error_pro and leaves the form open.
error1: 
		error_pro()
	End Sub
End Class
