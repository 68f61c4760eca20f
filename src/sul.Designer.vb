Partial Class sul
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
	Public WithEvents _s_s_3 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_2 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_1 As System.Windows.Forms.TextBox
	Public WithEvents _s_s_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(sul))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me._s_s_3 = New System.Windows.Forms.TextBox
        Me._s_s_2 = New System.Windows.Forms.TextBox
        Me._s_s_1 = New System.Windows.Forms.TextBox
        Me._s_s_0 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(275, 151)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(62, 29)
        Me.Command2.TabIndex = 5
        Me.Command2.Text = "e&Xit"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(275, 106)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(62, 30)
        Me.Command1.TabIndex = 4
        Me.Command1.Text = "&Okay"
        '
        '_s_s_3
        '
        Me._s_s_3.AcceptsReturn = True
        Me._s_s_3.AutoSize = False
        Me._s_s_3.BackColor = System.Drawing.SystemColors.Window
        Me._s_s_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._s_s_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._s_s_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._s_s_3.Location = New System.Drawing.Point(112, 168)
        Me._s_s_3.MaxLength = 0
        Me._s_s_3.Name = "_s_s_3"
        Me._s_s_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._s_s_3.Size = New System.Drawing.Size(25, 21)
        Me._s_s_3.TabIndex = 3
        Me._s_s_3.Text = ""
        '
        '_s_s_2
        '
        Me._s_s_2.AcceptsReturn = True
        Me._s_s_2.AutoSize = False
        Me._s_s_2.BackColor = System.Drawing.SystemColors.Window
        Me._s_s_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._s_s_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._s_s_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._s_s_2.Location = New System.Drawing.Point(112, 142)
        Me._s_s_2.MaxLength = 0
        Me._s_s_2.Name = "_s_s_2"
        Me._s_s_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._s_s_2.Size = New System.Drawing.Size(25, 21)
        Me._s_s_2.TabIndex = 2
        Me._s_s_2.Text = ""
        '
        '_s_s_1
        '
        Me._s_s_1.AcceptsReturn = True
        Me._s_s_1.AutoSize = False
        Me._s_s_1.BackColor = System.Drawing.SystemColors.Window
        Me._s_s_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._s_s_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._s_s_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._s_s_1.Location = New System.Drawing.Point(112, 115)
        Me._s_s_1.MaxLength = 0
        Me._s_s_1.Name = "_s_s_1"
        Me._s_s_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._s_s_1.Size = New System.Drawing.Size(25, 21)
        Me._s_s_1.TabIndex = 1
        Me._s_s_1.Text = ""
        '
        '_s_s_0
        '
        Me._s_s_0.AcceptsReturn = True
        Me._s_s_0.AutoSize = False
        Me._s_s_0.BackColor = System.Drawing.SystemColors.Window
        Me._s_s_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._s_s_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._s_s_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._s_s_0.Location = New System.Drawing.Point(112, 84)
        Me._s_s_0.MaxLength = 0
        Me._s_s_0.Name = "_s_s_0"
        Me._s_s_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._s_s_0.Size = New System.Drawing.Size(25, 21)
        Me._s_s_0.TabIndex = 0
        Me._s_s_0.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(8, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(337, 59)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confir" & _
            "m when completed."
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(57, 89)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(15, 1)
        Me._Line1_0.TabIndex = 11
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(77, 82)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(26, 24)
        Me._Label1_0.TabIndex = 9
        Me._Label1_0.Text = "F"
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Location = New System.Drawing.Point(57, 120)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(15, 1)
        Me._Line1_1.TabIndex = 12
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(77, 114)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(26, 24)
        Me._Label1_1.TabIndex = 8
        Me._Label1_1.Text = "CI"
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Location = New System.Drawing.Point(58, 149)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(14, 1)
        Me._Line1_2.TabIndex = 13
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(77, 142)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(27, 24)
        Me._Label1_2.TabIndex = 7
        Me._Label1_2.Text = "Br"
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_3.Location = New System.Drawing.Point(57, 177)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(15, 1)
        Me._Line1_3.TabIndex = 14
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(77, 171)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(26, 23)
        Me._Label1_3.TabIndex = 6
        Me._Label1_3.Text = "I"
        '
        'sul
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(349, 194)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._s_s_3)
        Me.Controls.Add(Me._s_s_2)
        Me.Controls.Add(Me._s_s_1)
        Me.Controls.Add(Me._s_s_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Line1_3)
        Me.Controls.Add(Me._Label1_3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "sul"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sulphur"
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
