Partial Class matform
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'm1_87
        '
        Me._m1_87.AutoSize = False
        Me._m1_87.BackColor = System.Drawing.SystemColors.Window
        Me._m1_87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_87.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_87, CType(87, Short))
        Me._m1_87.Location = New System.Drawing.Point(283, 180)
        Me._m1_87.MaxLength = 0
        Me._m1_87.Name = "_m1_87"
        Me._m1_87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_87.Size = New System.Drawing.Size(33, 20)
        Me._m1_87.TabIndex = 34
        Me._m1_87.Text = ""
        Me._m1_87.Visible = False
        '
        'm1_88
        '
        Me._m1_88.AcceptsReturn = True
        Me._m1_88.AutoSize = False
        Me._m1_88.BackColor = System.Drawing.SystemColors.Window
        Me._m1_88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_88.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_88.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_88, CType(88, Short))
        Me._m1_88.Location = New System.Drawing.Point(283, 202)
        Me._m1_88.MaxLength = 0
        Me._m1_88.Name = "_m1_88"
        Me._m1_88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_88.Size = New System.Drawing.Size(33, 20)
        Me._m1_88.TabIndex = 33
        Me._m1_88.Text = ""
        Me._m1_88.Visible = False
        '
        'm1_89
        '
        Me._m1_89.AcceptsReturn = True
        Me._m1_89.AutoSize = False
        Me._m1_89.BackColor = System.Drawing.SystemColors.Window
        Me._m1_89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_89.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_89.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_89, CType(89, Short))
        Me._m1_89.Location = New System.Drawing.Point(283, 224)
        Me._m1_89.MaxLength = 0
        Me._m1_89.Name = "_m1_89"
        Me._m1_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_89.Size = New System.Drawing.Size(33, 20)
        Me._m1_89.TabIndex = 32
        Me._m1_89.Text = ""
        Me._m1_89.Visible = False
        '
        'm1_90
        '
        Me._m1_90.AcceptsReturn = True
        Me._m1_90.AutoSize = False
        Me._m1_90.BackColor = System.Drawing.SystemColors.Window
        Me._m1_90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_90.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_90.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_90, CType(90, Short))
        Me._m1_90.Location = New System.Drawing.Point(318, 23)
        Me._m1_90.MaxLength = 0
        Me._m1_90.Name = "_m1_90"
        Me._m1_90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_90.Size = New System.Drawing.Size(33, 20)
        Me._m1_90.TabIndex = 31
        Me._m1_90.Text = ""
        Me._m1_90.Visible = False
        '
        'm1_91
        '
        Me._m1_91.AcceptsReturn = True
        Me._m1_91.AutoSize = False
        Me._m1_91.BackColor = System.Drawing.SystemColors.Window
        Me._m1_91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_91.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_91.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_91, CType(91, Short))
        Me._m1_91.Location = New System.Drawing.Point(318, 45)
        Me._m1_91.MaxLength = 0
        Me._m1_91.Name = "_m1_91"
        Me._m1_91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_91.Size = New System.Drawing.Size(33, 20)
        Me._m1_91.TabIndex = 30
        Me._m1_91.Text = ""
        Me._m1_91.Visible = False
        '
        'm1_92
        '
        Me._m1_92.AcceptsReturn = True
        Me._m1_92.AutoSize = False
        Me._m1_92.BackColor = System.Drawing.SystemColors.Window
        Me._m1_92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_92.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_92.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_92, CType(92, Short))
        Me._m1_92.Location = New System.Drawing.Point(318, 68)
        Me._m1_92.MaxLength = 0
        Me._m1_92.Name = "_m1_92"
        Me._m1_92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_92.Size = New System.Drawing.Size(33, 20)
        Me._m1_92.TabIndex = 29
        Me._m1_92.Text = ""
        Me._m1_92.Visible = False
        '
        'm1_93
        '
        Me._m1_93.AcceptsReturn = True
        Me._m1_93.AutoSize = False
        Me._m1_93.BackColor = System.Drawing.SystemColors.Window
        Me._m1_93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_93.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_93.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_93.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_93, CType(93, Short))
        Me._m1_93.Location = New System.Drawing.Point(318, 90)
        Me._m1_93.MaxLength = 0
        Me._m1_93.Name = "_m1_93"
        Me._m1_93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_93.Size = New System.Drawing.Size(33, 20)
        Me._m1_93.TabIndex = 28
        Me._m1_93.Text = ""
        Me._m1_93.Visible = False
        '
        'm1_94
        '
        Me._m1_94.AcceptsReturn = True
        Me._m1_94.AutoSize = False
        Me._m1_94.BackColor = System.Drawing.SystemColors.Window
        Me._m1_94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_94.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_94.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_94, CType(94, Short))
        Me._m1_94.Location = New System.Drawing.Point(318, 112)
        Me._m1_94.MaxLength = 0
        Me._m1_94.Name = "_m1_94"
        Me._m1_94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_94.Size = New System.Drawing.Size(33, 20)
        Me._m1_94.TabIndex = 27
        Me._m1_94.Text = ""
        Me._m1_94.Visible = False
        '
        'm1_95
        '
        Me._m1_95.AcceptsReturn = True
        Me._m1_95.AutoSize = False
        Me._m1_95.BackColor = System.Drawing.SystemColors.Window
        Me._m1_95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_95.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_95.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_95, CType(95, Short))
        Me._m1_95.Location = New System.Drawing.Point(318, 135)
        Me._m1_95.MaxLength = 0
        Me._m1_95.Name = "_m1_95"
        Me._m1_95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_95.Size = New System.Drawing.Size(33, 20)
        Me._m1_95.TabIndex = 26
        Me._m1_95.Text = ""
        Me._m1_95.Visible = False
        '
        'm1_96
        '
        Me._m1_96.AcceptsReturn = True
        Me._m1_96.AutoSize = False
        Me._m1_96.BackColor = System.Drawing.SystemColors.Window
        Me._m1_96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_96.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_96.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_96, CType(96, Short))
        Me._m1_96.Location = New System.Drawing.Point(318, 157)
        Me._m1_96.MaxLength = 0
        Me._m1_96.Name = "_m1_96"
        Me._m1_96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_96.Size = New System.Drawing.Size(33, 20)
        Me._m1_96.TabIndex = 25
        Me._m1_96.Text = ""
        Me._m1_96.Visible = False
        '
        'm1_97
        '
        Me._m1_97.AcceptsReturn = True
        Me._m1_97.AutoSize = False
        Me._m1_97.BackColor = System.Drawing.SystemColors.Window
        Me._m1_97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_97.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_97.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_97, CType(97, Short))
        Me._m1_97.Location = New System.Drawing.Point(318, 180)
        Me._m1_97.MaxLength = 0
        Me._m1_97.Name = "_m1_97"
        Me._m1_97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_97.Size = New System.Drawing.Size(33, 20)
        Me._m1_97.TabIndex = 24
        Me._m1_97.Text = ""
        Me._m1_97.Visible = False
        '
        'm1_98
        '
        Me._m1_98.AcceptsReturn = True
        Me._m1_98.AutoSize = False
        Me._m1_98.BackColor = System.Drawing.SystemColors.Window
        Me._m1_98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_98.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_98.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_98, CType(98, Short))
        Me._m1_98.Location = New System.Drawing.Point(318, 202)
        Me._m1_98.MaxLength = 0
        Me._m1_98.Name = "_m1_98"
        Me._m1_98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_98.Size = New System.Drawing.Size(33, 20)
        Me._m1_98.TabIndex = 23
        Me._m1_98.Text = ""
        Me._m1_98.Visible = False
        '
        'm1_99
        '
        Me._m1_99.AcceptsReturn = True
        Me._m1_99.AutoSize = False
        Me._m1_99.BackColor = System.Drawing.SystemColors.Window
        Me._m1_99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_99.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_99.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_99, CType(99, Short))
        Me._m1_99.Location = New System.Drawing.Point(318, 224)
        Me._m1_99.MaxLength = 0
        Me._m1_99.Name = "_m1_99"
        Me._m1_99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_99.Size = New System.Drawing.Size(33, 20)
        Me._m1_99.TabIndex = 22
        Me._m1_99.Text = ""
        Me._m1_99.Visible = False
        '
        'x11_0
        '
        Me._x11_0.AcceptsReturn = True
        Me._x11_0.AutoSize = False
        Me._x11_0.BackColor = System.Drawing.SystemColors.Window
        Me._x11_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_0, CType(0, Short))
        Me._x11_0.Location = New System.Drawing.Point(414, 20)
        Me._x11_0.MaxLength = 0
        Me._x11_0.Name = "_x11_0"
        Me._x11_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_0.Size = New System.Drawing.Size(43, 20)
        Me._x11_0.TabIndex = 21
        Me._x11_0.Text = ""
        Me._x11_0.Visible = False
        '
        'x11_1
        '
        Me._x11_1.AcceptsReturn = True
        Me._x11_1.AutoSize = False
        Me._x11_1.BackColor = System.Drawing.SystemColors.Window
        Me._x11_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_1, CType(1, Short))
        Me._x11_1.Location = New System.Drawing.Point(414, 42)
        Me._x11_1.MaxLength = 0
        Me._x11_1.Name = "_x11_1"
        Me._x11_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_1.Size = New System.Drawing.Size(43, 20)
        Me._x11_1.TabIndex = 20
        Me._x11_1.Text = ""
        Me._x11_1.Visible = False
        '
        'x11_2
        '
        Me._x11_2.AcceptsReturn = True
        Me._x11_2.AutoSize = False
        Me._x11_2.BackColor = System.Drawing.SystemColors.Window
        Me._x11_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_2, CType(2, Short))
        Me._x11_2.Location = New System.Drawing.Point(414, 64)
        Me._x11_2.MaxLength = 0
        Me._x11_2.Name = "_x11_2"
        Me._x11_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_2.Size = New System.Drawing.Size(43, 20)
        Me._x11_2.TabIndex = 19
        Me._x11_2.Text = ""
        Me._x11_2.Visible = False
        '
        'x11_3
        '
        Me._x11_3.AcceptsReturn = True
        Me._x11_3.AutoSize = False
        Me._x11_3.BackColor = System.Drawing.SystemColors.Window
        Me._x11_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_3, CType(3, Short))
        Me._x11_3.Location = New System.Drawing.Point(414, 87)
        Me._x11_3.MaxLength = 0
        Me._x11_3.Name = "_x11_3"
        Me._x11_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_3.Size = New System.Drawing.Size(43, 20)
        Me._x11_3.TabIndex = 18
        Me._x11_3.Text = ""
        Me._x11_3.Visible = False
        '
        'x11_4
        '
        Me._x11_4.AcceptsReturn = True
        Me._x11_4.AutoSize = False
        Me._x11_4.BackColor = System.Drawing.SystemColors.Window
        Me._x11_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_4, CType(4, Short))
        Me._x11_4.Location = New System.Drawing.Point(414, 109)
        Me._x11_4.MaxLength = 0
        Me._x11_4.Name = "_x11_4"
        Me._x11_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_4.Size = New System.Drawing.Size(43, 20)
        Me._x11_4.TabIndex = 17
        Me._x11_4.Text = ""
        Me._x11_4.Visible = False
        '
        'x11_5
        '
        Me._x11_5.AcceptsReturn = True
        Me._x11_5.AutoSize = False
        Me._x11_5.BackColor = System.Drawing.SystemColors.Window
        Me._x11_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_5, CType(5, Short))
        Me._x11_5.Location = New System.Drawing.Point(414, 132)
        Me._x11_5.MaxLength = 0
        Me._x11_5.Name = "_x11_5"
        Me._x11_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_5.Size = New System.Drawing.Size(43, 20)
        Me._x11_5.TabIndex = 16
        Me._x11_5.Text = ""
        Me._x11_5.Visible = False
        '
        'x11_6
        '
        Me._x11_6.AcceptsReturn = True
        Me._x11_6.AutoSize = False
        Me._x11_6.BackColor = System.Drawing.SystemColors.Window
        Me._x11_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_6, CType(6, Short))
        Me._x11_6.Location = New System.Drawing.Point(414, 154)
        Me._x11_6.MaxLength = 0
        Me._x11_6.Name = "_x11_6"
        Me._x11_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_6.Size = New System.Drawing.Size(43, 20)
        Me._x11_6.TabIndex = 15
        Me._x11_6.Text = ""
        Me._x11_6.Visible = False
        '
        'x11_7
        '
        Me._x11_7.AcceptsReturn = True
        Me._x11_7.AutoSize = False
        Me._x11_7.BackColor = System.Drawing.SystemColors.Window
        Me._x11_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_7, CType(7, Short))
        Me._x11_7.Location = New System.Drawing.Point(414, 176)
        Me._x11_7.MaxLength = 0
        Me._x11_7.Name = "_x11_7"
        Me._x11_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_7.Size = New System.Drawing.Size(43, 20)
        Me._x11_7.TabIndex = 14
        Me._x11_7.Text = ""
        Me._x11_7.Visible = False
        '
        'x11_8
        '
        Me._x11_8.AcceptsReturn = True
        Me._x11_8.AutoSize = False
        Me._x11_8.BackColor = System.Drawing.SystemColors.Window
        Me._x11_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_8, CType(8, Short))
        Me._x11_8.Location = New System.Drawing.Point(414, 199)
        Me._x11_8.MaxLength = 0
        Me._x11_8.Name = "_x11_8"
        Me._x11_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_8.Size = New System.Drawing.Size(43, 20)
        Me._x11_8.TabIndex = 13
        Me._x11_8.Text = ""
        Me._x11_8.Visible = False
        '
        'x11_9
        '
        Me._x11_9.AcceptsReturn = True
        Me._x11_9.AutoSize = False
        Me._x11_9.BackColor = System.Drawing.SystemColors.Window
        Me._x11_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._x11_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._x11_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._x11_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.x11.SetIndex(Me._x11_9, CType(9, Short))
        Me._x11_9.Location = New System.Drawing.Point(414, 224)
        Me._x11_9.MaxLength = 0
        Me._x11_9.Name = "_x11_9"
        Me._x11_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._x11_9.Size = New System.Drawing.Size(43, 20)
        Me._x11_9.TabIndex = 12
        Me._x11_9.Text = ""
        Me._x11_9.Visible = False
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(369, 119)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(29, 1)
        Me.Line1.TabIndex = 122
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(369, 144)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(29, 1)
        Me.Line2.TabIndex = 123
        '
        'Frame1_1
        '
        Me._Frame1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Frame1_1.Controls.Add(Me._m1_100)
        Me._Frame1_1.Controls.Add(Me._m1_101)
        Me._Frame1_1.Controls.Add(Me._m1_102)
        Me._Frame1_1.Controls.Add(Me._m1_103)
        Me._Frame1_1.Controls.Add(Me._m1_104)
        Me._Frame1_1.Controls.Add(Me._m1_105)
        Me._Frame1_1.Controls.Add(Me._m1_106)
        Me._Frame1_1.Controls.Add(Me._m1_107)
        Me._Frame1_1.Controls.Add(Me._m1_108)
        Me._Frame1_1.Controls.Add(Me._m1_109)
        Me._Frame1_1.Controls.Add(Me._m1_110)
        Me._Frame1_1.Controls.Add(Me._m1_111)
        Me._Frame1_1.Controls.Add(Me._m1_112)
        Me._Frame1_1.Controls.Add(Me._m1_113)
        Me._Frame1_1.Controls.Add(Me._m1_114)
        Me._Frame1_1.Controls.Add(Me._m1_115)
        Me._Frame1_1.Controls.Add(Me._m1_116)
        Me._Frame1_1.Controls.Add(Me._m1_117)
        Me._Frame1_1.Controls.Add(Me._m1_118)
        Me._Frame1_1.Controls.Add(Me._m1_119)
        Me._Frame1_1.Controls.Add(Me._m1_120)
        Me._Frame1_1.Controls.Add(Me._m1_121)
        Me._Frame1_1.Controls.Add(Me._m1_122)
        Me._Frame1_1.Controls.Add(Me._m1_123)
        Me._Frame1_1.Controls.Add(Me._m1_124)
        Me._Frame1_1.Controls.Add(Me._m1_125)
        Me._Frame1_1.Controls.Add(Me._m1_126)
        Me._Frame1_1.Controls.Add(Me._m1_127)
        Me._Frame1_1.Controls.Add(Me._m1_128)
        Me._Frame1_1.Controls.Add(Me._m1_129)
        Me._Frame1_1.Controls.Add(Me._m1_130)
        Me._Frame1_1.Controls.Add(Me._m1_131)
        Me._Frame1_1.Controls.Add(Me._m1_132)
        Me._Frame1_1.Controls.Add(Me._m1_133)
        Me._Frame1_1.Controls.Add(Me._m1_134)
        Me._Frame1_1.Controls.Add(Me._m1_135)
        Me._Frame1_1.Controls.Add(Me._m1_136)
        Me._Frame1_1.Controls.Add(Me._m1_137)
        Me._Frame1_1.Controls.Add(Me._m1_138)
        Me._Frame1_1.Controls.Add(Me._m1_139)
        Me._Frame1_1.Controls.Add(Me._m1_140)
        Me._Frame1_1.Controls.Add(Me._m1_141)
        Me._Frame1_1.Controls.Add(Me._m1_142)
        Me._Frame1_1.Controls.Add(Me._m1_143)
        Me._Frame1_1.Controls.Add(Me._m1_144)
        Me._Frame1_1.Controls.Add(Me._m1_145)
        Me._Frame1_1.Controls.Add(Me._m1_146)
        Me._Frame1_1.Controls.Add(Me._m1_147)
        Me._Frame1_1.Controls.Add(Me._m1_148)
        Me._Frame1_1.Controls.Add(Me._m1_149)
        Me._Frame1_1.Controls.Add(Me._m1_150)
        Me._Frame1_1.Controls.Add(Me._m1_151)
        Me._Frame1_1.Controls.Add(Me._m1_152)
        Me._Frame1_1.Controls.Add(Me._m1_153)
        Me._Frame1_1.Controls.Add(Me._m1_154)
        Me._Frame1_1.Controls.Add(Me._m1_155)
        Me._Frame1_1.Controls.Add(Me._m1_156)
        Me._Frame1_1.Controls.Add(Me._m1_157)
        Me._Frame1_1.Controls.Add(Me._m1_158)
        Me._Frame1_1.Controls.Add(Me._m1_159)
        Me._Frame1_1.Controls.Add(Me._m1_160)
        Me._Frame1_1.Controls.Add(Me._m1_161)
        Me._Frame1_1.Controls.Add(Me._m1_162)
        Me._Frame1_1.Controls.Add(Me._m1_163)
        Me._Frame1_1.Controls.Add(Me._m1_164)
        Me._Frame1_1.Controls.Add(Me._m1_165)
        Me._Frame1_1.Controls.Add(Me._m1_166)
        Me._Frame1_1.Controls.Add(Me._m1_167)
        Me._Frame1_1.Controls.Add(Me._m1_168)
        Me._Frame1_1.Controls.Add(Me._m1_169)
        Me._Frame1_1.Controls.Add(Me._m1_170)
        Me._Frame1_1.Controls.Add(Me._m1_171)
        Me._Frame1_1.Controls.Add(Me._m1_172)
        Me._Frame1_1.Controls.Add(Me._m1_173)
        Me._Frame1_1.Controls.Add(Me._m1_174)
        Me._Frame1_1.Controls.Add(Me._m1_175)
        Me._Frame1_1.Controls.Add(Me._m1_176)
        Me._Frame1_1.Controls.Add(Me._m1_177)
        Me._Frame1_1.Controls.Add(Me._m1_178)
        Me._Frame1_1.Controls.Add(Me._m1_179)
        Me._Frame1_1.Controls.Add(Me._m1_180)
        Me._Frame1_1.Controls.Add(Me._m1_181)
        Me._Frame1_1.Controls.Add(Me._m1_182)
        Me._Frame1_1.Controls.Add(Me._m1_183)
        Me._Frame1_1.Controls.Add(Me._m1_184)
        Me._Frame1_1.Controls.Add(Me._m1_185)
        Me._Frame1_1.Controls.Add(Me._m1_186)
        Me._Frame1_1.Controls.Add(Me._m1_187)
        Me._Frame1_1.Controls.Add(Me._m1_188)
        Me._Frame1_1.Controls.Add(Me._m1_189)
        Me._Frame1_1.Controls.Add(Me._m1_190)
        Me._Frame1_1.Controls.Add(Me._m1_191)
        Me._Frame1_1.Controls.Add(Me._m1_192)
        Me._Frame1_1.Controls.Add(Me._m1_193)
        Me._Frame1_1.Controls.Add(Me._m1_194)
        Me._Frame1_1.Controls.Add(Me._m1_195)
        Me._Frame1_1.Controls.Add(Me._m1_196)
        Me._Frame1_1.Controls.Add(Me._m1_197)
        Me._Frame1_1.Controls.Add(Me._m1_198)
        Me._Frame1_1.Controls.Add(Me._m1_199)
        Me._Frame1_1.Controls.Add(Me.Frame7)
        Me._Frame1_1.Controls.Add(Me.Label5)
        Me._Frame1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame1_1.ForeColor = System.Drawing.Color.Red
        Me.Frame1.SetIndex(Me._Frame1_1, CType(1, Short))
        Me._Frame1_1.Location = New System.Drawing.Point(464, 152)
        Me._Frame1_1.Name = "_Frame1_1"
        Me._Frame1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame1_1.Size = New System.Drawing.Size(296, 64)
        Me._Frame1_1.TabIndex = 122
        Me._Frame1_1.TabStop = False
        Me._Frame1_1.Text = "Matrix 2"
        '
        'm1_100
        '
        Me._m1_100.AcceptsReturn = True
        Me._m1_100.AutoSize = False
        Me._m1_100.BackColor = System.Drawing.SystemColors.Window
        Me._m1_100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_100.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_100, CType(100, Short))
        Me._m1_100.Location = New System.Drawing.Point(7, 16)
        Me._m1_100.MaxLength = 0
        Me._m1_100.Name = "_m1_100"
        Me._m1_100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_100.Size = New System.Drawing.Size(36, 20)
        Me._m1_100.TabIndex = 234
        Me._m1_100.Text = ""
        Me._m1_100.Visible = False
        '
        'm1_101
        '
        Me._m1_101.AcceptsReturn = True
        Me._m1_101.AutoSize = False
        Me._m1_101.BackColor = System.Drawing.SystemColors.Window
        Me._m1_101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_101.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_101.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_101, CType(101, Short))
        Me._m1_101.Location = New System.Drawing.Point(7, 38)
        Me._m1_101.MaxLength = 0
        Me._m1_101.Name = "_m1_101"
        Me._m1_101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_101.Size = New System.Drawing.Size(36, 20)
        Me._m1_101.TabIndex = 233
        Me._m1_101.Text = ""
        Me._m1_101.Visible = False
        '
        'm1_102
        '
        Me._m1_102.AcceptsReturn = True
        Me._m1_102.AutoSize = False
        Me._m1_102.BackColor = System.Drawing.SystemColors.Window
        Me._m1_102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_102.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_102.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_102, CType(102, Short))
        Me._m1_102.Location = New System.Drawing.Point(7, 60)
        Me._m1_102.MaxLength = 0
        Me._m1_102.Name = "_m1_102"
        Me._m1_102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_102.Size = New System.Drawing.Size(36, 20)
        Me._m1_102.TabIndex = 232
        Me._m1_102.Text = ""
        Me._m1_102.Visible = False
        '
        'm1_103
        '
        Me._m1_103.AcceptsReturn = True
        Me._m1_103.AutoSize = False
        Me._m1_103.BackColor = System.Drawing.SystemColors.Window
        Me._m1_103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_103.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_103.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_103, CType(103, Short))
        Me._m1_103.Location = New System.Drawing.Point(7, 83)
        Me._m1_103.MaxLength = 0
        Me._m1_103.Name = "_m1_103"
        Me._m1_103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_103.Size = New System.Drawing.Size(36, 20)
        Me._m1_103.TabIndex = 231
        Me._m1_103.Text = ""
        Me._m1_103.Visible = False
        '
        'm1_104
        '
        Me._m1_104.AcceptsReturn = True
        Me._m1_104.AutoSize = False
        Me._m1_104.BackColor = System.Drawing.SystemColors.Window
        Me._m1_104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_104.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_104.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_104, CType(104, Short))
        Me._m1_104.Location = New System.Drawing.Point(7, 105)
        Me._m1_104.MaxLength = 0
        Me._m1_104.Name = "_m1_104"
        Me._m1_104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_104.Size = New System.Drawing.Size(36, 20)
        Me._m1_104.TabIndex = 230
        Me._m1_104.Text = ""
        Me._m1_104.Visible = False
        '
        'm1_105
        '
        Me._m1_105.AcceptsReturn = True
        Me._m1_105.AutoSize = False
        Me._m1_105.BackColor = System.Drawing.SystemColors.Window
        Me._m1_105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_105.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_105.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_105, CType(105, Short))
        Me._m1_105.Location = New System.Drawing.Point(7, 128)
        Me._m1_105.MaxLength = 0
        Me._m1_105.Name = "_m1_105"
        Me._m1_105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_105.Size = New System.Drawing.Size(36, 20)
        Me._m1_105.TabIndex = 229
        Me._m1_105.Text = ""
        Me._m1_105.Visible = False
        '
        'm1_106
        '
        Me._m1_106.AcceptsReturn = True
        Me._m1_106.AutoSize = False
        Me._m1_106.BackColor = System.Drawing.SystemColors.Window
        Me._m1_106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_106.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_106.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_106, CType(106, Short))
        Me._m1_106.Location = New System.Drawing.Point(7, 150)
        Me._m1_106.MaxLength = 0
        Me._m1_106.Name = "_m1_106"
        Me._m1_106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_106.Size = New System.Drawing.Size(36, 20)
        Me._m1_106.TabIndex = 228
        Me._m1_106.Text = ""
        Me._m1_106.Visible = False
        '
        'm1_107
        '
        Me._m1_107.AcceptsReturn = True
        Me._m1_107.AutoSize = False
        Me._m1_107.BackColor = System.Drawing.SystemColors.Window
        Me._m1_107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_107.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_107.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_107, CType(107, Short))
        Me._m1_107.Location = New System.Drawing.Point(7, 172)
        Me._m1_107.MaxLength = 0
        Me._m1_107.Name = "_m1_107"
        Me._m1_107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_107.Size = New System.Drawing.Size(36, 20)
        Me._m1_107.TabIndex = 227
        Me._m1_107.Text = ""
        Me._m1_107.Visible = False
        '
        'm1_108
        '
        Me._m1_108.AcceptsReturn = True
        Me._m1_108.AutoSize = False
        Me._m1_108.BackColor = System.Drawing.SystemColors.Window
        Me._m1_108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_108.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_108.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_108, CType(108, Short))
        Me._m1_108.Location = New System.Drawing.Point(7, 195)
        Me._m1_108.MaxLength = 0
        Me._m1_108.Name = "_m1_108"
        Me._m1_108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_108.Size = New System.Drawing.Size(36, 20)
        Me._m1_108.TabIndex = 226
        Me._m1_108.Text = ""
        Me._m1_108.Visible = False
        '
        'm1_109
        '
        Me._m1_109.AcceptsReturn = True
        Me._m1_109.AutoSize = False
        Me._m1_109.BackColor = System.Drawing.SystemColors.Window
    End Sub
#End Region
End Class
