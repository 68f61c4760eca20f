''' <summary>
''' Form whose shared default instance is created on first use through DefInstance and is rebuilt
''' once disposed, and whose exit button closes that default instance.
''' </summary>
Friend Class ppro
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' The flag is set only while the DefInstance getter builds a form, so that form stores
			' itself as the default.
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
	Private Shared m_vb6FormDefInstance As ppro
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As ppro
		Get
			' A disposed form is replaced, so reading DefInstance after Close yields a fresh form.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New ppro()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As ppro)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 
	
	Private Sub ppexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ppexit.Click
        ' This closes the shared default instance, which is this form only when it holds that
        ' slot.
        DefInstance.Close()
	End Sub
End Class
