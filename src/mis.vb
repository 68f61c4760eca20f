''' <summary>
''' Totals two numeric entries into mole and gram figures and writes them to MainForm's labels. A
''' shared default instance is kept: the constructor adopts a new instance while DefInstance is
''' building one, or when this type declares the entry point. DefInstance replaces a missing or
''' disposed default. The quit button closes that default instance.
''' </summary>
Friend Class mis
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As mis
	Private Shared m_InitializingDefInstance As Boolean

	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			' The flag is true only while DefInstance's getter constructs, so that new object
			' becomes the default.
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

    Public Shared Property DefInstance() As mis
        Get
            ' A disposed form cannot be shown again, so a closed default is replaced.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New mis
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As mis)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim chem_mol As Double
        Dim chem_gm As Double
        Dim chem_answer As Double
        On Error GoTo Err_er

        chem_mol = 0
        chem_gm = 0
        chem_answer = 0

        ' Val reads the leading number, so empty or non-numeric text gives 0 and is skipped.
        ' Example: 10 here and 5 below gives 0.3 + 0.15 = 0.45 mol and 5.4 g.
        If (Val(_m_m_0.Text) > 0) Then

            chem_mol = ((Val(_m_m_0.Text)) * 0.03) + chem_mol
            chem_gm = ((Val(_m_m_0.Text)) * 0.54) + chem_gm
            chem_answer = (0)

        End If

        If (Val(_m_m_1.Text) > 0) Then
            chem_mol = ((Val(_m_m_1.Text)) * 0.03) + chem_mol
            chem_gm = (0) + chem_gm
            chem_answer = (0)
        End If

        With MainForm.DefInstance
            .lab_chem_ans_7.Text = chem_mol
            .lab_chem_ans_14.Text = chem_gm
            .lab_chem_ans_21.Text = chem_answer
        End With

' Reached after the labels are written as well as on error.
Err_er:
        error_pro()
    End Sub

    ' QuitButton
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        DefInstance.Close()
    End Sub

    ' CHECK THE PROHIBITED CHARACTERS
    Private Sub m_m_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _m_m_1.KeyPress
		Dim keyAscii As Short = Asc(eventArgs.KeyChar)
		Select Case keyAscii
			' Keys.Delete equals 46, the period code, so space through tilde are rejected except
			' digits 48 to 57.
			Case 47, System.Windows.Forms.Keys.Delete, 32 To 45, 58 To 126
				ascii_check()
				keyAscii = 0
		End Select
		If keyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub

End Class
