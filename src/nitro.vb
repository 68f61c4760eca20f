' A dialog that turns seven numeric text boxes into carbon, hydrogen and nitrogen totals, writes
' them into three labels on MainForm's default instance, then closes. Each box that holds a
' positive number adds its value times a fixed factor per element. A shared default instance is
' created on demand through DefInstance, and the constructor claims that slot when DefInstance is
' building it or when this form is the entry-point type. A key handler on the last box discards
' printable non-digit characters.
Option Strict Off
Option Explicit On
Friend Class nitro
	Inherits System.Windows.Forms.Form
    Private Shared m_vb6FormDefInstance As nitro
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        If m_vb6FormDefInstance Is Nothing Then
            ' The flag is true only while the DefInstance getter is inside New, so the instance it
            ' is building stores itself here.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Reading EntryPoint can fail, for example when the assembly has no entry point,
                ' and the empty Catch lets construction continue.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As nitro
        Get
            ' A closed form may be disposed, so a new default instance is built instead of handing
            ' back a dead form.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New nitro()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As nitro)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        On Error GoTo error_handler
        Dim cexp, hexp, nexp As Double
        cexp = 0
        hexp = 0
        nexp = 0
        ' Val reads the leading number, so blank or non-numeric text gives 0 and adds nothing. For
        ' example, 10 in this box adds 0.31, 0.95 and 0.28.
        If Val(_nit_0.Text) > 0 Then
            cexp = Val(_nit_0.Text) * 0.031 + cexp
            hexp = Val(_nit_0.Text) * 0.095 + hexp
            nexp = Val(_nit_0.Text) * 0.028 + nexp
        End If
        If Val(_nit_1.Text) > 0 Then
            cexp = Val(_nit_1.Text) * 0.031 + cexp
            ' This factor is negative, so this box lowers the hydrogen total: 10 here subtracts
            ' 1.35.
            hexp = Val(_nit_1.Text) * -0.135 + hexp
            nexp = Val(_nit_1.Text) * 0.037 + nexp
        End If
        If Val(_nit_2.Text) > 0 Then
            cexp = Val(_nit_2.Text) * 0.024 + cexp
            hexp = Val(_nit_2.Text) * 0.09 + hexp
            nexp = Val(_nit_2.Text) * 0.027 + nexp
        End If
        If Val(_nit_3.Text) > 0 Then
            cexp = Val(_nit_3.Text) * 0.014 + cexp
            hexp = Val(_nit_3.Text) * 0.17 + hexp
            nexp = Val(_nit_3.Text) * 0.042 + nexp
        End If
        If Val(_nit_4.Text) > 0 Then
            cexp = Val(_nit_4.Text) * 0.007 + cexp
            hexp = Val(_nit_4.Text) * 0.013 + hexp
            nexp = Val(_nit_4.Text) * 0.032 + nexp
        End If
        If Val(_nit_5.Text) > 0 Then
            cexp = Val(_nit_5.Text) * 0.06 + cexp
            hexp = Val(_nit_5.Text) * 0.36 + hexp
            nexp = Val(_nit_5.Text) * 0.08 + nexp
        End If
        If Val(_nit_6.Text) > 0 Then
            cexp = Val(_nit_6.Text) * 0.055 + cexp
            hexp = Val(_nit_6.Text) * 0.42 + hexp
            nexp = Val(_nit_6.Text) * 0.078 + nexp
        End If
        MainForm.DefInstance.lab_chem_ans_5.Text = CStr(cexp) '(carbon)
        MainForm.DefInstance.lab_chem_ans_12.Text = CStr(hexp) '(hydrogen)
        MainForm.DefInstance.lab_chem_ans_19.Text = CStr(nexp) '(nitrogen)
        ' The form closes only when every step succeeded; on error, error_pro runs and the form
        ' stays open.
        DefInstance.Close()
        Exit Sub
error_handler: 
        error_pro()

    End Sub
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        DefInstance.Close()
    End Sub

    Private Sub nit_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles _nit_6.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            ' Digits 48 to 57 and control keys below 32, such as backspace, pass through, and
            ' every other printable character is rejected.
            Case 47, 46, 32 To 45, 58 To 126
                ascii_check()
                KeyAscii = 0
        End Select
        If KeyAscii = 0 Then
            ' Handled stops the rejected key from reaching the text box.
            eventArgs.Handled = True
        End If
    End Sub

End Class
