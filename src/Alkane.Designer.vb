Partial Class Alkane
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
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Alkane))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Command1 = New System.Windows.Forms.Button
		Me._comp_con_0 = New System.Windows.Forms.TextBox
		Me._comp_con_1 = New System.Windows.Forms.TextBox
		Me._comp_con_2 = New System.Windows.Forms.TextBox
		Me._comp_con_3 = New System.Windows.Forms.TextBox
		Me._comp_con_4 = New System.Windows.Forms.TextBox
		Me._comp_con_5 = New System.Windows.Forms.TextBox
		Me._comp_con_6 = New System.Windows.Forms.TextBox
		Me._comp_con_7 = New System.Windows.Forms.TextBox
		Me._comp_con_8 = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Line23 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Line22 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Line21 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Line2_0 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Line3_0 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Line6 = New System.Windows.Forms.Label
		Me.Line7 = New System.Windows.Forms.Label
		Me.Line8 = New System.Windows.Forms.Label
		Me.Line9 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me.Line10 = New System.Windows.Forms.Label
		Me.Line11 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me.Line12 = New System.Windows.Forms.Label
		Me.Line13 = New System.Windows.Forms.Label
		Me.Line14 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me.Line15 = New System.Windows.Forms.Label
		Me.Line16 = New System.Windows.Forms.Label
		Me._Line17_0 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Line18_0 = New System.Windows.Forms.Label
		Me._Line19_0 = New System.Windows.Forms.Label
		Me._Line20_0 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Line17_1 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Line18_1 = New System.Windows.Forms.Label
		Me._Line19_1 = New System.Windows.Forms.Label
		Me._Line20_1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(246, 324)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(63, 34)
		Me.Command1.TabIndex = 9
		Me.Command1.Text = "&Okay"
		Me._comp_con_0.AcceptsReturn = True
		Me._comp_con_0.AutoSize = False
		Me._comp_con_0.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_0.Location = New System.Drawing.Point(82, 58)
		Me._comp_con_0.MaxLength = 0
		Me._comp_con_0.Name = "_comp_con_0"
		Me._comp_con_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_0.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_0.TabIndex = 0
		Me._comp_con_0.Text = ""
		Me._comp_con_1.AcceptsReturn = True
		Me._comp_con_1.AutoSize = False
		Me._comp_con_1.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_1.Location = New System.Drawing.Point(82, 89)
		Me._comp_con_1.MaxLength = 0
		Me._comp_con_1.Name = "_comp_con_1"
		Me._comp_con_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_1.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_1.TabIndex = 1
		Me._comp_con_1.Text = ""
		Me._comp_con_2.AcceptsReturn = True
		Me._comp_con_2.AutoSize = False
		Me._comp_con_2.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_2.Location = New System.Drawing.Point(82, 123)
		Me._comp_con_2.MaxLength = 0
		Me._comp_con_2.Name = "_comp_con_2"
		Me._comp_con_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_2.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_2.TabIndex = 2
		Me._comp_con_2.Text = ""
		Me._comp_con_3.AcceptsReturn = True
		Me._comp_con_3.AutoSize = False
		Me._comp_con_3.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_3.Location = New System.Drawing.Point(82, 157)
		Me._comp_con_3.MaxLength = 0
		Me._comp_con_3.Name = "_comp_con_3"
		Me._comp_con_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_3.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_3.TabIndex = 3
		Me._comp_con_3.Text = ""
		Me._comp_con_4.AcceptsReturn = True
		Me._comp_con_4.AutoSize = False
		Me._comp_con_4.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_4.Location = New System.Drawing.Point(82, 192)
		Me._comp_con_4.MaxLength = 0
		Me._comp_con_4.Name = "_comp_con_4"
		Me._comp_con_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_4.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_4.TabIndex = 4
		Me._comp_con_4.Text = ""
		Me._comp_con_5.AcceptsReturn = True
		Me._comp_con_5.AutoSize = False
		Me._comp_con_5.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_5.Location = New System.Drawing.Point(82, 234)
		Me._comp_con_5.MaxLength = 0
		Me._comp_con_5.Name = "_comp_con_5"
		Me._comp_con_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_5.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_5.TabIndex = 5
		Me._comp_con_5.Text = ""
		Me._comp_con_6.AcceptsReturn = True
		Me._comp_con_6.AutoSize = False
		Me._comp_con_6.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_6.Location = New System.Drawing.Point(82, 267)
		Me._comp_con_6.MaxLength = 0
		Me._comp_con_6.Name = "_comp_con_6"
		Me._comp_con_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_6.Size = New System.Drawing.Size(25, 20)
		Me._comp_con_6.TabIndex = 6
		Me._comp_con_6.Text = ""
		Me._comp_con_7.AcceptsReturn = True
		Me._comp_con_7.AutoSize = False
		Me._comp_con_7.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_7.Location = New System.Drawing.Point(82, 301)
		Me._comp_con_7.MaxLength = 0
		Me._comp_con_7.Name = "_comp_con_7"
		Me._comp_con_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_7.Size = New System.Drawing.Size(25, 21)
		Me._comp_con_7.TabIndex = 7
		Me._comp_con_7.Text = ""
		Me._comp_con_8.AcceptsReturn = True
		Me._comp_con_8.AutoSize = False
		Me._comp_con_8.BackColor = System.Drawing.SystemColors.Window
		Me._comp_con_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._comp_con_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._comp_con_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._comp_con_8.Location = New System.Drawing.Point(82, 334)
		Me._comp_con_8.MaxLength = 0
		Me._comp_con_8.Name = "_comp_con_8"
		Me._comp_con_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._comp_con_8.Size = New System.Drawing.Size(25, 21)
		Me._comp_con_8.TabIndex = 8
		Me._comp_con_8.Text = ""
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Location = New System.Drawing.Point(5, - 1)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(297, 52)
		Me.Label5.TabIndex = 24
		Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & " when completed."
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(131, 319)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(75, 28)
		Me.Label4.TabIndex = 23
		Me.Label4.Text = "Alkyene"
		Me.Line23.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line23.Location = New System.Drawing.Point(125, 302)
		Me.Line23.Name = "Line23"
		Me.Line23.Size = New System.Drawing.Size(1, 54)
		Me.Line23.TabIndex = 25
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(130, 223)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(95, 27)
		Me.Label3.TabIndex = 22
		Me.Label3.Text = "Olefin"
		Me.Line22.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line22.Location = New System.Drawing.Point(117, 193)
		Me.Line22.Name = "Line22"
		Me.Line22.Size = New System.Drawing.Size(1, 93)
		Me.Line22.TabIndex = 26
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(120, 108)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(91, 28)
		Me.Label2.TabIndex = 21
		Me.Label2.Text = "Alkane"
		Me.Line21.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line21.Location = New System.Drawing.Point(110, 57)
		Me.Line21.Name = "Line21"
		Me.Line21.Size = New System.Drawing.Size(1, 120)
		Me.Line21.TabIndex = 27
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(6, 61)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(16, 1)
		Me._Line1_0.TabIndex = 28
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(30, 56)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(33, 18)
		Me._Label1_0.TabIndex = 20
		Me._Label1_0.Text = "CH3"
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(6, 96)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(16, 1)
		Me._Line1_1.TabIndex = 29
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Location = New System.Drawing.Point(30, 90)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(41, 17)
		Me._Label1_1.TabIndex = 19
		Me._Label1_1.Text = "CH2 --"
		Me._Line2_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line2_0.Location = New System.Drawing.Point(41, 114)
		Me._Line2_0.Name = "_Line2_0"
		Me._Line2_0.Size = New System.Drawing.Size(1, 9)
		Me._Line2_0.TabIndex = 30
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(33, 123)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(41, 17)
		Me._Label1_2.TabIndex = 18
		Me._Label1_2.Text = "CH --"
		Me._Line3_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line3_0.Location = New System.Drawing.Point(9, 129)
		Me._Line3_0.Name = "_Line3_0"
		Me._Line3_0.Size = New System.Drawing.Size(16, 1)
		Me._Line3_0.TabIndex = 31
		Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line4.Location = New System.Drawing.Point(41, 148)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(1, 9)
		Me.Line4.TabIndex = 32
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Location = New System.Drawing.Point(25, 157)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(33, 17)
		Me._Label1_3.TabIndex = 17
		Me._Label1_3.Text = "CH"
		Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line5.Location = New System.Drawing.Point(9, 165)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(8, 1)
		Me.Line5.TabIndex = 33
		Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line6.Location = New System.Drawing.Point(57, 165)
		Me.Line6.Name = "Line6"
		Me.Line6.Size = New System.Drawing.Size(8, 1)
		Me.Line6.TabIndex = 34
		Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line7.Location = New System.Drawing.Point(41, 173)
		Me.Line7.Name = "Line7"
		Me.Line7.Size = New System.Drawing.Size(1, 9)
		Me.Line7.TabIndex = 35
		Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line8.Location = New System.Drawing.Point(9, 203)
		Me.Line8.Name = "Line8"
		Me.Line8.Size = New System.Drawing.Size(8, 1)
		Me.Line8.TabIndex = 36
		Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line9.Location = New System.Drawing.Point(9, 207)
		Me.Line9.Name = "Line9"
		Me.Line9.Size = New System.Drawing.Size(8, 1)
		Me.Line9.TabIndex = 37
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Location = New System.Drawing.Point(25, 199)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(33, 18)
		Me._Label1_4.TabIndex = 16
		Me._Label1_4.Text = "CH2"
		Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line10.Location = New System.Drawing.Point(9, 237)
		Me.Line10.Name = "Line10"
		Me.Line10.Size = New System.Drawing.Size(8, 1)
		Me.Line10.TabIndex = 38
		Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line11.Location = New System.Drawing.Point(9, 241)
		Me.Line11.Name = "Line11"
		Me.Line11.Size = New System.Drawing.Size(8, 1)
		Me.Line11.TabIndex = 39
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_5.Location = New System.Drawing.Point(25, 233)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(33, 17)
		Me._Label1_5.TabIndex = 15
		Me._Label1_5.Text = "C--H"
		Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line12.Location = New System.Drawing.Point(33, 224)
		Me.Line12.Name = "Line12"
		Me.Line12.Size = New System.Drawing.Size(1, 9)
		Me.Line12.TabIndex = 40
		Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line13.Location = New System.Drawing.Point(33, 250)
		Me.Line13.Name = "Line13"
		Me.Line13.Size = New System.Drawing.Size(1, 8)
		Me.Line13.TabIndex = 41
		Me.Line14.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line14.Location = New System.Drawing.Point(33, 267)
		Me.Line14.Name = "Line14"
		Me.Line14.Size = New System.Drawing.Size(1, 8)
		Me.Line14.TabIndex = 42
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_6.Location = New System.Drawing.Point(25, 275)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(33, 18)
		Me._Label1_6.TabIndex = 14
		Me._Label1_6.Text = "C--"
		Me.Line15.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line15.Location = New System.Drawing.Point(9, 275)
		Me.Line15.Name = "Line15"
		Me.Line15.Size = New System.Drawing.Size(8, 1)
		Me.Line15.TabIndex = 43
		Me.Line16.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line16.Location = New System.Drawing.Point(9, 283)
		Me.Line16.Name = "Line16"
		Me.Line16.Size = New System.Drawing.Size(8, 1)
		Me.Line16.TabIndex = 44
		Me._Line17_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line17_0.Location = New System.Drawing.Point(9, 309)
		Me._Line17_0.Name = "_Line17_0"
		Me._Line17_0.Size = New System.Drawing.Size(8, 1)
		Me._Line17_0.TabIndex = 45
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Location = New System.Drawing.Point(25, 300)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(17, 18)
		Me._Label1_7.TabIndex = 13
		Me._Label1_7.Text = "C"
		Me._Line18_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line18_0.Location = New System.Drawing.Point(48, 305)
		Me._Line18_0.Name = "_Line18_0"
		Me._Line18_0.Size = New System.Drawing.Size(8, 1)
		Me._Line18_0.TabIndex = 46
		Me._Line19_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line19_0.Location = New System.Drawing.Point(48, 309)
		Me._Line19_0.Name = "_Line19_0"
		Me._Line19_0.Size = New System.Drawing.Size(8, 1)
		Me._Line19_0.TabIndex = 47
		Me._Line20_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line20_0.Location = New System.Drawing.Point(49, 313)
		Me._Line20_0.Name = "_Line20_0"
		Me._Line20_0.Size = New System.Drawing.Size(8, 1)
		Me._Line20_0.TabIndex = 48
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Location = New System.Drawing.Point(57, 300)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(17, 18)
		Me._Label1_8.TabIndex = 12
		Me._Label1_8.Text = "H"
		Me._Line17_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line17_1.Location = New System.Drawing.Point(9, 343)
		Me._Line17_1.Name = "_Line17_1"
		Me._Line17_1.Size = New System.Drawing.Size(8, 1)
		Me._Line17_1.TabIndex = 49
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_9.Location = New System.Drawing.Point(25, 334)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(17, 18)
		Me._Label1_9.TabIndex = 11
		Me._Label1_9.Text = "C"
		Me._Line18_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line18_1.Location = New System.Drawing.Point(49, 338)
		Me._Line18_1.Name = "_Line18_1"
		Me._Line18_1.Size = New System.Drawing.Size(8, 1)
		Me._Line18_1.TabIndex = 50
		Me._Line19_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line19_1.Location = New System.Drawing.Point(49, 343)
		Me._Line19_1.Name = "_Line19_1"
		Me._Line19_1.Size = New System.Drawing.Size(8, 1)
		Me._Line19_1.TabIndex = 51
		Me._Line20_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line20_1.Location = New System.Drawing.Point(49, 347)
		Me._Line20_1.Name = "_Line20_1"
		Me._Line20_1.Size = New System.Drawing.Size(8, 1)
		Me._Line20_1.TabIndex = 52
		Me.AutoScaleBaseSize = New System.Drawing.Size(4, 11)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(311, 361)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me._comp_con_0)
		Me.Controls.Add(Me._comp_con_1)
		Me.Controls.Add(Me._comp_con_2)
		Me.Controls.Add(Me._comp_con_3)
		Me.Controls.Add(Me._comp_con_4)
		Me.Controls.Add(Me._comp_con_5)
		Me.Controls.Add(Me._comp_con_6)
		Me.Controls.Add(Me._comp_con_7)
		Me.Controls.Add(Me._comp_con_8)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Line23)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Line22)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Line21)
		Me.Controls.Add(Me._Line1_0)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Line2_0)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Line3_0)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Line6)
		Me.Controls.Add(Me.Line7)
		Me.Controls.Add(Me.Line8)
		Me.Controls.Add(Me.Line9)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me.Line10)
		Me.Controls.Add(Me.Line11)
		Me.Controls.Add(Me._Label1_5)
		Me.Controls.Add(Me.Line12)
		Me.Controls.Add(Me.Line13)
		Me.Controls.Add(Me.Line14)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me.Line15)
		Me.Controls.Add(Me.Line16)
		Me.Controls.Add(Me._Line17_0)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._Line18_0)
		Me.Controls.Add(Me._Line19_0)
		Me.Controls.Add(Me._Line20_0)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Line17_1)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._Line18_1)
		Me.Controls.Add(Me._Line19_1)
		Me.Controls.Add(Me._Line20_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 28)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Alkane"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Alkane\Olefin\Alkyne"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _comp_con_0 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_1 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_2 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_3 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_4 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_5 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_6 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_7 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_8 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Line23 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Line22 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Line21 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Line3_0 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents Line7 As System.Windows.Forms.Label
	Public WithEvents Line8 As System.Windows.Forms.Label
	Public WithEvents Line9 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents Line10 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents Line12 As System.Windows.Forms.Label
	Public WithEvents Line13 As System.Windows.Forms.Label
	Public WithEvents Line14 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents Line15 As System.Windows.Forms.Label
	Public WithEvents Line16 As System.Windows.Forms.Label
	Public WithEvents _Line17_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Line18_0 As System.Windows.Forms.Label
	Public WithEvents _Line19_0 As System.Windows.Forms.Label
	Public WithEvents _Line20_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Line17_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Line18_1 As System.Windows.Forms.Label
	Public WithEvents _Line19_1 As System.Windows.Forms.Label
	Public WithEvents _Line20_1 As System.Windows.Forms.Label
#End Region 
End Class
