Partial Class oxy_gen
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(oxy_gen))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._comp_con_20 = New System.Windows.Forms.TextBox
        Me._comp_con_21 = New System.Windows.Forms.TextBox
        Me._comp_con_22 = New System.Windows.Forms.TextBox
        Me._comp_con_13 = New System.Windows.Forms.TextBox
        Me._comp_con_14 = New System.Windows.Forms.TextBox
        Me._comp_con_15 = New System.Windows.Forms.TextBox
        Me._comp_con_16 = New System.Windows.Forms.TextBox
        Me._comp_con_17 = New System.Windows.Forms.TextBox
        Me._comp_con_18 = New System.Windows.Forms.TextBox
        Me._comp_con_19 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me._Label1_29 = New System.Windows.Forms.Label
        Me.Line46 = New System.Windows.Forms.Label
        Me.Line47 = New System.Windows.Forms.Label
        Me.Line48 = New System.Windows.Forms.Label
        Me._Label1_30 = New System.Windows.Forms.Label
        Me.Line49 = New System.Windows.Forms.Label
        Me._Label1_31 = New System.Windows.Forms.Label
        Me._Line50_0 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me.Line32 = New System.Windows.Forms.Label
        Me.Line33 = New System.Windows.Forms.Label
        Me._Line31_2 = New System.Windows.Forms.Label
        Me._Line30_1 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Line29_2 = New System.Windows.Forms.Label
        Me._Label1_17 = New System.Windows.Forms.Label
        Me.Line34 = New System.Windows.Forms.Label
        Me._Label1_18 = New System.Windows.Forms.Label
        Me.Line35 = New System.Windows.Forms.Label
        Me.Line36 = New System.Windows.Forms.Label
        Me.Line37 = New System.Windows.Forms.Label
        Me._Label1_19 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_23 = New System.Windows.Forms.Label
        Me._Line38_0 = New System.Windows.Forms.Label
        Me._Line39_0 = New System.Windows.Forms.Label
        Me._Line40_0 = New System.Windows.Forms.Label
        Me._Line41_0 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Line38_1 = New System.Windows.Forms.Label
        Me._Line39_1 = New System.Windows.Forms.Label
        Me._Line40_1 = New System.Windows.Forms.Label
        Me._Line41_1 = New System.Windows.Forms.Label
        Me.Line42 = New System.Windows.Forms.Label
        Me._Label1_27 = New System.Windows.Forms.Label
        Me.Line43 = New System.Windows.Forms.Label
        Me._Label1_28 = New System.Windows.Forms.Label
        Me.Line44 = New System.Windows.Forms.Label
        Me.Line45 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(334, 312)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(82, 34)
        Me.Command1.TabIndex = 10
        Me.Command1.Text = "&Okay"
        '
        '_comp_con_20
        '
        Me._comp_con_20.AcceptsReturn = True
        Me._comp_con_20.AutoSize = False
        Me._comp_con_20.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_20.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_20.Location = New System.Drawing.Point(286, 69)
        Me._comp_con_20.MaxLength = 0
        Me._comp_con_20.Name = "_comp_con_20"
        Me._comp_con_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_20.Size = New System.Drawing.Size(26, 21)
        Me._comp_con_20.TabIndex = 7
        Me._comp_con_20.Text = ""
        '
        '_comp_con_21
        '
        Me._comp_con_21.AcceptsReturn = True
        Me._comp_con_21.AutoSize = False
        Me._comp_con_21.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_21.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_21.Location = New System.Drawing.Point(286, 109)
        Me._comp_con_21.MaxLength = 0
        Me._comp_con_21.Name = "_comp_con_21"
        Me._comp_con_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_21.Size = New System.Drawing.Size(26, 21)
        Me._comp_con_21.TabIndex = 8
        Me._comp_con_21.Text = ""
        '
        '_comp_con_22
        '
        Me._comp_con_22.AcceptsReturn = True
        Me._comp_con_22.AutoSize = False
        Me._comp_con_22.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_22.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_22.Location = New System.Drawing.Point(286, 144)
        Me._comp_con_22.MaxLength = 0
        Me._comp_con_22.Name = "_comp_con_22"
        Me._comp_con_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_22.Size = New System.Drawing.Size(26, 21)
        Me._comp_con_22.TabIndex = 9
        Me._comp_con_22.Text = ""
        '
        '_comp_con_13
        '
        Me._comp_con_13.AcceptsReturn = True
        Me._comp_con_13.AutoSize = False
        Me._comp_con_13.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_13.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_13.Location = New System.Drawing.Point(103, 65)
        Me._comp_con_13.MaxLength = 0
        Me._comp_con_13.Name = "_comp_con_13"
        Me._comp_con_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_13.Size = New System.Drawing.Size(27, 21)
        Me._comp_con_13.TabIndex = 0
        Me._comp_con_13.Text = ""
        '
        '_comp_con_14
        '
        Me._comp_con_14.AcceptsReturn = True
        Me._comp_con_14.AutoSize = False
        Me._comp_con_14.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_14.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_14.Location = New System.Drawing.Point(103, 95)
        Me._comp_con_14.MaxLength = 0
        Me._comp_con_14.Name = "_comp_con_14"
        Me._comp_con_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_14.Size = New System.Drawing.Size(27, 21)
        Me._comp_con_14.TabIndex = 1
        Me._comp_con_14.Text = ""
        '
        '_comp_con_15
        '
        Me._comp_con_15.AcceptsReturn = True
        Me._comp_con_15.AutoSize = False
        Me._comp_con_15.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_15.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_15.Location = New System.Drawing.Point(103, 124)
        Me._comp_con_15.MaxLength = 0
        Me._comp_con_15.Name = "_comp_con_15"
        Me._comp_con_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_15.Size = New System.Drawing.Size(27, 21)
        Me._comp_con_15.TabIndex = 2
        Me._comp_con_15.Text = ""
        '
        '_comp_con_16
        '
        Me._comp_con_16.AcceptsReturn = True
        Me._comp_con_16.AutoSize = False
        Me._comp_con_16.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_16.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_16.Location = New System.Drawing.Point(106, 205)
        Me._comp_con_16.MaxLength = 0
        Me._comp_con_16.Name = "_comp_con_16"
        Me._comp_con_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_16.Size = New System.Drawing.Size(26, 21)
        Me._comp_con_16.TabIndex = 3
        Me._comp_con_16.Text = ""
        '
        '_comp_con_17
        '
        Me._comp_con_17.AcceptsReturn = True
        Me._comp_con_17.AutoSize = False
        Me._comp_con_17.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_17.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_17.Location = New System.Drawing.Point(107, 254)
        Me._comp_con_17.MaxLength = 0
        Me._comp_con_17.Name = "_comp_con_17"
        Me._comp_con_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_17.Size = New System.Drawing.Size(26, 21)
        Me._comp_con_17.TabIndex = 4
        Me._comp_con_17.Text = ""
        '
        '_comp_con_18
        '
        Me._comp_con_18.AcceptsReturn = True
        Me._comp_con_18.AutoSize = False
        Me._comp_con_18.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_18.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_18.Location = New System.Drawing.Point(107, 288)
        Me._comp_con_18.MaxLength = 0
        Me._comp_con_18.Name = "_comp_con_18"
        Me._comp_con_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_18.Size = New System.Drawing.Size(27, 21)
        Me._comp_con_18.TabIndex = 5
        Me._comp_con_18.Text = ""
        '
        '_comp_con_19
        '
        Me._comp_con_19.AcceptsReturn = True
        Me._comp_con_19.AutoSize = False
        Me._comp_con_19.BackColor = System.Drawing.SystemColors.Window
        Me._comp_con_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._comp_con_19.Font = New System.Drawing.Font("Arial", 6.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._comp_con_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._comp_con_19.Location = New System.Drawing.Point(107, 326)
        Me._comp_con_19.MaxLength = 0
        Me._comp_con_19.Name = "_comp_con_19"
        Me._comp_con_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._comp_con_19.Size = New System.Drawing.Size(27, 21)
        Me._comp_con_19.TabIndex = 6
        Me._comp_con_19.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(5, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(412, 45)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Enter a value for each of the required groups. Click the ""Okay"" button to confirm" & _
            " when completed."
        '
        '_Label1_29
        '
        Me._Label1_29.AutoSize = True
        Me._Label1_29.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_29.Location = New System.Drawing.Point(232, 71)
        Me._Label1_29.Name = "_Label1_29"
        Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_29.Size = New System.Drawing.Size(32, 17)
        Me._Label1_29.TabIndex = 28
        Me._Label1_29.Text = "COH"
        '
        'Line46
        '
        Me.Line46.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line46.Location = New System.Drawing.Point(237, 58)
        Me.Line46.Name = "Line46"
        Me.Line46.Size = New System.Drawing.Size(1, 11)
        Me.Line46.TabIndex = 30
        '
        'Line47
        '
        Me.Line47.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line47.Location = New System.Drawing.Point(216, 75)
        Me.Line47.Name = "Line47"
        Me.Line47.Size = New System.Drawing.Size(12, 1)
        Me.Line47.TabIndex = 31
        '
        'Line48
        '
        Me.Line48.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line48.Location = New System.Drawing.Point(237, 89)
        Me.Line48.Name = "Line48"
        Me.Line48.Size = New System.Drawing.Size(1, 12)
        Me.Line48.TabIndex = 32
        '
        '_Label1_30
        '
        Me._Label1_30.AutoSize = True
        Me._Label1_30.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_30.Location = New System.Drawing.Point(231, 114)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(23, 17)
        Me._Label1_30.TabIndex = 27
        Me._Label1_30.Text = "OH"
        '
        'Line49
        '
        Me.Line49.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line49.Location = New System.Drawing.Point(217, 120)
        Me.Line49.Name = "Line49"
        Me.Line49.Size = New System.Drawing.Size(11, 1)
        Me.Line49.TabIndex = 33
        '
        '_Label1_31
        '
        Me._Label1_31.AutoSize = True
        Me._Label1_31.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_31.Location = New System.Drawing.Point(229, 146)
        Me._Label1_31.Name = "_Label1_31"
        Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_31.Size = New System.Drawing.Size(40, 17)
        Me._Label1_31.TabIndex = 26
        Me._Label1_31.Text = "ONO2"
        '
        '_Line50_0
        '
        Me._Line50_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line50_0.Location = New System.Drawing.Point(217, 153)
        Me._Line50_0.Name = "_Line50_0"
        Me._Line50_0.Size = New System.Drawing.Size(11, 1)
        Me._Line50_0.TabIndex = 34
        '
        '_Label1_15
        '
        Me._Label1_15.AutoSize = True
        Me._Label1_15.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_15.Location = New System.Drawing.Point(47, 65)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(14, 17)
        Me._Label1_15.TabIndex = 25
        Me._Label1_15.Text = "O"
        '
        'Line32
        '
        Me.Line32.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line32.Location = New System.Drawing.Point(71, 69)
        Me.Line32.Name = "Line32"
        Me.Line32.Size = New System.Drawing.Size(8, 1)
        Me.Line32.TabIndex = 35
        '
        'Line33
        '
        Me.Line33.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line33.Location = New System.Drawing.Point(31, 70)
        Me.Line33.Name = "Line33"
        Me.Line33.Size = New System.Drawing.Size(8, 1)
        Me.Line33.TabIndex = 36
        '
        '_Line31_2
        '
        Me._Line31_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line31_2.Location = New System.Drawing.Point(56, 105)
        Me._Line31_2.Name = "_Line31_2"
        Me._Line31_2.Size = New System.Drawing.Size(8, 1)
        Me._Line31_2.TabIndex = 37
        '
        '_Line30_1
        '
        Me._Line30_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line30_1.Location = New System.Drawing.Point(56, 100)
        Me._Line30_1.Name = "_Line30_1"
        Me._Line30_1.Size = New System.Drawing.Size(8, 1)
        Me._Line30_1.TabIndex = 38
        '
        '_Label1_16
        '
        Me._Label1_16.AutoSize = True
        Me._Label1_16.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_16.Location = New System.Drawing.Point(39, 96)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(13, 17)
        Me._Label1_16.TabIndex = 24
        Me._Label1_16.Text = "C"
        '
        '_Line29_2
        '
        Me._Line29_2.BackColor = System.Drawing.Color.Red
        Me._Line29_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Line29_2.ForeColor = System.Drawing.Color.Black
        Me._Line29_2.Location = New System.Drawing.Point(28, 104)
        Me._Line29_2.Name = "_Line29_2"
        Me._Line29_2.Size = New System.Drawing.Size(9, 9)
        Me._Line29_2.TabIndex = 39
        Me._Line29_2.Text = "_Line29_2"
        '
        '_Label1_17
        '
        Me._Label1_17.AutoSize = True
        Me._Label1_17.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_17.Location = New System.Drawing.Point(72, 95)
        Me._Label1_17.Name = "_Label1_17"
        Me._Label1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_17.Size = New System.Drawing.Size(13, 17)
        Me._Label1_17.TabIndex = 23
        Me._Label1_17.Text = "C"
        '
        'Line34
        '
        Me.Line34.BackColor = System.Drawing.Color.Red
        Me.Line34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line34.ForeColor = System.Drawing.Color.Black
        Me.Line34.Location = New System.Drawing.Point(27, 92)
        Me.Line34.Name = "Line34"
        Me.Line34.Size = New System.Drawing.Size(9, 9)
        Me.Line34.TabIndex = 40
        Me.Line34.Text = "Line34"
        '
        '_Label1_18
        '
        Me._Label1_18.AutoSize = True
        Me._Label1_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_18.Location = New System.Drawing.Point(44, 124)
        Me._Label1_18.Name = "_Label1_18"
        Me._Label1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_18.Size = New System.Drawing.Size(13, 17)
        Me._Label1_18.TabIndex = 22
        Me._Label1_18.Text = "C"
        '
        'Line35
        '
        Me.Line35.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line35.Location = New System.Drawing.Point(27, 132)
        Me.Line35.Name = "Line35"
        Me.Line35.Size = New System.Drawing.Size(8, 1)
        Me.Line35.TabIndex = 41
        '
        'Line36
        '
        Me.Line36.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line36.Location = New System.Drawing.Point(62, 132)
        Me.Line36.Name = "Line36"
        Me.Line36.Size = New System.Drawing.Size(9, 1)
        Me.Line36.TabIndex = 42
        '
        'Line37
        '
        Me.Line37.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line37.Location = New System.Drawing.Point(50, 143)
        Me.Line37.Name = "Line37"
        Me.Line37.Size = New System.Drawing.Size(1, 13)
        Me.Line37.TabIndex = 43
        '
        '_Label1_19
        '
        Me._Label1_19.AutoSize = True
        Me._Label1_19.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_19.Location = New System.Drawing.Point(77, 124)
        Me._Label1_19.Name = "_Label1_19"
        Me._Label1_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_19.Size = New System.Drawing.Size(14, 17)
        Me._Label1_19.TabIndex = 21
        Me._Label1_19.Text = "O"
        '
        '_Label1_20
        '
        Me._Label1_20.AutoSize = True
        Me._Label1_20.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_20.Location = New System.Drawing.Point(45, 154)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(13, 17)
        Me._Label1_20.TabIndex = 20
        Me._Label1_20.Text = "H"
        '
        '_Label1_21
        '
        Me._Label1_21.AutoSize = True
        Me._Label1_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_21.Location = New System.Drawing.Point(45, 187)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(14, 17)
        Me._Label1_21.TabIndex = 19
        Me._Label1_21.Text = "O"
        '
        '_Label1_22
        '
        Me._Label1_22.AutoSize = True
        Me._Label1_22.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_22.Location = New System.Drawing.Point(45, 213)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(13, 17)
        Me._Label1_22.TabIndex = 18
        Me._Label1_22.Text = "C"
        '
        '_Label1_23
        '
        Me._Label1_23.AutoSize = True
        Me._Label1_23.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_23.Location = New System.Drawing.Point(72, 212)
        Me._Label1_23.Name = "_Label1_23"
        Me._Label1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_23.Size = New System.Drawing.Size(23, 17)
        Me._Label1_23.TabIndex = 17
        Me._Label1_23.Text = "OH"
        '
        '_Line38_0
        '
        Me._Line38_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line38_0.Location = New System.Drawing.Point(49, 201)
        Me._Line38_0.Name = "_Line38_0"
        Me._Line38_0.Size = New System.Drawing.Size(1, 11)
        Me._Line38_0.TabIndex = 44
        '
        '_Line39_0
        '
        Me._Line39_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line39_0.Location = New System.Drawing.Point(46, 201)
        Me._Line39_0.Name = "_Line39_0"
        Me._Line39_0.Size = New System.Drawing.Size(1, 11)
        Me._Line39_0.TabIndex = 45
        '
        '_Line40_0
        '
        Me._Line40_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line40_0.Location = New System.Drawing.Point(60, 218)
        Me._Line40_0.Name = "_Line40_0"
        Me._Line40_0.Size = New System.Drawing.Size(11, 1)
        Me._Line40_0.TabIndex = 46
        '
        '_Line41_0
        '
        Me._Line41_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line41_0.Location = New System.Drawing.Point(35, 218)
        Me._Line41_0.Name = "_Line41_0"
        Me._Line41_0.Size = New System.Drawing.Size(7, 1)
        Me._Line41_0.TabIndex = 47
        '
        '_Label1_24
        '
        Me._Label1_24.AutoSize = True
        Me._Label1_24.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_24.Location = New System.Drawing.Point(46, 237)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.Size = New System.Drawing.Size(14, 17)
        Me._Label1_24.TabIndex = 16
        Me._Label1_24.Text = "O"
        '
        '_Label1_25
        '
        Me._Label1_25.AutoSize = True
        Me._Label1_25.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_25.Location = New System.Drawing.Point(46, 263)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_25.Size = New System.Drawing.Size(13, 17)
        Me._Label1_25.TabIndex = 15
        Me._Label1_25.Text = "C"
        '
        '_Label1_26
        '
        Me._Label1_26.AutoSize = True
        Me._Label1_26.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_26.Location = New System.Drawing.Point(73, 262)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(14, 17)
        Me._Label1_26.TabIndex = 14
        Me._Label1_26.Text = "O"
        '
        '_Line38_1
        '
        Me._Line38_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line38_1.Location = New System.Drawing.Point(50, 251)
        Me._Line38_1.Name = "_Line38_1"
        Me._Line38_1.Size = New System.Drawing.Size(1, 12)
        Me._Line38_1.TabIndex = 48
        '
        '_Line39_1
        '
        Me._Line39_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line39_1.Location = New System.Drawing.Point(47, 251)
        Me._Line39_1.Name = "_Line39_1"
        Me._Line39_1.Size = New System.Drawing.Size(1, 12)
        Me._Line39_1.TabIndex = 49
        '
        '_Line40_1
        '
        Me._Line40_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line40_1.Location = New System.Drawing.Point(61, 269)
        Me._Line40_1.Name = "_Line40_1"
        Me._Line40_1.Size = New System.Drawing.Size(11, 1)
        Me._Line40_1.TabIndex = 50
        '
        '_Line41_1
        '
        Me._Line41_1.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line41_1.Location = New System.Drawing.Point(36, 269)
        Me._Line41_1.Name = "_Line41_1"
        Me._Line41_1.Size = New System.Drawing.Size(7, 1)
        Me._Line41_1.TabIndex = 51
        '
        'Line42
        '
        Me.Line42.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line42.Location = New System.Drawing.Point(86, 267)
        Me.Line42.Name = "Line42"
        Me.Line42.Size = New System.Drawing.Size(12, 1)
        Me.Line42.TabIndex = 52
        '
        '_Label1_27
        '
        Me._Label1_27.AutoSize = True
        Me._Label1_27.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_27.Location = New System.Drawing.Point(45, 291)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_27.Size = New System.Drawing.Size(48, 17)
        Me._Label1_27.TabIndex = 13
        Me._Label1_27.Text = "CH2OH"
        '
        'Line43
        '
        Me.Line43.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line43.Location = New System.Drawing.Point(28, 296)
        Me.Line43.Name = "Line43"
        Me.Line43.Size = New System.Drawing.Size(14, 1)
        Me.Line43.TabIndex = 53
        '
        '_Label1_28
        '
        Me._Label1_28.AutoSize = True
        Me._Label1_28.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_28.Location = New System.Drawing.Point(46, 329)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_28.Size = New System.Drawing.Size(41, 17)
        Me._Label1_28.TabIndex = 12
        Me._Label1_28.Text = "CHOH"
        '
        'Line44
        '
        Me.Line44.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line44.Location = New System.Drawing.Point(29, 335)
        Me.Line44.Name = "Line44"
        Me.Line44.Size = New System.Drawing.Size(13, 1)
        Me.Line44.TabIndex = 54
        '
        'Line45
        '
        Me.Line45.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line45.Location = New System.Drawing.Point(50, 318)
        Me.Line45.Name = "Line45"
        Me.Line45.Size = New System.Drawing.Size(1, 11)
        Me.Line45.TabIndex = 55
        '
        'oxy_gen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(418, 349)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._comp_con_20)
        Me.Controls.Add(Me._comp_con_21)
        Me.Controls.Add(Me._comp_con_22)
        Me.Controls.Add(Me._comp_con_13)
        Me.Controls.Add(Me._comp_con_14)
        Me.Controls.Add(Me._comp_con_15)
        Me.Controls.Add(Me._comp_con_16)
        Me.Controls.Add(Me._comp_con_17)
        Me.Controls.Add(Me._comp_con_18)
        Me.Controls.Add(Me._comp_con_19)
        Me.Controls.Add(Me._Label1_29)
        Me.Controls.Add(Me._Label1_30)
        Me.Controls.Add(Me._Label1_31)
        Me.Controls.Add(Me._Label1_15)
        Me.Controls.Add(Me._Label1_16)
        Me.Controls.Add(Me._Label1_17)
        Me.Controls.Add(Me._Label1_18)
        Me.Controls.Add(Me._Label1_19)
        Me.Controls.Add(Me._Label1_20)
        Me.Controls.Add(Me._Label1_21)
        Me.Controls.Add(Me._Label1_22)
        Me.Controls.Add(Me._Label1_23)
        Me.Controls.Add(Me._Label1_24)
        Me.Controls.Add(Me._Label1_25)
        Me.Controls.Add(Me._Label1_26)
        Me.Controls.Add(Me._Label1_27)
        Me.Controls.Add(Me._Label1_28)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Line46)
        Me.Controls.Add(Me.Line47)
        Me.Controls.Add(Me.Line48)
        Me.Controls.Add(Me.Line49)
        Me.Controls.Add(Me._Line50_0)
        Me.Controls.Add(Me.Line32)
        Me.Controls.Add(Me.Line33)
        Me.Controls.Add(Me._Line31_2)
        Me.Controls.Add(Me._Line30_1)
        Me.Controls.Add(Me._Line29_2)
        Me.Controls.Add(Me.Line34)
        Me.Controls.Add(Me.Line35)
        Me.Controls.Add(Me.Line36)
        Me.Controls.Add(Me.Line37)
        Me.Controls.Add(Me._Line38_0)
        Me.Controls.Add(Me._Line39_0)
        Me.Controls.Add(Me._Line40_0)
        Me.Controls.Add(Me._Line41_0)
        Me.Controls.Add(Me._Line38_1)
        Me.Controls.Add(Me._Line39_1)
        Me.Controls.Add(Me._Line40_1)
        Me.Controls.Add(Me._Line41_1)
        Me.Controls.Add(Me.Line42)
        Me.Controls.Add(Me.Line43)
        Me.Controls.Add(Me.Line44)
        Me.Controls.Add(Me.Line45)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "oxy_gen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oxygen"
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _comp_con_20 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_21 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_22 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_13 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_14 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_15 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_16 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_17 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_18 As System.Windows.Forms.TextBox
	Public WithEvents _comp_con_19 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents _Label1_29 As System.Windows.Forms.Label
	Public WithEvents Line46 As System.Windows.Forms.Label
	Public WithEvents Line47 As System.Windows.Forms.Label
	Public WithEvents Line48 As System.Windows.Forms.Label
	Public WithEvents _Label1_30 As System.Windows.Forms.Label
	Public WithEvents Line49 As System.Windows.Forms.Label
	Public WithEvents _Label1_31 As System.Windows.Forms.Label
	Public WithEvents _Line50_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents Line32 As System.Windows.Forms.Label
	Public WithEvents Line33 As System.Windows.Forms.Label
	Public WithEvents _Line31_2 As System.Windows.Forms.Label
	Public WithEvents _Line30_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _Line29_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_17 As System.Windows.Forms.Label
	Public WithEvents Line34 As System.Windows.Forms.Label
	Public WithEvents _Label1_18 As System.Windows.Forms.Label
	Public WithEvents Line35 As System.Windows.Forms.Label
	Public WithEvents Line36 As System.Windows.Forms.Label
	Public WithEvents Line37 As System.Windows.Forms.Label
	Public WithEvents _Label1_19 As System.Windows.Forms.Label
	Public WithEvents _Label1_20 As System.Windows.Forms.Label
	Public WithEvents _Label1_21 As System.Windows.Forms.Label
	Public WithEvents _Label1_22 As System.Windows.Forms.Label
	Public WithEvents _Label1_23 As System.Windows.Forms.Label
	Public WithEvents _Line38_0 As System.Windows.Forms.Label
	Public WithEvents _Line39_0 As System.Windows.Forms.Label
	Public WithEvents _Line40_0 As System.Windows.Forms.Label
	Public WithEvents _Line41_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_24 As System.Windows.Forms.Label
	Public WithEvents _Label1_25 As System.Windows.Forms.Label
	Public WithEvents _Label1_26 As System.Windows.Forms.Label
	Public WithEvents _Line38_1 As System.Windows.Forms.Label
	Public WithEvents _Line39_1 As System.Windows.Forms.Label
	Public WithEvents _Line40_1 As System.Windows.Forms.Label
	Public WithEvents _Line41_1 As System.Windows.Forms.Label
	Public WithEvents Line42 As System.Windows.Forms.Label
	Public WithEvents _Label1_27 As System.Windows.Forms.Label
	Public WithEvents Line43 As System.Windows.Forms.Label
	Public WithEvents _Label1_28 As System.Windows.Forms.Label
	Public WithEvents Line44 As System.Windows.Forms.Label
	Public WithEvents Line45 As System.Windows.Forms.Label
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region 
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
    Dim components As System.ComponentModel.IContainer
End Class
