Partial Class mis
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Command2 As System.Windows.Forms.Button
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents _m_m_1 As System.Windows.Forms.TextBox
    Public WithEvents _m_m_0 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Line4_1 As System.Windows.Forms.Label
    Public WithEvents _Line3_0 As System.Windows.Forms.Label
    Public WithEvents _Line2_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Line4_0 As System.Windows.Forms.Label
    Public WithEvents _Line3_1 As System.Windows.Forms.Label
    Public WithEvents _Line2_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(mis))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me._m_m_1 = New System.Windows.Forms.TextBox
        Me._m_m_0 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line4_1 = New System.Windows.Forms.Label
        Me._Line3_0 = New System.Windows.Forms.Label
        Me._Line2_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Line4_0 = New System.Windows.Forms.Label
        Me._Line3_1 = New System.Windows.Forms.Label
        Me._Line2_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(274, 129)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(60, 34)
        Me.Command2.TabIndex = 3
        Me.Command2.Text = "e&Xit"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(275, 83)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(60, 34)
        Me.Command1.TabIndex = 2
        Me.Command1.Text = "&Okay"
        '
        '_m_m_1
        '
        Me._m_m_1.AcceptsReturn = True
        Me._m_m_1.AutoSize = False
        Me._m_m_1.BackColor = System.Drawing.SystemColors.Window
        Me._m_m_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m_m_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m_m_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._m_m_1.Location = New System.Drawing.Point(92, 110)
        Me._m_m_1.MaxLength = 0
        Me._m_m_1.Name = "_m_m_1"
        Me._m_m_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m_m_1.Size = New System.Drawing.Size(25, 28)
        Me._m_m_1.TabIndex = 1
        Me._m_m_1.Text = ""
        '
        '_m_m_0
        '
        Me._m_m_0.AcceptsReturn = True
        Me._m_m_0.AutoSize = False
        Me._m_m_0.BackColor = System.Drawing.SystemColors.Window
        Me._m_m_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m_m_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m_m_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._m_m_0.Location = New System.Drawing.Point(92, 59)
        Me._m_m_0.MaxLength = 0
        Me._m_m_0.Name = "_m_m_0"
        Me._m_m_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m_m_0.Size = New System.Drawing.Size(25, 28)
        Me._m_m_0.TabIndex = 0
        Me._m_m_0.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(4, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(324, 49)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confir" & _
            "m when completed."
        '
        '_Line4_1
        '
        Me._Line4_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line4_1.Location = New System.Drawing.Point(55, 124)
        Me._Line4_1.Name = "_Line4_1"
        Me._Line4_1.Size = New System.Drawing.Size(19, 1)
        Me._Line4_1.TabIndex = 7
        '
        '_Line3_0
        '
        Me._Line3_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line3_0.Location = New System.Drawing.Point(33, 142)
        Me._Line3_0.Name = "_Line3_0"
        Me._Line3_0.Size = New System.Drawing.Size(1, 15)
        Me._Line3_0.TabIndex = 8
        '
        '_Line2_0
        '
        Me._Line2_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_0.Location = New System.Drawing.Point(33, 106)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(1, 12)
        Me._Line2_0.TabIndex = 9
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(30, 119)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(25, 21)
        Me._Label1_0.TabIndex = 5
        Me._Label1_0.Text = "B"
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(16, 123)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(10, 1)
        Me._Line1_0.TabIndex = 10
        '
        '_Line4_0
        '
        Me._Line4_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line4_0.Location = New System.Drawing.Point(55, 70)
        Me._Line4_0.Name = "_Line4_0"
        Me._Line4_0.Size = New System.Drawing.Size(19, 1)
        Me._Line4_0.TabIndex = 11
        '
        '_Line3_1
        '
        Me._Line3_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line3_1.Location = New System.Drawing.Point(33, 83)
        Me._Line3_1.Name = "_Line3_1"
        Me._Line3_1.Size = New System.Drawing.Size(1, 15)
        Me._Line3_1.TabIndex = 12
        '
        '_Line2_2
        '
        Me._Line2_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_2.Location = New System.Drawing.Point(33, 51)
        Me._Line2_2.Name = "_Line2_2"
        Me._Line2_2.Size = New System.Drawing.Size(1, 12)
        Me._Line2_2.TabIndex = 13
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(30, 64)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(22, 18)
        Me._Label1_3.TabIndex = 4
        Me._Label1_3.Text = "Si"
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_3.Location = New System.Drawing.Point(16, 68)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(10, 1)
        Me._Line1_3.TabIndex = 14
        '
        'mis
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(334, 164)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._m_m_1)
        Me.Controls.Add(Me._m_m_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line4_1)
        Me.Controls.Add(Me._Line3_0)
        Me.Controls.Add(Me._Line2_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Line4_0)
        Me.Controls.Add(Me._Line3_1)
        Me.Controls.Add(Me._Line2_2)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Line1_3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mis"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Miscellaneous"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
