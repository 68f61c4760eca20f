Option Strict Off
Option Explicit On
Friend Class frmsplash
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds the form DefInstance returns; the getter replaces it once it is Nothing or disposed,
    ''' so a closed splash is rebuilt on the next read.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmsplash
    ''' <summary>
    ''' Set True only around the getter's New call; this class's constructor never reads it.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Owned by components, which InitializeComponent creates before the timer.
    ''' </summary>
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Private components As System.ComponentModel.IContainer

    Public Shared Property DefInstance() As frmsplash
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmsplash()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmsplash)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        Me.Timer1.Interval = 100
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 48)
        Me.ProgressBar1.Maximum = 6000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(368, 24)
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmsplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WindowsApplication4"
        Me.ResumeLayout(False)
    End Sub
End Class
