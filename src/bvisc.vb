Option Strict Off
Option Explicit On
Friend Class bvisc
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Hold the intermediate exponents of the bvcal calculation; they are rewritten on each click.
	''' </summary>
	Dim bxt, bxxt As Double

	Public Sub New()
		MyBase.New()
		' Only the first instance becomes the default: one built by DefInstance, or the start-up
		' form.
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
	Private Shared m_vb6FormDefInstance As bvisc
	Private Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As bvisc
		Get
			' A closed form is disposed, so the next access builds a fresh one.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New bvisc()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region 

    Private Sub bvcal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bvcal.Click
		'main calculations
        On Error GoTo errlabel
        ' Val turns blank or non-numeric text into 0; with all six inputs at 1 the ratio is 2/2,
        ' so bxt = 0.001 - 2.9 = -2.899.
        bxt = Val(_md_2.Text) * ((Val(_md_5.Text) * Val(_md_3.Text) + Val(_md_6.Text) * Val(_md_4.Text)) / (Val(_md_5.Text) * Val(_md_0.Text) + Val(_md_6.Text) * Val(_md_1.Text))) * 0.001 - 2.9
        bxxt = 10 ^ bxt
        ' Continuing that example, 10^-2.899 ≈ 0.00126, and 10^0.00126 / 10 ≈ 0.1003 is shown.
        _bvans_6.Text = 10 ^ bxxt / 10
        Exit Sub
' Any runtime error in the calculation lands here, skipping the result assignment.
errlabel:
        Call error_pro()
	End Sub

	Private Sub bvexit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bvexit.Click
		DefInstance.Close()
	End Sub
End Class
