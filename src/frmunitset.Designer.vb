<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class frmunitset
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnok = New System.Windows.Forms.Button
        Me.lblunitset = New System.Windows.Forms.Label
        Me.cmbunitset = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(64, 104)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(88, 24)
        Me.btnok.TabIndex = 0
        Me.btnok.Text = "&Ok"
        '
        'lblunitset
        '
        Me.lblunitset.Location = New System.Drawing.Point(8, 16)
        Me.lblunitset.Name = "lblunitset"
        Me.lblunitset.Size = New System.Drawing.Size(216, 40)
        Me.lblunitset.TabIndex = 2
        Me.lblunitset.Text = "Select the required decimal places from the list box:"
        '
        'cmbunitset
        '
        Me.cmbunitset.Items.AddRange(New Object() {"0.0", "0.00", "0.000", "0.0000", "0.00000", "0.000000", "0.0000000", "0.00000000", "0.000000000", "0.0000000000", "0.00000000000"})
        Me.cmbunitset.Location = New System.Drawing.Point(8, 64)
        Me.cmbunitset.Name = "cmbunitset"
        Me.cmbunitset.Size = New System.Drawing.Size(208, 21)
        Me.cmbunitset.TabIndex = 3
        Me.cmbunitset.Text = "0.00"
        '
        'frmunitset
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbunitset)
        Me.Controls.Add(Me.lblunitset)
        Me.Controls.Add(Me.btnok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmunitset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Set"
        Me.ResumeLayout(False)

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents lblunitset As System.Windows.Forms.Label
    Friend WithEvents cmbunitset As System.Windows.Forms.ComboBox
#End Region
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As frmunitset
    Private Shared m_InitializingDefInstance As Boolean
    Public Shared Property DefInstance() As frmunitset
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmunitset
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As frmunitset)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region

End Class
