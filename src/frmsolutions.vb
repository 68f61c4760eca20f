''' <summary>
''' A form that keeps one shared default instance, which is created on first access and rebuilt if
''' it has been disposed. The form closes itself when btn_sol is clicked, and its load and
''' label-click handlers do nothing.
''' </summary>
Public Class frmsolutions
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "
    Private Shared m_vb6FormDefInstance As frmsolutions
    ''' <summary>
    ''' True only while the DefInstance getter runs New, so the constructor knows to register itself
    ''' as the default instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Shared Property DefInstance() As frmsolutions
        Get
            ' A disposed form is replaced rather than returned, for example after it was closed
            ' and disposed.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsolutions()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmsolutions)
            ' Any value is stored, including Nothing, which makes the next Get build a fresh form.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry-point lookup is swallowed, leaving the default
                ' instance unset.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' Registers itself only when this form's type declares the assembly entry
                        ' point.
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
    End Sub

#End Region

    Private Sub btn_sol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sol.Click
        ' If closing disposes the form, the next DefInstance access creates a new one.
        Me.Close()

    End Sub

    Private Sub frmsolutions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub lab_ans_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_7.Click

    End Sub

    Private Sub lab_ans_prs_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_prs_13.Click

    End Sub

    Private Sub lab_ans_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_1.Click

    End Sub

    Private Sub lab_ans_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lab_ans_4.Click

    End Sub
End Class
