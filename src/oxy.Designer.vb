Partial Class oxy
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
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(oxy))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._o_o_9 = New System.Windows.Forms.TextBox
		Me._o_o_8 = New System.Windows.Forms.TextBox
		Me._o_o_7 = New System.Windows.Forms.TextBox
		Me._o_o_6 = New System.Windows.Forms.TextBox
		Me._o_o_5 = New System.Windows.Forms.TextBox
		Me._o_o_4 = New System.Windows.Forms.TextBox
		Me._o_o_3 = New System.Windows.Forms.TextBox
		Me._o_o_2 = New System.Windows.Forms.TextBox
		Me._o_o_1 = New System.Windows.Forms.TextBox
		Me._o_o_0 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Line2_2 = New System.Windows.Forms.Label
		Me._Line3_2 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Line2_1 = New System.Windows.Forms.Label
		Me._Line3_1 = New System.Windows.Forms.Label
		Me._Line4_2 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Line4_1 = New System.Windows.Forms.Label
		Me._Line4_0 = New System.Windows.Forms.Label
		Me._Line3_0 = New System.Windows.Forms.Label
		Me._Line2_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(386, 353)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(75, 37)
		Me.Command1.TabIndex = 10
		Me.Command1.Text = "&Okay"
		Me._o_o_9.AcceptsReturn = True
		Me._o_o_9.AutoSize = False
		Me._o_o_9.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_9.Location = New System.Drawing.Point(257, 368)
		Me._o_o_9.MaxLength = 0
		Me._o_o_9.Name = "_o_o_9"
		Me._o_o_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_9.Size = New System.Drawing.Size(26, 22)
		Me._o_o_9.TabIndex = 9
		Me._o_o_9.Text = ""
		Me._o_o_8.AcceptsReturn = True
		Me._o_o_8.AutoSize = False
		Me._o_o_8.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_8.Location = New System.Drawing.Point(168, 340)
		Me._o_o_8.MaxLength = 0
		Me._o_o_8.Name = "_o_o_8"
		Me._o_o_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_8.Size = New System.Drawing.Size(27, 21)
		Me._o_o_8.TabIndex = 8
		Me._o_o_8.Text = ""
		Me._o_o_7.AcceptsReturn = True
		Me._o_o_7.AutoSize = False
		Me._o_o_7.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_7.Location = New System.Drawing.Point(168, 305)
		Me._o_o_7.MaxLength = 0
		Me._o_o_7.Name = "_o_o_7"
		Me._o_o_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_7.Size = New System.Drawing.Size(27, 22)
		Me._o_o_7.TabIndex = 7
		Me._o_o_7.Text = ""
		Me._o_o_6.AcceptsReturn = True
		Me._o_o_6.AutoSize = False
		Me._o_o_6.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_6.Location = New System.Drawing.Point(168, 268)
		Me._o_o_6.MaxLength = 0
		Me._o_o_6.Name = "_o_o_6"
		Me._o_o_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_6.Size = New System.Drawing.Size(27, 21)
		Me._o_o_6.TabIndex = 6
		Me._o_o_6.Text = ""
		Me._o_o_5.AcceptsReturn = True
		Me._o_o_5.AutoSize = False
		Me._o_o_5.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_5.Location = New System.Drawing.Point(168, 228)
		Me._o_o_5.MaxLength = 0
		Me._o_o_5.Name = "_o_o_5"
		Me._o_o_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_5.Size = New System.Drawing.Size(27, 22)
		Me._o_o_5.TabIndex = 5
		Me._o_o_5.Text = ""
		Me._o_o_4.AcceptsReturn = True
		Me._o_o_4.AutoSize = False
		Me._o_o_4.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_4.Location = New System.Drawing.Point(168, 188)
		Me._o_o_4.MaxLength = 0
		Me._o_o_4.Name = "_o_o_4"
		Me._o_o_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_4.Size = New System.Drawing.Size(27, 22)
		Me._o_o_4.TabIndex = 4
		Me._o_o_4.Text = ""
		Me._o_o_3.AcceptsReturn = True
		Me._o_o_3.AutoSize = False
		Me._o_o_3.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_3.Location = New System.Drawing.Point(168, 149)
		Me._o_o_3.MaxLength = 0
		Me._o_o_3.Name = "_o_o_3"
		Me._o_o_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_3.Size = New System.Drawing.Size(27, 22)
		Me._o_o_3.TabIndex = 3
		Me._o_o_3.Text = ""
		Me._o_o_2.AcceptsReturn = True
		Me._o_o_2.AutoSize = False
		Me._o_o_2.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_2.Location = New System.Drawing.Point(168, 116)
		Me._o_o_2.MaxLength = 0
		Me._o_o_2.Name = "_o_o_2"
		Me._o_o_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_2.Size = New System.Drawing.Size(27, 22)
		Me._o_o_2.TabIndex = 2
		Me._o_o_2.Text = ""
		Me._o_o_1.AcceptsReturn = True
		Me._o_o_1.AutoSize = False
		Me._o_o_1.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_1.Location = New System.Drawing.Point(168, 87)
		Me._o_o_1.MaxLength = 0
		Me._o_o_1.Name = "_o_o_1"
		Me._o_o_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_1.Size = New System.Drawing.Size(27, 21)
		Me._o_o_1.TabIndex = 1
		Me._o_o_1.Text = ""
		Me._o_o_0.AcceptsReturn = True
		Me._o_o_0.AutoSize = False
		Me._o_o_0.BackColor = System.Drawing.SystemColors.Window
		Me._o_o_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._o_o_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._o_o_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._o_o_0.Location = New System.Drawing.Point(168, 59)
		Me._o_o_0.MaxLength = 0
		Me._o_o_0.Name = "_o_o_0"
		Me._o_o_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._o_o_0.Size = New System.Drawing.Size(27, 22)
		Me._o_o_0.TabIndex = 0
		Me._o_o_0.Text = ""
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(2, 5)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(453, 44)
		Me.Label5.TabIndex = 24
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
		" when completed."
		_Label1_8.AutoSize = True
		_Label1_8.BackColor = System.Drawing.SystemColors.Control
		_Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_8.Location = New System.Drawing.Point(24, 370)
		_Label1_8.Name = "_Label1_8"
		_Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_8.Size = New System.Drawing.Size(197, 17)
		_Label1_8.TabIndex = 23
		_Label1_8.Text = "O  (except for combinations above)"
		_Line2_2.BackColor = System.Drawing.SystemColors.WindowText
		_Line2_2.Location = New System.Drawing.Point(5, 377)
		_Line2_2.Name = "_Line2_2"
		_Line2_2.Size = New System.Drawing.Size(16, 1)
		_Line2_2.TabIndex = 25
		_Line3_2.BackColor = System.Drawing.SystemColors.WindowText
		_Line3_2.Location = New System.Drawing.Point(5, 372)
		_Line3_2.Name = "_Line3_2"
		_Line3_2.Size = New System.Drawing.Size(16, 1)
		_Line3_2.TabIndex = 26
		_Label1_7.AutoSize = True
		_Label1_7.BackColor = System.Drawing.SystemColors.Control
		_Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_7.Location = New System.Drawing.Point(3, 341)
		_Label1_7.Name = "_Label1_7"
		_Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_7.Size = New System.Drawing.Size(99, 17)
		_Label1_7.TabIndex = 22
		_Label1_7.Text = "-- COO --  (ester)"
		_Label1_6.AutoSize = True
		_Label1_6.BackColor = System.Drawing.SystemColors.Control
		_Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_6.Location = New System.Drawing.Point(4, 307)
		_Label1_6.Name = "_Label1_6"
		_Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_6.Size = New System.Drawing.Size(91, 17)
		_Label1_6.TabIndex = 21
		_Label1_6.Text = "-- COOH  (acid)"
		_Label1_5.AutoSize = True
		_Label1_5.BackColor = System.Drawing.SystemColors.Control
		_Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_5.Location = New System.Drawing.Point(50, 272)
		_Label1_5.Name = "_Label1_5"
		_Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_5.Size = New System.Drawing.Size(79, 17)
		_Label1_5.TabIndex = 20
		_Label1_5.Text = "O  (aldehyde)"
		_Label2_2.AutoSize = True
		_Label2_2.BackColor = System.Drawing.SystemColors.Control
		_Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		_Label2_2.Location = New System.Drawing.Point(5, 271)
		_Label2_2.Name = "_Label2_2"
		_Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_2.Size = New System.Drawing.Size(22, 17)
		_Label2_2.TabIndex = 19
		_Label2_2.Text = "HC"
		_Line2_1.BackColor = System.Drawing.SystemColors.WindowText
		_Line2_1.Location = New System.Drawing.Point(28, 276)
		_Line2_1.Name = "_Line2_1"
		_Line2_1.Size = New System.Drawing.Size(16, 1)
		_Line2_1.TabIndex = 27
		_Line3_1.BackColor = System.Drawing.SystemColors.WindowText
		_Line3_1.Location = New System.Drawing.Point(28, 281)
		_Line3_1.Name = "_Line3_1"
		_Line3_1.Size = New System.Drawing.Size(16, 1)
		_Line3_1.TabIndex = 28
		_Line4_2.BackColor = System.Drawing.SystemColors.WindowText
		_Line4_2.Location = New System.Drawing.Point(20, 262)
		_Line4_2.Name = "_Line4_2"
		_Line4_2.Size = New System.Drawing.Size(1, 8)
		_Line4_2.TabIndex = 29
		_Line1_5.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_5.Location = New System.Drawing.Point(5, 237)
		_Line1_5.Name = "_Line1_5"
		_Line1_5.Size = New System.Drawing.Size(12, 1)
		_Line1_5.TabIndex = 30
		_Label2_1.AutoSize = True
		_Label2_1.BackColor = System.Drawing.SystemColors.Control
		_Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		_Label2_1.Location = New System.Drawing.Point(17, 231)
		_Label2_1.Name = "_Label2_1"
		_Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_1.Size = New System.Drawing.Size(59, 17)
		_Label2_1.TabIndex = 18
		_Label2_1.Text = "CO  (ring)"
		_Line4_1.BackColor = System.Drawing.SystemColors.WindowText
		_Line4_1.Location = New System.Drawing.Point(21, 221)
		_Line4_1.Name = "_Line4_1"
		_Line4_1.Size = New System.Drawing.Size(1, 9)
		_Line4_1.TabIndex = 31
		_Line4_0.BackColor = System.Drawing.SystemColors.WindowText
		_Line4_0.Location = New System.Drawing.Point(22, 178)
		_Line4_0.Name = "_Line4_0"
		_Line4_0.Size = New System.Drawing.Size(1, 8)
		_Line4_0.TabIndex = 32
		_Line3_0.BackColor = System.Drawing.SystemColors.WindowText
		_Line3_0.Location = New System.Drawing.Point(34, 198)
		_Line3_0.Name = "_Line3_0"
		_Line3_0.Size = New System.Drawing.Size(15, 1)
		_Line3_0.TabIndex = 33
		_Line2_0.BackColor = System.Drawing.SystemColors.WindowText
		_Line2_0.Location = New System.Drawing.Point(34, 193)
		_Line2_0.Name = "_Line2_0"
		_Line2_0.Size = New System.Drawing.Size(16, 1)
		_Line2_0.TabIndex = 34
		_Label2_0.AutoSize = True
		_Label2_0.BackColor = System.Drawing.SystemColors.Control
		_Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label2_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		_Label2_0.Location = New System.Drawing.Point(19, 188)
		_Label2_0.Name = "_Label2_0"
		_Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label2_0.Size = New System.Drawing.Size(13, 17)
		_Label2_0.TabIndex = 17
		_Label2_0.Text = "C"
		_Label1_4.AutoSize = True
		_Label1_4.BackColor = System.Drawing.SystemColors.Control
		_Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_4.Location = New System.Drawing.Point(57, 186)
		_Label1_4.Name = "_Label1_4"
		_Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_4.Size = New System.Drawing.Size(79, 17)
		_Label1_4.TabIndex = 16
		_Label1_4.Text = "O-- (non-ring)"
		_Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_4.Location = New System.Drawing.Point(7, 194)
		_Line1_4.Name = "_Line1_4"
		_Line1_4.Size = New System.Drawing.Size(11, 1)
		_Line1_4.TabIndex = 35
		_Label1_3.AutoSize = True
		_Label1_3.BackColor = System.Drawing.SystemColors.Control
		_Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_3.Location = New System.Drawing.Point(20, 149)
		_Label1_3.Name = "_Label1_3"
		_Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_3.Size = New System.Drawing.Size(55, 17)
		_Label1_3.TabIndex = 15
		_Label1_3.Text = "O-- (ring)"
		_Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_3.Location = New System.Drawing.Point(7, 155)
		_Line1_3.Name = "_Line1_3"
		_Line1_3.Size = New System.Drawing.Size(11, 1)
		_Line1_3.TabIndex = 36
		_Label1_2.AutoSize = True
		_Label1_2.BackColor = System.Drawing.SystemColors.Control
		_Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_2.Location = New System.Drawing.Point(22, 116)
		_Label1_2.Name = "_Label1_2"
		_Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_2.Size = New System.Drawing.Size(79, 17)
		_Label1_2.TabIndex = 14
		_Label1_2.Text = "O-- (non-ring)"
		_Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_2.Location = New System.Drawing.Point(8, 123)
		_Line1_2.Name = "_Line1_2"
		_Line1_2.Size = New System.Drawing.Size(12, 1)
		_Line1_2.TabIndex = 37
		_Label1_1.AutoSize = True
		_Label1_1.BackColor = System.Drawing.SystemColors.Control
		_Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_1.Location = New System.Drawing.Point(22, 88)
		_Label1_1.Name = "_Label1_1"
		_Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_1.Size = New System.Drawing.Size(78, 17)
		_Label1_1.TabIndex = 13
		_Label1_1.Text = "OH (phenols)"
		_Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_1.Location = New System.Drawing.Point(9, 94)
		_Line1_1.Name = "_Line1_1"
		_Line1_1.Size = New System.Drawing.Size(12, 1)
		_Line1_1.TabIndex = 38
		_Label1_0.AutoSize = True
		_Label1_0.BackColor = System.Drawing.SystemColors.Control
		_Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label1_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		_Label1_0.Location = New System.Drawing.Point(24, 59)
		_Label1_0.Name = "_Label1_0"
		_Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label1_0.Size = New System.Drawing.Size(80, 17)
		_Label1_0.TabIndex = 12
		_Label1_0.Text = "OH (alcohols)"
		_Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_0.Location = New System.Drawing.Point(11, 65)
		_Line1_0.Name = "_Line1_0"
		_Line1_0.Size = New System.Drawing.Size(11, 1)
		_Line1_0.TabIndex = 39
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(466, 396)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._o_o_9)
		Me.Controls.Add(Me._o_o_8)
		Me.Controls.Add(Me._o_o_7)
		Me.Controls.Add(Me._o_o_6)
		Me.Controls.Add(Me._o_o_5)
		Me.Controls.Add(Me._o_o_4)
		Me.Controls.Add(Me._o_o_3)
		Me.Controls.Add(Me._o_o_2)
		Me.Controls.Add(Me._o_o_1)
		Me.Controls.Add(Me._o_o_0)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(_Label1_8)
		Me.Controls.Add(_Line2_2)
		Me.Controls.Add(_Line3_2)
		Me.Controls.Add(_Label1_7)
		Me.Controls.Add(_Label1_6)
		Me.Controls.Add(_Label1_5)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_Line2_1)
		Me.Controls.Add(_Line3_1)
		Me.Controls.Add(_Line4_2)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_Line4_1)
		Me.Controls.Add(_Line4_0)
		Me.Controls.Add(_Line3_0)
		Me.Controls.Add(_Line2_0)
		Me.Controls.Add(_Label2_0)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_Line1_1)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(_Line1_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(5, 29)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "oxy"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Oxygen"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _o_o_9 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_8 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_7 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_6 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_5 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_4 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_3 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_2 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_1 As System.Windows.Forms.TextBox
	Public WithEvents _o_o_0 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Line2_2 As System.Windows.Forms.Label
	Public WithEvents _Line3_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents _Line3_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_0 As System.Windows.Forms.Label
	Public WithEvents _Line3_0 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	
#End Region 
End Class
