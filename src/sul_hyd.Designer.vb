<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class sul_hyd
#Region "Windows 窗体设计器生成的代码 "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not components Is Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(sul_hyd))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._comp_con_32 = New System.Windows.Forms.TextBox
		Me._comp_con_33 = New System.Windows.Forms.TextBox
		Me._comp_con_34 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me._Label1_46 = New System.Windows.Forms.Label
		Me._Line50_6 = New System.Windows.Forms.Label
		Me._Label1_47 = New System.Windows.Forms.Label
		Me._Line50_7 = New System.Windows.Forms.Label
		Me._Line53_0 = New System.Windows.Forms.Label
		Me._Label1_48 = New System.Windows.Forms.Label
		Me._Line53_1 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(279, 186)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(84, 29)
		Me.Command1.TabIndex = 3
		Me.Command1.Text = "&Okay"
		Me._comp_con_32.AcceptsReturn = True
		Me._comp_con_32.AutoSize = False
		Me._comp_con_32.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_32.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_32.Location = New System.Drawing.Point(116, 77)
		Me._comp_con_32.MaxLength = 0
		Me._comp_con_32.Name = "_comp_con_32"
		Me._comp_con_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_32.Size = New System.Drawing.Size(26, 21)
		Me._comp_con_32.TabIndex = 0
		Me._comp_con_32.Text = ""
		Me._comp_con_33.AcceptsReturn = True
		Me._comp_con_33.AutoSize = False
		Me._comp_con_33.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_33.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_33.Location = New System.Drawing.Point(116, 103)
		Me._comp_con_33.MaxLength = 0
		Me._comp_con_33.Name = "_comp_con_33"
		Me._comp_con_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_33.Size = New System.Drawing.Size(26, 21)
		Me._comp_con_33.TabIndex = 1
		Me._comp_con_33.Text = ""
		Me._comp_con_34.AcceptsReturn = True
		Me._comp_con_34.AutoSize = False
		Me._comp_con_34.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_34.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_34.Location = New System.Drawing.Point(116, 129)
		Me._comp_con_34.MaxLength = 0
		Me._comp_con_34.Name = "_comp_con_34"
		Me._comp_con_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_34.Size = New System.Drawing.Size(26, 21)
		Me._comp_con_34.TabIndex = 2
		Me._comp_con_34.Text = ""
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Red
		Me.Label5.Location = New System.Drawing.Point(6, 4)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(353, 59)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & " when completed."
		Me._Label1_46.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_46.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_46.Location = New System.Drawing.Point(56, 80)
		Me._Label1_46.Name = "_Label1_46"
		Me._Label1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_46.Size = New System.Drawing.Size(28, 19)
		Me._Label1_46.TabIndex = 8
		Me._Label1_46.Text = "SH"
		Me._Line50_6.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line50_6.Location = New System.Drawing.Point(43, 86)
		Me._Line50_6.Name = "_Line50_6"
		Me._Line50_6.Size = New System.Drawing.Size(9, 1)
		Me._Line50_6.TabIndex = 10
		Me._Label1_47.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_47.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_47.Location = New System.Drawing.Point(57, 106)
		Me._Label1_47.Name = "_Label1_47"
		Me._Label1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_47.Size = New System.Drawing.Size(19, 19)
		Me._Label1_47.TabIndex = 7
		Me._Label1_47.Text = "S"
		Me._Line50_7.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line50_7.Location = New System.Drawing.Point(45, 112)
		Me._Line50_7.Name = "_Line50_7"
		Me._Line50_7.Size = New System.Drawing.Size(8, 1)
		Me._Line50_7.TabIndex = 11
		Me._Line53_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line53_0.Location = New System.Drawing.Point(75, 112)
		Me._Line53_0.Name = "_Line53_0"
		Me._Line53_0.Size = New System.Drawing.Size(12, 1)
		Me._Line53_0.TabIndex = 12
		Me._Label1_48.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_48.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_48.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_48.Location = New System.Drawing.Point(46, 134)
		Me._Label1_48.Name = "_Label1_48"
		Me._Label1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_48.Size = New System.Drawing.Size(24, 21)
		Me._Label1_48.TabIndex = 6
		Me._Label1_48.Text = "H"
		Me._Line53_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line53_1.Location = New System.Drawing.Point(70, 139)
		Me._Line53_1.Name = "_Line53_1"
		Me._Line53_1.Size = New System.Drawing.Size(12, 1)
		Me._Line53_1.TabIndex = 13
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Blue
		Me.Label7.Location = New System.Drawing.Point(50, 166)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(157, 52)
		Me.Label7.TabIndex = 5
		Me.Label7.Text = "(H- for formic acid, formates,hcn, etc.)"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(365, 218)
		Me.Controls.Add(Command1)
		Me.Controls.Add(_comp_con_32)
		Me.Controls.Add(_comp_con_33)
		Me.Controls.Add(_comp_con_34)
		Me.Controls.Add(Label5)
		Me.Controls.Add(_Label1_46)
		Me.Controls.Add(_Line50_6)
		Me.Controls.Add(_Label1_47)
		Me.Controls.Add(_Line50_7)
		Me.Controls.Add(_Line53_0)
		Me.Controls.Add(_Label1_48)
		Me.Controls.Add(_Line53_1)
		Me.Controls.Add(Label7)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "sul_hyd"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Sulphur/Hydrogen"
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _comp_con_32 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_33 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_34 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_46 As System.Windows.Forms.Label
	Public WithEvents _Line50_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_47 As System.Windows.Forms.Label
	Public WithEvents _Line50_7 As System.Windows.Forms.Label
	Public WithEvents _Line53_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_48 As System.Windows.Forms.Label
	Public WithEvents _Line53_1 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
#End Region 
End Class
