' Works out a Fuller diffusion volume from the counts typed into the _gas_v boxes. Each positive
' count is multiplied by its entry in volume, and the products are summed. The gas_con flag
' decides whether the sum goes to MainForm's lab_chem_ans_1 or lab_chem_ans_2, and then the form
' closes. DefInstance builds the shared form on demand and rebuilds it after disposal.
Option Strict Off
Option Explicit On
Friend Class gasdiff
	Inherits System.Windows.Forms.Form
	
	' Fuller diffusion volumes of the atoms, structures and molecules captioned beside _gas_v_0 to
	' _gas_v_27.
	Private Shared ReadOnly volume() As Double = {16.5, 1.98, 5.48, 5.69, 19.5, 17.0, -20.2, -20.2, 7.07, 6.7, 2.88, 17.9, 16.6, 20.1, 16.1, 22.8, 37.9, 5.59, 18.9, 26.9, 35.9, 14.9, 12.7, 114.8, 69.7, 37.7, 67.2, 41.1}
	Private Shared ReadOnly caption() As String = {"C", "H", "O", "N", "Cl", "S", "Aromatic ring", "Heterocyclic ring", "H2", "D2", "He", "N2", "O2", "Air", "Ar", "Kr", "Xe", "Ne", "CO", "CO2", "N2O", "NH3", "H2O", "CCl2F2", "SF6", "Cl2", "Br2", "SO2"}
	
	Public Sub New()
		MyBase.New()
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
	Private Shared m_vb6FormDefInstance As gasdiff
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As gasdiff
		Get
			' A disposed default is replaced, so reopening the form after Close gives a fresh
			' instance.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New gasdiff()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As gasdiff)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo error1
		
		Dim n As Double
		Dim i As Integer
		n = 0
		' Example: 1 H2O gives 12.7. The ring counts lower the total.
		For i = 0 To volume.Length - 1
			' A ring count is positive but its volume is negative: 6 C, 6 H and 1 aromatic ring
			' give 99 + 11.88 - 20.2 = 90.68.
			If Val(_gas_v(i).Text) > 0 Then
				n = n + Val(_gas_v(i).Text) * volume(i)
			End If
		Next
		
		' Both contribution buttons open this one form; gas_con, set by the button, tells A from B.
		If gas_con = True Then
			MainForm.DefInstance.lab_chem_ans_1.Text = CStr(n)
		Else
			MainForm.DefInstance.lab_chem_ans_2.Text = CStr(n)
		End If
		
		gasdiff.DefInstance.Close()
		Exit Sub
error1: 
		error_pro()
	End Sub
End Class
