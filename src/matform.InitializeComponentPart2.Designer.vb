Partial Class matform
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'_La6_0
		'
		Me._La6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La6.SetIndex(Me._La6_0, CType(0, Short))
		Me._La6_0.Location = New System.Drawing.Point(272, 45)
		Me._La6_0.Name = "_La6_0"
		Me._La6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La6_0.Size = New System.Drawing.Size(122, 14)
		Me._La6_0.TabIndex = 413
		'
		'_La7_0
		'
		Me._La7_0.BackColor = System.Drawing.SystemColors.Window
		Me._La7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La7_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La7.SetIndex(Me._La7_0, CType(0, Short))
		Me._La7_0.Location = New System.Drawing.Point(3, 119)
		Me._La7_0.Name = "_La7_0"
		Me._La7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La7_0.Size = New System.Drawing.Size(122, 14)
		Me._La7_0.TabIndex = 412
		'
		'_La8_0
		'
		Me._La8_0.BackColor = System.Drawing.SystemColors.Window
		Me._La8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La8_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La8_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La8.SetIndex(Me._La8_0, CType(0, Short))
		Me._La8_0.Location = New System.Drawing.Point(132, 119)
		Me._La8_0.Name = "_La8_0"
		Me._La8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La8_0.Size = New System.Drawing.Size(132, 14)
		Me._La8_0.TabIndex = 411
		'
		'_La9_0
		'
		Me._La9_0.BackColor = System.Drawing.SystemColors.Window
		Me._La9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._La9_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La9_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La9.SetIndex(Me._La9_0, CType(0, Short))
		Me._La9_0.Location = New System.Drawing.Point(272, 119)
		Me._La9_0.Name = "_La9_0"
		Me._La9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La9_0.Size = New System.Drawing.Size(122, 14)
		Me._La9_0.TabIndex = 410
		'
		'_La4_1
		'
		Me._La4_1.BackColor = System.Drawing.SystemColors.Window
		Me._La4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La4_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La4_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La4.SetIndex(Me._La4_1, CType(1, Short))
		Me._La4_1.Location = New System.Drawing.Point(3, 61)
		Me._La4_1.Name = "_La4_1"
		Me._La4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La4_1.Size = New System.Drawing.Size(122, 14)
		Me._La4_1.TabIndex = 409
		'
		'_La4_2
		'
		Me._La4_2.BackColor = System.Drawing.SystemColors.Window
		Me._La4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La4_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La4_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La4.SetIndex(Me._La4_2, CType(2, Short))
		Me._La4_2.Location = New System.Drawing.Point(3, 77)
		Me._La4_2.Name = "_La4_2"
		Me._La4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La4_2.Size = New System.Drawing.Size(122, 14)
		Me._La4_2.TabIndex = 408
		'
		'_La5_1
		'
		Me._La5_1.BackColor = System.Drawing.SystemColors.Window
		Me._La5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La5_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La5.SetIndex(Me._La5_1, CType(1, Short))
		Me._La5_1.Location = New System.Drawing.Point(135, 61)
		Me._La5_1.Name = "_La5_1"
		Me._La5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La5_1.Size = New System.Drawing.Size(129, 14)
		Me._La5_1.TabIndex = 407
		'
		'_La5_2
		'
		Me._La5_2.BackColor = System.Drawing.SystemColors.Window
		Me._La5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La5_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La5.SetIndex(Me._La5_2, CType(2, Short))
		Me._La5_2.Location = New System.Drawing.Point(135, 77)
		Me._La5_2.Name = "_La5_2"
		Me._La5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La5_2.Size = New System.Drawing.Size(129, 14)
		Me._La5_2.TabIndex = 406
		'
		'_La6_1
		'
		Me._La6_1.BackColor = System.Drawing.SystemColors.Window
		Me._La6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La6_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La6.SetIndex(Me._La6_1, CType(1, Short))
		Me._La6_1.Location = New System.Drawing.Point(272, 61)
		Me._La6_1.Name = "_La6_1"
		Me._La6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La6_1.Size = New System.Drawing.Size(122, 14)
		Me._La6_1.TabIndex = 405
		'
		'_La6_2
		'
		Me._La6_2.BackColor = System.Drawing.SystemColors.Window
		Me._La6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La6_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La6_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La6.SetIndex(Me._La6_2, CType(2, Short))
		Me._La6_2.Location = New System.Drawing.Point(272, 77)
		Me._La6_2.Name = "_La6_2"
		Me._La6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La6_2.Size = New System.Drawing.Size(122, 14)
		Me._La6_2.TabIndex = 404
		'
		'_La7_1
		'
		Me._La7_1.BackColor = System.Drawing.SystemColors.Window
		Me._La7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La7_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La7_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La7.SetIndex(Me._La7_1, CType(1, Short))
		Me._La7_1.Location = New System.Drawing.Point(3, 135)
		Me._La7_1.Name = "_La7_1"
		Me._La7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La7_1.Size = New System.Drawing.Size(122, 14)
		Me._La7_1.TabIndex = 403
		'
		'_La7_2
		'
		Me._La7_2.BackColor = System.Drawing.SystemColors.Window
		Me._La7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La7_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La7_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La7.SetIndex(Me._La7_2, CType(2, Short))
		Me._La7_2.Location = New System.Drawing.Point(3, 151)
		Me._La7_2.Name = "_La7_2"
		Me._La7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La7_2.Size = New System.Drawing.Size(122, 14)
		Me._La7_2.TabIndex = 402
		'
		'_La8_1
		'
		Me._La8_1.BackColor = System.Drawing.SystemColors.Window
		Me._La8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La8_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La8_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La8.SetIndex(Me._La8_1, CType(1, Short))
		Me._La8_1.Location = New System.Drawing.Point(132, 135)
		Me._La8_1.Name = "_La8_1"
		Me._La8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La8_1.Size = New System.Drawing.Size(132, 14)
		Me._La8_1.TabIndex = 401
		'
		'_La8_2
		'
		Me._La8_2.BackColor = System.Drawing.SystemColors.Window
		Me._La8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La8_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La8_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La8.SetIndex(Me._La8_2, CType(2, Short))
		Me._La8_2.Location = New System.Drawing.Point(132, 151)
		Me._La8_2.Name = "_La8_2"
		Me._La8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La8_2.Size = New System.Drawing.Size(132, 16)
		Me._La8_2.TabIndex = 400
		'
		'_La9_1
		'
		Me._La9_1.BackColor = System.Drawing.SystemColors.Window
		Me._La9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._La9_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La9_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La9.SetIndex(Me._La9_1, CType(1, Short))
		Me._La9_1.Location = New System.Drawing.Point(272, 135)
		Me._La9_1.Name = "_La9_1"
		Me._La9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La9_1.Size = New System.Drawing.Size(122, 14)
		Me._La9_1.TabIndex = 399
		'
		'_La9_2
		'
		Me._La9_2.BackColor = System.Drawing.SystemColors.Window
		Me._La9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._La9_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._La9_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.La9.SetIndex(Me._La9_2, CType(2, Short))
		Me._La9_2.Location = New System.Drawing.Point(272, 151)
		Me._La9_2.Name = "_La9_2"
		Me._La9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._La9_2.Size = New System.Drawing.Size(122, 14)
		Me._La9_2.TabIndex = 398
		'
		'_Label3_1
		'
		Me._Label3_1.AutoSize = True
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_1, CType(1, Short))
		Me._Label3_1.Location = New System.Drawing.Point(157, 23)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(18, 17)
		Me._Label3_1.TabIndex = 397
		Me._Label3_1.Text = "x2"
		'
		'_Label3_2
		'
		Me._Label3_2.AutoSize = True
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_2, CType(2, Short))
		Me._Label3_2.Location = New System.Drawing.Point(298, 23)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(18, 17)
		Me._Label3_2.TabIndex = 396
		Me._Label3_2.Text = "x3"
		'
		'_Label3_3
		'
		Me._Label3_3.AutoSize = True
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_3, CType(3, Short))
		Me._Label3_3.Location = New System.Drawing.Point(22, 99)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(18, 17)
		Me._Label3_3.TabIndex = 395
		Me._Label3_3.Text = "x4"
		'
		'_Label3_4
		'
		Me._Label3_4.AutoSize = True
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_4, CType(4, Short))
		Me._Label3_4.Location = New System.Drawing.Point(163, 99)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(18, 17)
		Me._Label3_4.TabIndex = 394
		Me._Label3_4.Text = "x5"
		'
		'_Label3_5
		'
		Me._Label3_5.AutoSize = True
		Me._Label3_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_5, CType(5, Short))
		Me._Label3_5.Location = New System.Drawing.Point(285, 99)
		Me._Label3_5.Name = "_Label3_5"
		Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_5.Size = New System.Drawing.Size(18, 17)
		Me._Label3_5.TabIndex = 393
		Me._Label3_5.Text = "x6"
		'
		'_Label3_6
		'
		Me._Label3_6.AutoSize = True
		Me._Label3_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_6, CType(6, Short))
		Me._Label3_6.Location = New System.Drawing.Point(20, 173)
		Me._Label3_6.Name = "_Label3_6"
		Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_6.Size = New System.Drawing.Size(18, 17)
		Me._Label3_6.TabIndex = 392
		Me._Label3_6.Text = "x7"
		'
		'_Label3_7
		'
		Me._Label3_7.AutoSize = True
		Me._Label3_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_7, CType(7, Short))
		Me._Label3_7.Location = New System.Drawing.Point(163, 173)
		Me._Label3_7.Name = "_Label3_7"
		Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_7.Size = New System.Drawing.Size(18, 17)
		Me._Label3_7.TabIndex = 391
		Me._Label3_7.Text = "x8"
		'
		'_Label3_8
		'
		Me._Label3_8.AutoSize = True
		Me._Label3_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_8, CType(8, Short))
		Me._Label3_8.Location = New System.Drawing.Point(311, 173)
		Me._Label3_8.Name = "_Label3_8"
		Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_8.Size = New System.Drawing.Size(18, 17)
		Me._Label3_8.TabIndex = 390
		Me._Label3_8.Text = "x9"
		'
		'_Label3_9
		'
		Me._Label3_9.AutoSize = True
		Me._Label3_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.SetIndex(Me._Label3_9, CType(9, Short))
		Me._Label3_9.Location = New System.Drawing.Point(424, 173)
		Me._Label3_9.Name = "_Label3_9"
		Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_9.Size = New System.Drawing.Size(24, 17)
		Me._Label3_9.TabIndex = 389
		Me._Label3_9.Text = "x10"
		'
		'_Lal5_0
		'
		Me._Lal5_0.BackColor = System.Drawing.SystemColors.Window
		Me._Lal5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal5_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal5_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal5.SetIndex(Me._Lal5_0, CType(0, Short))
		Me._Lal5_0.Location = New System.Drawing.Point(3, 196)
		Me._Lal5_0.Name = "_Lal5_0"
		Me._Lal5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal5_0.Size = New System.Drawing.Size(123, 14)
		Me._Lal5_0.TabIndex = 388
		'
		'_Lal6_0
		'
		Me._Lal6_0.BackColor = System.Drawing.SystemColors.Window
		Me._Lal6_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal6_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal6_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal6.SetIndex(Me._Lal6_0, CType(0, Short))
		Me._Lal6_0.Location = New System.Drawing.Point(134, 196)
		Me._Lal6_0.Name = "_Lal6_0"
		Me._Lal6_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal6_0.Size = New System.Drawing.Size(132, 15)
		Me._Lal6_0.TabIndex = 387
		'
		'_Lal7_0
		'
		Me._Lal7_0.BackColor = System.Drawing.SystemColors.Window
		Me._Lal7_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal7_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal7_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal7.SetIndex(Me._Lal7_0, CType(0, Short))
		Me._Lal7_0.Location = New System.Drawing.Point(272, 196)
		Me._Lal7_0.Name = "_Lal7_0"
		Me._Lal7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal7_0.Size = New System.Drawing.Size(123, 15)
		Me._Lal7_0.TabIndex = 386
		'
		'_Lal8_0
		'
		Me._Lal8_0.BackColor = System.Drawing.SystemColors.Window
		Me._Lal8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal8_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal8_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal8.SetIndex(Me._Lal8_0, CType(0, Short))
		Me._Lal8_0.Location = New System.Drawing.Point(400, 196)
		Me._Lal8_0.Name = "_Lal8_0"
		Me._Lal8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal8_0.Size = New System.Drawing.Size(123, 15)
		Me._Lal8_0.TabIndex = 385
		'
		'_Lal5_1
		'
		Me._Lal5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Lal5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal5_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal5.SetIndex(Me._Lal5_1, CType(1, Short))
		Me._Lal5_1.Location = New System.Drawing.Point(3, 212)
		Me._Lal5_1.Name = "_Lal5_1"
		Me._Lal5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal5_1.Size = New System.Drawing.Size(123, 14)
		Me._Lal5_1.TabIndex = 384
		'
		'_Lal5_2
		'
		Me._Lal5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Lal5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal5_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal5.SetIndex(Me._Lal5_2, CType(2, Short))
		Me._Lal5_2.Location = New System.Drawing.Point(3, 228)
		Me._Lal5_2.Name = "_Lal5_2"
		Me._Lal5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal5_2.Size = New System.Drawing.Size(123, 14)
		Me._Lal5_2.TabIndex = 383
		'
		'_Lal6_1
		'
		Me._Lal6_1.BackColor = System.Drawing.SystemColors.Window
		Me._Lal6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal6_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal6.SetIndex(Me._Lal6_1, CType(1, Short))
		Me._Lal6_1.Location = New System.Drawing.Point(134, 212)
		Me._Lal6_1.Name = "_Lal6_1"
		Me._Lal6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal6_1.Size = New System.Drawing.Size(132, 15)
		Me._Lal6_1.TabIndex = 382
		'
		'_Lal6_2
		'
		Me._Lal6_2.BackColor = System.Drawing.SystemColors.Window
		Me._Lal6_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal6_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal6_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal6.SetIndex(Me._Lal6_2, CType(2, Short))
		Me._Lal6_2.Location = New System.Drawing.Point(134, 228)
		Me._Lal6_2.Name = "_Lal6_2"
		Me._Lal6_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal6_2.Size = New System.Drawing.Size(132, 15)
		Me._Lal6_2.TabIndex = 381
		'
		'_Lal7_1
		'
		Me._Lal7_1.BackColor = System.Drawing.SystemColors.Window
		Me._Lal7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal7_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal7_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal7.SetIndex(Me._Lal7_1, CType(1, Short))
		Me._Lal7_1.Location = New System.Drawing.Point(272, 212)
		Me._Lal7_1.Name = "_Lal7_1"
		Me._Lal7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal7_1.Size = New System.Drawing.Size(123, 15)
		Me._Lal7_1.TabIndex = 380
		'
		'_Lal7_2
		'
		Me._Lal7_2.BackColor = System.Drawing.SystemColors.Window
		Me._Lal7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal7_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal7_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal7.SetIndex(Me._Lal7_2, CType(2, Short))
		Me._Lal7_2.Location = New System.Drawing.Point(272, 228)
		Me._Lal7_2.Name = "_Lal7_2"
		Me._Lal7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal7_2.Size = New System.Drawing.Size(123, 15)
		Me._Lal7_2.TabIndex = 379
		'
		'_Lal8_1
		'
		Me._Lal8_1.BackColor = System.Drawing.SystemColors.Window
		Me._Lal8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal8_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal8_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal8.SetIndex(Me._Lal8_1, CType(1, Short))
		Me._Lal8_1.Location = New System.Drawing.Point(400, 212)
		Me._Lal8_1.Name = "_Lal8_1"
		Me._Lal8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal8_1.Size = New System.Drawing.Size(123, 15)
		Me._Lal8_1.TabIndex = 378
		'
		'_Lal8_2
		'
		Me._Lal8_2.BackColor = System.Drawing.SystemColors.Window
		Me._Lal8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Lal8_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Lal8_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Lal8.SetIndex(Me._Lal8_2, CType(2, Short))
		Me._Lal8_2.Location = New System.Drawing.Point(400, 228)
		Me._Lal8_2.Name = "_Lal8_2"
		Me._Lal8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Lal8_2.Size = New System.Drawing.Size(123, 15)
		Me._Lal8_2.TabIndex = 377
		'
		'_Frame1_0
		'
		Me._Frame1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Frame1_0.Controls.Add(Me._m1_5)
		Me._Frame1_0.Controls.Add(Me._m1_4)
		Me._Frame1_0.Controls.Add(Me._m1_3)
		Me._Frame1_0.Controls.Add(Me._m1_2)
		Me._Frame1_0.Controls.Add(Me._m1_1)
		Me._Frame1_0.Controls.Add(Me._m1_0)
		Me._Frame1_0.Controls.Add(Me._m1_6)
		Me._Frame1_0.Controls.Add(Me._m1_7)
		Me._Frame1_0.Controls.Add(Me._m1_8)
		Me._Frame1_0.Controls.Add(Me._m1_9)
		Me._Frame1_0.Controls.Add(Me._m1_10)
		Me._Frame1_0.Controls.Add(Me._m1_11)
		Me._Frame1_0.Controls.Add(Me._m1_12)
		Me._Frame1_0.Controls.Add(Me._m1_13)
		Me._Frame1_0.Controls.Add(Me._m1_14)
		Me._Frame1_0.Controls.Add(Me._m1_15)
		Me._Frame1_0.Controls.Add(Me._m1_16)
		Me._Frame1_0.Controls.Add(Me._m1_17)
		Me._Frame1_0.Controls.Add(Me._m1_18)
		Me._Frame1_0.Controls.Add(Me._m1_19)
		Me._Frame1_0.Controls.Add(Me._m1_20)
		Me._Frame1_0.Controls.Add(Me._m1_21)
		Me._Frame1_0.Controls.Add(Me._m1_22)
		Me._Frame1_0.Controls.Add(Me._m1_23)
		Me._Frame1_0.Controls.Add(Me._m1_24)
		Me._Frame1_0.Controls.Add(Me._m1_25)
		Me._Frame1_0.Controls.Add(Me._m1_26)
		Me._Frame1_0.Controls.Add(Me._m1_27)
		Me._Frame1_0.Controls.Add(Me._m1_28)
		Me._Frame1_0.Controls.Add(Me._m1_29)
		Me._Frame1_0.Controls.Add(Me._m1_30)
		Me._Frame1_0.Controls.Add(Me._m1_31)
		Me._Frame1_0.Controls.Add(Me._m1_32)
		Me._Frame1_0.Controls.Add(Me._m1_33)
		Me._Frame1_0.Controls.Add(Me._m1_34)
		Me._Frame1_0.Controls.Add(Me._m1_35)
		Me._Frame1_0.Controls.Add(Me._m1_36)
		Me._Frame1_0.Controls.Add(Me._m1_37)
		Me._Frame1_0.Controls.Add(Me._m1_38)
		Me._Frame1_0.Controls.Add(Me._m1_39)
		Me._Frame1_0.Controls.Add(Me._m1_40)
		Me._Frame1_0.Controls.Add(Me._m1_41)
		Me._Frame1_0.Controls.Add(Me._m1_42)
		Me._Frame1_0.Controls.Add(Me._m1_43)
		Me._Frame1_0.Controls.Add(Me._m1_44)
		Me._Frame1_0.Controls.Add(Me._m1_45)
		Me._Frame1_0.Controls.Add(Me._m1_46)
		Me._Frame1_0.Controls.Add(Me._m1_47)
		Me._Frame1_0.Controls.Add(Me._m1_48)
		Me._Frame1_0.Controls.Add(Me._m1_49)
		Me._Frame1_0.Controls.Add(Me._m1_50)
		Me._Frame1_0.Controls.Add(Me._m1_51)
		Me._Frame1_0.Controls.Add(Me._m1_52)
		Me._Frame1_0.Controls.Add(Me._m1_53)
		Me._Frame1_0.Controls.Add(Me._m1_54)
		Me._Frame1_0.Controls.Add(Me._m1_55)
		Me._Frame1_0.Controls.Add(Me._m1_56)
		Me._Frame1_0.Controls.Add(Me._m1_57)
		Me._Frame1_0.Controls.Add(Me._m1_58)
		Me._Frame1_0.Controls.Add(Me._m1_59)
		Me._Frame1_0.Controls.Add(Me._m1_60)
		Me._Frame1_0.Controls.Add(Me._m1_61)
		Me._Frame1_0.Controls.Add(Me._m1_62)
		Me._Frame1_0.Controls.Add(Me._m1_63)
		Me._Frame1_0.Controls.Add(Me._m1_64)
		Me._Frame1_0.Controls.Add(Me._m1_65)
		Me._Frame1_0.Controls.Add(Me._m1_66)
		Me._Frame1_0.Controls.Add(Me._m1_67)
		Me._Frame1_0.Controls.Add(Me._m1_68)
		Me._Frame1_0.Controls.Add(Me._m1_69)
		Me._Frame1_0.Controls.Add(Me._m1_70)
		Me._Frame1_0.Controls.Add(Me._m1_71)
		Me._Frame1_0.Controls.Add(Me._m1_72)
		Me._Frame1_0.Controls.Add(Me._m1_73)
		Me._Frame1_0.Controls.Add(Me._m1_74)
		Me._Frame1_0.Controls.Add(Me._m1_75)
		Me._Frame1_0.Controls.Add(Me._m1_76)
		Me._Frame1_0.Controls.Add(Me._m1_77)
		Me._Frame1_0.Controls.Add(Me._m1_78)
		Me._Frame1_0.Controls.Add(Me._m1_79)
		Me._Frame1_0.Controls.Add(Me._m1_80)
		Me._Frame1_0.Controls.Add(Me._m1_81)
		Me._Frame1_0.Controls.Add(Me._m1_82)
		Me._Frame1_0.Controls.Add(Me._m1_83)
		Me._Frame1_0.Controls.Add(Me._m1_84)
		Me._Frame1_0.Controls.Add(Me._m1_85)
		Me._Frame1_0.Controls.Add(Me._m1_86)
		Me._Frame1_0.Controls.Add(Me._m1_87)
		Me._Frame1_0.Controls.Add(Me._m1_88)
		Me._Frame1_0.Controls.Add(Me._m1_89)
		Me._Frame1_0.Controls.Add(Me._m1_90)
		Me._Frame1_0.Controls.Add(Me._m1_91)
		Me._Frame1_0.Controls.Add(Me._m1_92)
		Me._Frame1_0.Controls.Add(Me._m1_93)
		Me._Frame1_0.Controls.Add(Me._m1_94)
		Me._Frame1_0.Controls.Add(Me._m1_95)
		Me._Frame1_0.Controls.Add(Me._m1_96)
		Me._Frame1_0.Controls.Add(Me._m1_97)
		Me._Frame1_0.Controls.Add(Me._m1_98)
		Me._Frame1_0.Controls.Add(Me._m1_99)
		Me._Frame1_0.Controls.Add(Me._x11_0)
		Me._Frame1_0.Controls.Add(Me._x11_1)
		Me._Frame1_0.Controls.Add(Me._x11_2)
		Me._Frame1_0.Controls.Add(Me._x11_3)
		Me._Frame1_0.Controls.Add(Me._x11_4)
		Me._Frame1_0.Controls.Add(Me._x11_5)
		Me._Frame1_0.Controls.Add(Me._x11_6)
		Me._Frame1_0.Controls.Add(Me._x11_7)
		Me._Frame1_0.Controls.Add(Me._x11_8)
		Me._Frame1_0.Controls.Add(Me._x11_9)
		Me._Frame1_0.Controls.Add(Me.Line1)
		Me._Frame1_0.Controls.Add(Me.Line2)
		Me._Frame1_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Frame1_0.ForeColor = System.Drawing.Color.Red
		Me.Frame1.SetIndex(Me._Frame1_0, CType(0, Short))
		Me._Frame1_0.Location = New System.Drawing.Point(656, 40)
		Me._Frame1_0.Name = "_Frame1_0"
		Me._Frame1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Frame1_0.Size = New System.Drawing.Size(136, 104)
		Me._Frame1_0.TabIndex = 11
		Me._Frame1_0.TabStop = False
		Me._Frame1_0.Text = "Matrix 1"
		'
		'_m1_5
		'
		Me._m1_5.AcceptsReturn = True
		Me._m1_5.AutoSize = False
		Me._m1_5.BackColor = System.Drawing.SystemColors.Window
		Me._m1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._m1_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._m1_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._m1_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.m1.SetIndex(Me._m1_5, CType(5, Short))
		Me._m1_5.Location = New System.Drawing.Point(8, 135)
		Me._m1_5.MaxLength = 0
		Me._m1_5.Name = "_m1_5"
		Me._m1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._m1_5.Size = New System.Drawing.Size(33, 20)
		Me._m1_5.TabIndex = 121
		Me._m1_5.Text = ""
		Me._m1_5.Visible = False
		'
		'_m1_4
		'
		Me._m1_4.AcceptsReturn = True
		Me._m1_4.AutoSize = False
		Me._m1_4.BackColor = System.Drawing.SystemColors.Window
		Me._m1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._m1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._m1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._m1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.m1.SetIndex(Me._m1_4, CType(4, Short))
		Me._m1_4.Location = New System.Drawing.Point(8, 112)
		Me._m1_4.MaxLength = 0
		Me._m1_4.Name = "_m1_4"
		Me._m1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._m1_4.Size = New System.Drawing.Size(33, 20)
		Me._m1_4.TabIndex = 120
		Me._m1_4.Text = ""
		Me._m1_4.Visible = False
		'
		'_m1_3
		'
		Me._m1_3.AcceptsReturn = True
		Me._m1_3.AutoSize = False
		Me._m1_3.BackColor = System.Drawing.SystemColors.Window
		Me._m1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._m1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._m1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._m1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.m1.SetIndex(Me._m1_3, CType(3, Short))
		Me._m1_3.Location = New System.Drawing.Point(8, 90)
		Me._m1_3.MaxLength = 0
		Me._m1_3.Name = "_m1_3"
		Me._m1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._m1_3.Size = New System.Drawing.Size(33, 20)
		Me._m1_3.TabIndex = 119
		Me._m1_3.Text = ""
		Me._m1_3.Visible = False
		'
		'_m1_2
		'
		Me._m1_2.AcceptsReturn = True
		Me._m1_2.AutoSize = False
		Me._m1_2.BackColor = System.Drawing.SystemColors.Window
		Me._m1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._m1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._m1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._m1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.m1.SetIndex(Me._m1_2, CType(2, Short))
		Me._m1_2.Location = New System.Drawing.Point(8, 68)
		Me._m1_2.MaxLength = 0
		Me._m1_2.Name = "_m1_2"
		Me._m1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._m1_2.Size = New System.Drawing.Size(33, 20)
		Me._m1_2.TabIndex = 118
		Me._m1_2.Text = ""
		Me._m1_2.Visible = False
		'
		'_m1_1
		'
		Me._m1_1.AcceptsReturn = True
		Me._m1_1.AutoSize = False
		Me._m1_1.BackColor = System.Drawing.SystemColors.Window
		Me._m1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._m1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._m1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._m1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.m1.SetIndex(Me._m1_1, CType(1, Short))
		Me._m1_1.Location = New System.Drawing.Point(8, 45)
		Me._m1_1.MaxLength = 0
	End Sub
#End Region 
End Class
