Partial Class nitro
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(nitro))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._nit_6 = New System.Windows.Forms.TextBox
        Me._nit_5 = New System.Windows.Forms.TextBox
        Me._nit_4 = New System.Windows.Forms.TextBox
        Me._nit_3 = New System.Windows.Forms.TextBox
        Me._nit_2 = New System.Windows.Forms.TextBox
        Me._nit_1 = New System.Windows.Forms.TextBox
        Me._nit_0 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Line5_3 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Line5_2 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Line5_1 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Line5_0 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line2_1 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(342, 264)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(81, 33)
        Me.Command1.TabIndex = 7
        Me.Command1.Text = "&Okay"
        '
        '_nit_6
        '
        Me._nit_6.AcceptsReturn = True
        Me._nit_6.AutoSize = False
        Me._nit_6.BackColor = System.Drawing.SystemColors.Window
        Me._nit_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_6.Location = New System.Drawing.Point(147, 275)
        Me._nit_6.MaxLength = 0
        Me._nit_6.Name = "_nit_6"
        Me._nit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_6.Size = New System.Drawing.Size(29, 23)
        Me._nit_6.TabIndex = 6
        Me._nit_6.Text = ""
        '
        '_nit_5
        '
        Me._nit_5.AcceptsReturn = True
        Me._nit_5.AutoSize = False
        Me._nit_5.BackColor = System.Drawing.SystemColors.Window
        Me._nit_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_5.Location = New System.Drawing.Point(147, 237)
        Me._nit_5.MaxLength = 0
        Me._nit_5.Name = "_nit_5"
        Me._nit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_5.Size = New System.Drawing.Size(29, 24)
        Me._nit_5.TabIndex = 5
        Me._nit_5.Text = ""
        '
        '_nit_4
        '
        Me._nit_4.AcceptsReturn = True
        Me._nit_4.AutoSize = False
        Me._nit_4.BackColor = System.Drawing.SystemColors.Window
        Me._nit_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_4.Location = New System.Drawing.Point(147, 207)
        Me._nit_4.MaxLength = 0
        Me._nit_4.Name = "_nit_4"
        Me._nit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_4.Size = New System.Drawing.Size(29, 24)
        Me._nit_4.TabIndex = 4
        Me._nit_4.Text = ""
        '
        '_nit_3
        '
        Me._nit_3.AcceptsReturn = True
        Me._nit_3.AutoSize = False
        Me._nit_3.BackColor = System.Drawing.SystemColors.Window
        Me._nit_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_3.Location = New System.Drawing.Point(147, 173)
        Me._nit_3.MaxLength = 0
        Me._nit_3.Name = "_nit_3"
        Me._nit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_3.Size = New System.Drawing.Size(29, 24)
        Me._nit_3.TabIndex = 3
        Me._nit_3.Text = ""
        '
        '_nit_2
        '
        Me._nit_2.AcceptsReturn = True
        Me._nit_2.AutoSize = False
        Me._nit_2.BackColor = System.Drawing.SystemColors.Window
        Me._nit_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_2.Location = New System.Drawing.Point(147, 142)
        Me._nit_2.MaxLength = 0
        Me._nit_2.Name = "_nit_2"
        Me._nit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_2.Size = New System.Drawing.Size(29, 24)
        Me._nit_2.TabIndex = 2
        Me._nit_2.Text = ""
        '
        '_nit_1
        '
        Me._nit_1.AcceptsReturn = True
        Me._nit_1.AutoSize = False
        Me._nit_1.BackColor = System.Drawing.SystemColors.Window
        Me._nit_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_1.Location = New System.Drawing.Point(147, 103)
        Me._nit_1.MaxLength = 0
        Me._nit_1.Name = "_nit_1"
        Me._nit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_1.Size = New System.Drawing.Size(29, 24)
        Me._nit_1.TabIndex = 1
        Me._nit_1.Text = ""
        '
        '_nit_0
        '
        Me._nit_0.AcceptsReturn = True
        Me._nit_0.AutoSize = False
        Me._nit_0.BackColor = System.Drawing.SystemColors.Window
        Me._nit_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._nit_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._nit_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._nit_0.Location = New System.Drawing.Point(147, 58)
        Me._nit_0.MaxLength = 0
        Me._nit_0.Name = "_nit_0"
        Me._nit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._nit_0.Size = New System.Drawing.Size(29, 23)
        Me._nit_0.TabIndex = 0
        Me._nit_0.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(5, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(417, 44)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Line5_3
        '
        Me._Line5_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line5_3.Location = New System.Drawing.Point(24, 197)
        Me._Line5_3.Name = "_Line5_3"
        Me._Line5_3.Size = New System.Drawing.Size(1, 11)
        Me._Line5_3.TabIndex = 17
        '
        '_Line1_4
        '
        Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_4.Location = New System.Drawing.Point(10, 214)
        Me._Line1_4.Name = "_Line1_4"
        Me._Line1_4.Size = New System.Drawing.Size(12, 1)
        Me._Line1_4.TabIndex = 18
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(22, 209)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(115, 22)
        Me._Label1_4.TabIndex = 15
        Me._Label1_4.Text = "N---  (ring)"
        '
        '_Line5_2
        '
        Me._Line5_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line5_2.Location = New System.Drawing.Point(22, 162)
        Me._Line5_2.Name = "_Line5_2"
        Me._Line5_2.Size = New System.Drawing.Size(1, 11)
        Me._Line5_2.TabIndex = 19
        '
        '_Line1_3
        '
        Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_3.Location = New System.Drawing.Point(7, 179)
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_3.Size = New System.Drawing.Size(12, 1)
        Me._Line1_3.TabIndex = 20
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(20, 174)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(115, 23)
        Me._Label1_3.TabIndex = 14
        Me._Label1_3.Text = "N---  (non ring)"
        '
        '_Line5_1
        '
        Me._Line5_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line5_1.Location = New System.Drawing.Point(23, 130)
        Me._Line5_1.Name = "_Line5_1"
        Me._Line5_1.Size = New System.Drawing.Size(1, 11)
        Me._Line5_1.TabIndex = 21
        '
        '_Line1_2
        '
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Location = New System.Drawing.Point(9, 147)
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_2.Size = New System.Drawing.Size(12, 1)
        Me._Line1_2.TabIndex = 22
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(22, 142)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(115, 23)
        Me._Label1_2.TabIndex = 13
        Me._Label1_2.Text = "NH ( ring)"
        '
        '_Line5_0
        '
        Me._Line5_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line5_0.Location = New System.Drawing.Point(24, 91)
        Me._Line5_0.Name = "_Line5_0"
        Me._Line5_0.Size = New System.Drawing.Size(1, 11)
        Me._Line5_0.TabIndex = 23
        '
        '_Line1_0
        '
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(11, 66)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(11, 1)
        Me._Line1_0.TabIndex = 24
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(24, 60)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(112, 24)
        Me._Label1_0.TabIndex = 12
        Me._Label1_0.Text = "NH2"
        '
        '_Line1_1
        '
        Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_1.Location = New System.Drawing.Point(10, 108)
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_1.Size = New System.Drawing.Size(12, 1)
        Me._Line1_1.TabIndex = 25
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(22, 103)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(115, 23)
        Me._Label1_1.TabIndex = 11
        Me._Label1_1.Text = "NH (non ring)"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(19, 237)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(107, 26)
        Me._Label2_1.TabIndex = 10
        Me._Label2_1.Text = "CN"
        '
        '_Line1_5
        '
        Me._Line1_5.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_5.Location = New System.Drawing.Point(6, 244)
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_5.Size = New System.Drawing.Size(11, 1)
        Me._Line1_5.TabIndex = 26
        '
        '_Line2_1
        '
        Me._Line2_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_1.Location = New System.Drawing.Point(6, 280)
        Me._Line2_1.Name = "_Line2_1"
        Me._Line2_1.Size = New System.Drawing.Size(16, 1)
        Me._Line2_1.TabIndex = 27
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(22, 273)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(99, 21)
        Me._Label1_5.TabIndex = 9
        Me._Label1_5.Text = "NO2"
        '
        'nitro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(424, 299)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._nit_6)
        Me.Controls.Add(Me._nit_5)
        Me.Controls.Add(Me._nit_4)
        Me.Controls.Add(Me._nit_3)
        Me.Controls.Add(Me._nit_2)
        Me.Controls.Add(Me._nit_1)
        Me.Controls.Add(Me._nit_0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me._Line5_3)
        Me.Controls.Add(Me._Line1_4)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Line5_2)
        Me.Controls.Add(Me._Line1_3)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Line5_1)
        Me.Controls.Add(Me._Line1_2)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Line5_0)
        Me.Controls.Add(Me._Line1_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Line1_1)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Line1_5)
        Me.Controls.Add(Me._Line2_1)
        Me.Controls.Add(Me._Label1_5)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "nitro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nitrogen"
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _nit_6 As System.Windows.Forms.TextBox
	Public WithEvents _nit_5 As System.Windows.Forms.TextBox
	Public WithEvents _nit_4 As System.Windows.Forms.TextBox
	Public WithEvents _nit_3 As System.Windows.Forms.TextBox
	Public WithEvents _nit_2 As System.Windows.Forms.TextBox
	Public WithEvents _nit_1 As System.Windows.Forms.TextBox
	Public WithEvents _nit_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Line5_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Line5_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Line5_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line5_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
#End Region 
End Class
