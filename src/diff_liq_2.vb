' Collects numbers typed into a form, multiplies each positive one by a fixed coefficient, and
' adds the products into one running total. The total is written to a label on the shared MainForm
' instance, and then this form closes itself. A shared default instance is created on demand and
' re-created once disposed. The constructor registers an instance as that default when DefInstance
' is building it, or when this form's type holds the program's entry point.
Option Strict Off
Option Explicit On
Friend Class diff_liq_2
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		MyBase.New()
		' An existing default instance is never replaced here, so only the first qualifying
		' construction registers itself.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					' Reading EntryPoint.DeclaringType throws when no managed entry point exists;
					' the empty Catch then leaves the default unset.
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
	Private Shared m_vb6FormDefInstance As diff_liq_2
	Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As diff_liq_2
		Get
			' A disposed form cannot be shown again, so a closed default is replaced with a fresh
			' one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
                m_vb6FormDefInstance = New diff_liq_2()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
        Set(ByVal Value As diff_liq_2)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		On Error GoTo error1
		
		Dim n As Double
		n = 0
		' Val yields 0 for blank or non-numeric text, so those boxes are skipped; for example, 10
		' here adds 0.216.
		If Val(_diff_lq_35.Text) > 0 Then 
			n = n + Val(_diff_lq_35.Text) * 0.0216
		End If
		If Val(_diff_lq_36.Text) > 0 Then 
			n = n + Val(_diff_lq_36.Text) * 0.0246
		End If
		
		If Val(_diff_lq_37.Text) > 0 Then 
			n = n + Val(_diff_lq_37.Text) * 0.0156
		End If
		
		If Val(_diff_lq_38.Text) > 0 Then 
			n = n + Val(_diff_lq_38.Text) * 0.0162
		End If
		
		If Val(_diff_lq_39.Text) > 0 Then 
			n = n + Val(_diff_lq_39.Text) * 0.0105
		End If
		
		
		If Val(_diff_lq_40.Text) > 0 Then 
			n = n + Val(_diff_lq_40.Text) * 0.012
		End If
		
		If Val(_diff_lq_41.Text) > 0 Then 
			n = n + Val(_diff_lq_41.Text) * 0.0108
		End If
		
		If Val(_diff_lq_42.Text) > 0 Then 
			n = n + Val(_diff_lq_42.Text) * 0.0074
		End If
		
		If Val(_diff_lq_43.Text) > 0 Then 
			n = n + Val(_diff_lq_43.Text) * 0.0091
		End If
		
		If Val(_diff_lq_44.Text) > 0 Then 
			n = n + Val(_diff_lq_44.Text) * 0.0099
		End If
		
		If Val(_diff_lq_45.Text) > 0 Then 
			n = n + Val(_diff_lq_45.Text) * 0.011
		End If
		
		If Val(_diff_lq_46.Text) > 0 Then 
			n = n + Val(_diff_lq_46.Text) * 0.012
		End If
		
		If Val(_diff_lq_47.Text) > 0 Then 
			n = n + Val(_diff_lq_47.Text) * 0.0083
		End If
		
		If Val(_diff_lq_48.Text) > 0 Then 
			' This box and the ones after it have negative coefficients; for example, 10 here
			' subtracts 0.06 from the total.
			n = n + Val(_diff_lq_48.Text) * - 0.006
		End If
		
		If Val(_diff_lq_49.Text) > 0 Then 
			n = n + Val(_diff_lq_49.Text) * - 0.0085
		End If
		
		If Val(_diff_lq_50.Text) > 0 Then 
			n = n + Val(_diff_lq_50.Text) * - 0.0115
		End If
		
		If Val(_diff_lq_51.Text) > 0 Then 
			n = n + Val(_diff_lq_51.Text) * - 0.015
		End If
		
		If Val(_diff_lq_52.Text) > 0 Then 
			n = n + Val(_diff_lq_52.Text) * - 0.03
		End If
		
		If Val(_diff_lq_53.Text) > 0 Then 
			n = n + Val(_diff_lq_53.Text) * - 0.0475
		End If
		
		' With every box empty or non-positive, the label shows "0".
		MainForm.DefInstance.lab_chem_ans_2.Text = CStr(n)
		
		diff_liq_2.DefInstance.Close()
		Exit Sub
' Any runtime error above jumps here after the Close call, so the form stays open and error_pro
' handles it.
error1: 
		error_pro()
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		DefInstance.Close()
	End Sub
End Class
