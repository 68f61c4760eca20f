Partial Class matform
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        _m1_45.TabIndex = 76
        _m1_45.Text = ""
        _m1_45.Visible = False
        '
        '_m1_46
        '
        Me._m1_46.AcceptsReturn = True
        Me._m1_46.AutoSize = False
        Me._m1_46.BackColor = System.Drawing.SystemColors.Window
        Me._m1_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_46.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_46, CType(46, Short))
        Me._m1_46.Location = New System.Drawing.Point(145, 157)
        Me._m1_46.MaxLength = 0
        Me._m1_46.Name = "_m1_46"
        Me._m1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_46.Size = New System.Drawing.Size(30, 20)
        Me._m1_46.TabIndex = 75
        Me._m1_46.Text = ""
        Me._m1_46.Visible = False
        '
        '_m1_47
        '
        Me._m1_47.AcceptsReturn = True
        Me._m1_47.AutoSize = False
        Me._m1_47.BackColor = System.Drawing.SystemColors.Window
        Me._m1_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_47.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_47, CType(47, Short))
        Me._m1_47.Location = New System.Drawing.Point(145, 180)
        Me._m1_47.MaxLength = 0
        Me._m1_47.Name = "_m1_47"
        Me._m1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_47.Size = New System.Drawing.Size(30, 20)
        Me._m1_47.TabIndex = 74
        Me._m1_47.Text = ""
        Me._m1_47.Visible = False
        '
        '_m1_48
        '
        Me._m1_48.AcceptsReturn = True
        Me._m1_48.AutoSize = False
        Me._m1_48.BackColor = System.Drawing.SystemColors.Window
        Me._m1_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_48.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_48, CType(48, Short))
        Me._m1_48.Location = New System.Drawing.Point(145, 202)
        Me._m1_48.MaxLength = 0
        Me._m1_48.Name = "_m1_48"
        Me._m1_48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_48.Size = New System.Drawing.Size(30, 20)
        Me._m1_48.TabIndex = 73
        Me._m1_48.Text = ""
        Me._m1_48.Visible = False
        '
        '_m1_49
        '
        Me._m1_49.AcceptsReturn = True
        Me._m1_49.AutoSize = False
        Me._m1_49.BackColor = System.Drawing.SystemColors.Window
        Me._m1_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_49, CType(49, Short))
        Me._m1_49.Location = New System.Drawing.Point(145, 224)
        Me._m1_49.MaxLength = 0
        Me._m1_49.Name = "_m1_49"
        Me._m1_49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_49.Size = New System.Drawing.Size(30, 20)
        Me._m1_49.TabIndex = 72
        Me._m1_49.Text = ""
        Me._m1_49.Visible = False
        '
        '_m1_50
        '
        Me._m1_50.AcceptsReturn = True
        Me._m1_50.AutoSize = False
        Me._m1_50.BackColor = System.Drawing.SystemColors.Window
        Me._m1_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_50.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_50, CType(50, Short))
        Me._m1_50.Location = New System.Drawing.Point(177, 23)
        Me._m1_50.MaxLength = 0
        Me._m1_50.Name = "_m1_50"
        Me._m1_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_50.Size = New System.Drawing.Size(33, 20)
        Me._m1_50.TabIndex = 71
        Me._m1_50.Text = ""
        Me._m1_50.Visible = False
        '
        '_m1_51
        '
        Me._m1_51.AcceptsReturn = True
        Me._m1_51.AutoSize = False
        Me._m1_51.BackColor = System.Drawing.SystemColors.Window
        Me._m1_51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_51, CType(51, Short))
        Me._m1_51.Location = New System.Drawing.Point(177, 45)
        Me._m1_51.MaxLength = 0
        Me._m1_51.Name = "_m1_51"
        Me._m1_51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_51.Size = New System.Drawing.Size(33, 20)
        Me._m1_51.TabIndex = 70
        Me._m1_51.Text = ""
        Me._m1_51.Visible = False
        '
        '_m1_52
        '
        Me._m1_52.AcceptsReturn = True
        Me._m1_52.AutoSize = False
        Me._m1_52.BackColor = System.Drawing.SystemColors.Window
        Me._m1_52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_52, CType(52, Short))
        Me._m1_52.Location = New System.Drawing.Point(177, 68)
        Me._m1_52.MaxLength = 0
        Me._m1_52.Name = "_m1_52"
        Me._m1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_52.Size = New System.Drawing.Size(33, 20)
        Me._m1_52.TabIndex = 69
        Me._m1_52.Text = ""
        Me._m1_52.Visible = False
        '
        '_m1_53
        '
        Me._m1_53.AcceptsReturn = True
        Me._m1_53.AutoSize = False
        Me._m1_53.BackColor = System.Drawing.SystemColors.Window
        Me._m1_53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_53, CType(53, Short))
        Me._m1_53.Location = New System.Drawing.Point(177, 90)
        Me._m1_53.MaxLength = 0
        Me._m1_53.Name = "_m1_53"
        Me._m1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_53.Size = New System.Drawing.Size(33, 20)
        Me._m1_53.TabIndex = 68
        Me._m1_53.Text = ""
        Me._m1_53.Visible = False
        '
        '_m1_54
        '
        Me._m1_54.AcceptsReturn = True
        Me._m1_54.AutoSize = False
        Me._m1_54.BackColor = System.Drawing.SystemColors.Window
        Me._m1_54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_54, CType(54, Short))
        Me._m1_54.Location = New System.Drawing.Point(177, 112)
        Me._m1_54.MaxLength = 0
        Me._m1_54.Name = "_m1_54"
        Me._m1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_54.Size = New System.Drawing.Size(33, 20)
        Me._m1_54.TabIndex = 67
        Me._m1_54.Text = ""
        Me._m1_54.Visible = False
        '
        '_m1_55
        '
        Me._m1_55.AcceptsReturn = True
        Me._m1_55.AutoSize = False
        Me._m1_55.BackColor = System.Drawing.SystemColors.Window
        Me._m1_55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_55, CType(55, Short))
        Me._m1_55.Location = New System.Drawing.Point(177, 135)
        Me._m1_55.MaxLength = 0
        Me._m1_55.Name = "_m1_55"
        Me._m1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_55.Size = New System.Drawing.Size(33, 20)
        Me._m1_55.TabIndex = 66
        Me._m1_55.Text = ""
        Me._m1_55.Visible = False
        '
        '_m1_56
        '
        Me._m1_56.AcceptsReturn = True
        Me._m1_56.AutoSize = False
        Me._m1_56.BackColor = System.Drawing.SystemColors.Window
        Me._m1_56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_56, CType(56, Short))
        Me._m1_56.Location = New System.Drawing.Point(177, 157)
        Me._m1_56.MaxLength = 0
        Me._m1_56.Name = "_m1_56"
        Me._m1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_56.Size = New System.Drawing.Size(33, 20)
        Me._m1_56.TabIndex = 65
        Me._m1_56.Text = ""
        Me._m1_56.Visible = False
        '
        '_m1_57
        '
        Me._m1_57.AcceptsReturn = True
        Me._m1_57.AutoSize = False
        Me._m1_57.BackColor = System.Drawing.SystemColors.Window
        Me._m1_57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_57, CType(57, Short))
        Me._m1_57.Location = New System.Drawing.Point(177, 180)
        Me._m1_57.MaxLength = 0
        Me._m1_57.Name = "_m1_57"
        Me._m1_57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_57.Size = New System.Drawing.Size(33, 20)
        Me._m1_57.TabIndex = 64
        Me._m1_57.Text = ""
        Me._m1_57.Visible = False
        '
        '_m1_58
        '
        Me._m1_58.AcceptsReturn = True
        Me._m1_58.AutoSize = False
        Me._m1_58.BackColor = System.Drawing.SystemColors.Window
        Me._m1_58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_58, CType(58, Short))
        Me._m1_58.Location = New System.Drawing.Point(177, 202)
        Me._m1_58.MaxLength = 0
        Me._m1_58.Name = "_m1_58"
        Me._m1_58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_58.Size = New System.Drawing.Size(33, 20)
        Me._m1_58.TabIndex = 63
        Me._m1_58.Text = ""
        Me._m1_58.Visible = False
        '
        '_m1_59
        '
        Me._m1_59.AcceptsReturn = True
        Me._m1_59.AutoSize = False
        Me._m1_59.BackColor = System.Drawing.SystemColors.Window
        Me._m1_59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_59, CType(59, Short))
        Me._m1_59.Location = New System.Drawing.Point(177, 224)
        Me._m1_59.MaxLength = 0
        Me._m1_59.Name = "_m1_59"
        Me._m1_59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_59.Size = New System.Drawing.Size(33, 20)
        Me._m1_59.TabIndex = 62
        Me._m1_59.Text = ""
        Me._m1_59.Visible = False
        '
        '_m1_60
        '
        Me._m1_60.AcceptsReturn = True
        Me._m1_60.AutoSize = False
        Me._m1_60.BackColor = System.Drawing.SystemColors.Window
        Me._m1_60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_60, CType(60, Short))
        Me._m1_60.Location = New System.Drawing.Point(212, 23)
        Me._m1_60.MaxLength = 0
        Me._m1_60.Name = "_m1_60"
        Me._m1_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_60.Size = New System.Drawing.Size(33, 20)
        Me._m1_60.TabIndex = 61
        Me._m1_60.Text = ""
        Me._m1_60.Visible = False
        '
        '_m1_61
        '
        Me._m1_61.AcceptsReturn = True
        Me._m1_61.AutoSize = False
        Me._m1_61.BackColor = System.Drawing.SystemColors.Window
        Me._m1_61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_61, CType(61, Short))
        Me._m1_61.Location = New System.Drawing.Point(212, 45)
        Me._m1_61.MaxLength = 0
        Me._m1_61.Name = "_m1_61"
        Me._m1_61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_61.Size = New System.Drawing.Size(33, 20)
        Me._m1_61.TabIndex = 60
        Me._m1_61.Text = ""
        Me._m1_61.Visible = False
        '
        '_m1_62
        '
        Me._m1_62.AcceptsReturn = True
        Me._m1_62.AutoSize = False
        Me._m1_62.BackColor = System.Drawing.SystemColors.Window
        Me._m1_62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_62.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_62, CType(62, Short))
        Me._m1_62.Location = New System.Drawing.Point(212, 68)
        Me._m1_62.MaxLength = 0
        Me._m1_62.Name = "_m1_62"
        Me._m1_62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_62.Size = New System.Drawing.Size(33, 20)
        Me._m1_62.TabIndex = 59
        Me._m1_62.Text = ""
        Me._m1_62.Visible = False
        '
        '_m1_63
        '
        Me._m1_63.AcceptsReturn = True
        Me._m1_63.AutoSize = False
        Me._m1_63.BackColor = System.Drawing.SystemColors.Window
        Me._m1_63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_63, CType(63, Short))
        Me._m1_63.Location = New System.Drawing.Point(212, 90)
        Me._m1_63.MaxLength = 0
        Me._m1_63.Name = "_m1_63"
        Me._m1_63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_63.Size = New System.Drawing.Size(33, 20)
        Me._m1_63.TabIndex = 58
        Me._m1_63.Text = ""
        Me._m1_63.Visible = False
        '
        '_m1_64
        '
        Me._m1_64.AcceptsReturn = True
        Me._m1_64.AutoSize = False
        Me._m1_64.BackColor = System.Drawing.SystemColors.Window
        Me._m1_64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_64, CType(64, Short))
        Me._m1_64.Location = New System.Drawing.Point(212, 112)
        Me._m1_64.MaxLength = 0
        Me._m1_64.Name = "_m1_64"
        Me._m1_64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_64.Size = New System.Drawing.Size(33, 20)
        Me._m1_64.TabIndex = 57
        Me._m1_64.Text = ""
        Me._m1_64.Visible = False
        '
        '_m1_65
        '
        Me._m1_65.AcceptsReturn = True
        Me._m1_65.AutoSize = False
        Me._m1_65.BackColor = System.Drawing.SystemColors.Window
        Me._m1_65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_65, CType(65, Short))
        Me._m1_65.Location = New System.Drawing.Point(212, 135)
        Me._m1_65.MaxLength = 0
        Me._m1_65.Name = "_m1_65"
        Me._m1_65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_65.Size = New System.Drawing.Size(33, 20)
        Me._m1_65.TabIndex = 56
        Me._m1_65.Text = ""
        Me._m1_65.Visible = False
        '
        '_m1_66
        '
        Me._m1_66.AcceptsReturn = True
        Me._m1_66.AutoSize = False
        Me._m1_66.BackColor = System.Drawing.SystemColors.Window
        Me._m1_66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_66, CType(66, Short))
        Me._m1_66.Location = New System.Drawing.Point(212, 157)
        Me._m1_66.MaxLength = 0
        Me._m1_66.Name = "_m1_66"
        Me._m1_66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_66.Size = New System.Drawing.Size(33, 20)
        Me._m1_66.TabIndex = 55
        Me._m1_66.Text = ""
        Me._m1_66.Visible = False
        '
        '_m1_67
        '
        Me._m1_67.AcceptsReturn = True
        Me._m1_67.AutoSize = False
        Me._m1_67.BackColor = System.Drawing.SystemColors.Window
        Me._m1_67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_67, CType(67, Short))
        Me._m1_67.Location = New System.Drawing.Point(212, 180)
        Me._m1_67.MaxLength = 0
        Me._m1_67.Name = "_m1_67"
        Me._m1_67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_67.Size = New System.Drawing.Size(33, 20)
        Me._m1_67.TabIndex = 54
        Me._m1_67.Text = ""
        Me._m1_67.Visible = False
        '
        '_m1_68
        '
        Me._m1_68.AcceptsReturn = True
        Me._m1_68.AutoSize = False
        Me._m1_68.BackColor = System.Drawing.SystemColors.Window
        Me._m1_68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_68.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_68, CType(68, Short))
        Me._m1_68.Location = New System.Drawing.Point(212, 202)
        Me._m1_68.MaxLength = 0
        Me._m1_68.Name = "_m1_68"
        Me._m1_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_68.Size = New System.Drawing.Size(33, 20)
        Me._m1_68.TabIndex = 53
        Me._m1_68.Text = ""
        Me._m1_68.Visible = False
        '
        '_m1_69
        '
        Me._m1_69.AcceptsReturn = True
        Me._m1_69.AutoSize = False
        Me._m1_69.BackColor = System.Drawing.SystemColors.Window
        Me._m1_69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_69.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_69, CType(69, Short))
        Me._m1_69.Location = New System.Drawing.Point(212, 224)
        Me._m1_69.MaxLength = 0
        Me._m1_69.Name = "_m1_69"
        Me._m1_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_69.Size = New System.Drawing.Size(33, 20)
        Me._m1_69.TabIndex = 52
        Me._m1_69.Text = ""
        Me._m1_69.Visible = False
        '
        '_m1_70
        '
        Me._m1_70.AcceptsReturn = True
        Me._m1_70.AutoSize = False
        Me._m1_70.BackColor = System.Drawing.SystemColors.Window
        Me._m1_70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_70, CType(70, Short))
        Me._m1_70.Location = New System.Drawing.Point(248, 23)
        Me._m1_70.MaxLength = 0
        Me._m1_70.Name = "_m1_70"
        Me._m1_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_70.Size = New System.Drawing.Size(33, 20)
        Me._m1_70.TabIndex = 51
        Me._m1_70.Text = ""
        Me._m1_70.Visible = False
        '
        '_m1_71
        '
        Me._m1_71.AcceptsReturn = True
        Me._m1_71.AutoSize = False
        Me._m1_71.BackColor = System.Drawing.SystemColors.Window
        Me._m1_71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_71.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_71.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_71, CType(71, Short))
        Me._m1_71.Location = New System.Drawing.Point(248, 45)
        Me._m1_71.MaxLength = 0
        Me._m1_71.Name = "_m1_71"
        Me._m1_71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_71.Size = New System.Drawing.Size(33, 20)
        Me._m1_71.TabIndex = 50
        Me._m1_71.Text = ""
        Me._m1_71.Visible = False
        '
        '_m1_72
        '
        Me._m1_72.AcceptsReturn = True
        Me._m1_72.AutoSize = False
        Me._m1_72.BackColor = System.Drawing.SystemColors.Window
        Me._m1_72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_72.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_72, CType(72, Short))
        Me._m1_72.Location = New System.Drawing.Point(248, 68)
        Me._m1_72.MaxLength = 0
        Me._m1_72.Name = "_m1_72"
        Me._m1_72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_72.Size = New System.Drawing.Size(33, 20)
        Me._m1_72.TabIndex = 49
        Me._m1_72.Text = ""
        Me._m1_72.Visible = False
        '
        '_m1_73
        '
        Me._m1_73.AcceptsReturn = True
        Me._m1_73.AutoSize = False
        Me._m1_73.BackColor = System.Drawing.SystemColors.Window
        Me._m1_73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_73.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_73.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_73, CType(73, Short))
        Me._m1_73.Location = New System.Drawing.Point(248, 90)
        Me._m1_73.MaxLength = 0
        Me._m1_73.Name = "_m1_73"
        Me._m1_73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_73.Size = New System.Drawing.Size(33, 20)
        Me._m1_73.TabIndex = 48
        Me._m1_73.Text = ""
        Me._m1_73.Visible = False
        '
        '_m1_74
        '
        Me._m1_74.AcceptsReturn = True
        Me._m1_74.AutoSize = False
        Me._m1_74.BackColor = System.Drawing.SystemColors.Window
        Me._m1_74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_74.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_74, CType(74, Short))
        Me._m1_74.Location = New System.Drawing.Point(248, 112)
        Me._m1_74.MaxLength = 0
        Me._m1_74.Name = "_m1_74"
        Me._m1_74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_74.Size = New System.Drawing.Size(33, 20)
        Me._m1_74.TabIndex = 47
        Me._m1_74.Text = ""
        Me._m1_74.Visible = False
        '
        '_m1_75
        '
        Me._m1_75.AcceptsReturn = True
        Me._m1_75.AutoSize = False
        Me._m1_75.BackColor = System.Drawing.SystemColors.Window
        Me._m1_75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_75.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_75, CType(75, Short))
        Me._m1_75.Location = New System.Drawing.Point(248, 135)
        Me._m1_75.MaxLength = 0
        Me._m1_75.Name = "_m1_75"
        Me._m1_75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_75.Size = New System.Drawing.Size(33, 20)
        Me._m1_75.TabIndex = 46
        Me._m1_75.Text = ""
        Me._m1_75.Visible = False
        '
        '_m1_76
        '
        Me._m1_76.AcceptsReturn = True
        Me._m1_76.AutoSize = False
        Me._m1_76.BackColor = System.Drawing.SystemColors.Window
        Me._m1_76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_76.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_76, CType(76, Short))
        Me._m1_76.Location = New System.Drawing.Point(248, 157)
        Me._m1_76.MaxLength = 0
        Me._m1_76.Name = "_m1_76"
        Me._m1_76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_76.Size = New System.Drawing.Size(33, 20)
        Me._m1_76.TabIndex = 45
        Me._m1_76.Text = ""
        Me._m1_76.Visible = False
        '
        '_m1_77
        '
        Me._m1_77.AcceptsReturn = True
        Me._m1_77.AutoSize = False
        Me._m1_77.BackColor = System.Drawing.SystemColors.Window
        Me._m1_77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_77.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_77, CType(77, Short))
        Me._m1_77.Location = New System.Drawing.Point(248, 180)
        Me._m1_77.MaxLength = 0
        Me._m1_77.Name = "_m1_77"
        Me._m1_77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_77.Size = New System.Drawing.Size(33, 20)
        Me._m1_77.TabIndex = 44
        Me._m1_77.Text = ""
        Me._m1_77.Visible = False
        '
        '_m1_78
        '
        Me._m1_78.AcceptsReturn = True
        Me._m1_78.AutoSize = False
        Me._m1_78.BackColor = System.Drawing.SystemColors.Window
        Me._m1_78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_78.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_78, CType(78, Short))
        Me._m1_78.Location = New System.Drawing.Point(248, 202)
        Me._m1_78.MaxLength = 0
        Me._m1_78.Name = "_m1_78"
        Me._m1_78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_78.Size = New System.Drawing.Size(33, 20)
        Me._m1_78.TabIndex = 43
        Me._m1_78.Text = ""
        Me._m1_78.Visible = False
        '
        '_m1_79
        '
        Me._m1_79.AcceptsReturn = True
        Me._m1_79.AutoSize = False
        Me._m1_79.BackColor = System.Drawing.SystemColors.Window
        Me._m1_79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_79.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_79, CType(79, Short))
        Me._m1_79.Location = New System.Drawing.Point(248, 224)
        Me._m1_79.MaxLength = 0
        Me._m1_79.Name = "_m1_79"
        Me._m1_79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_79.Size = New System.Drawing.Size(33, 20)
        Me._m1_79.TabIndex = 42
        Me._m1_79.Text = ""
        Me._m1_79.Visible = False
        '
        '_m1_80
        '
        Me._m1_80.AcceptsReturn = True
        Me._m1_80.AutoSize = False
        Me._m1_80.BackColor = System.Drawing.SystemColors.Window
        Me._m1_80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_80, CType(80, Short))
        Me._m1_80.Location = New System.Drawing.Point(283, 23)
        Me._m1_80.MaxLength = 0
        Me._m1_80.Name = "_m1_80"
        Me._m1_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_80.Size = New System.Drawing.Size(33, 20)
        Me._m1_80.TabIndex = 41
        Me._m1_80.Text = ""
        Me._m1_80.Visible = False
        '
        '_m1_81
        '
        Me._m1_81.AcceptsReturn = True
        Me._m1_81.AutoSize = False
        Me._m1_81.BackColor = System.Drawing.SystemColors.Window
        Me._m1_81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_81.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_81.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_81, CType(81, Short))
        Me._m1_81.Location = New System.Drawing.Point(283, 45)
        Me._m1_81.MaxLength = 0
        Me._m1_81.Name = "_m1_81"
        Me._m1_81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_81.Size = New System.Drawing.Size(33, 20)
        Me._m1_81.TabIndex = 40
        Me._m1_81.Text = ""
        Me._m1_81.Visible = False
        '
        '_m1_82
        '
        Me._m1_82.AcceptsReturn = True
        Me._m1_82.AutoSize = False
        Me._m1_82.BackColor = System.Drawing.SystemColors.Window
        Me._m1_82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_82.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_82, CType(82, Short))
        Me._m1_82.Location = New System.Drawing.Point(283, 68)
        Me._m1_82.MaxLength = 0
        Me._m1_82.Name = "_m1_82"
        Me._m1_82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_82.Size = New System.Drawing.Size(33, 20)
        Me._m1_82.TabIndex = 39
        Me._m1_82.Text = ""
        Me._m1_82.Visible = False
        '
        '_m1_83
        '
        Me._m1_83.AcceptsReturn = True
        Me._m1_83.AutoSize = False
        Me._m1_83.BackColor = System.Drawing.SystemColors.Window
        Me._m1_83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_83.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_83, CType(83, Short))
        Me._m1_83.Location = New System.Drawing.Point(283, 90)
        Me._m1_83.MaxLength = 0
        Me._m1_83.Name = "_m1_83"
        Me._m1_83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_83.Size = New System.Drawing.Size(33, 20)
        Me._m1_83.TabIndex = 38
        Me._m1_83.Text = ""
        Me._m1_83.Visible = False
        '
        '_m1_84
        '
        Me._m1_84.AcceptsReturn = True
        Me._m1_84.AutoSize = False
        Me._m1_84.BackColor = System.Drawing.SystemColors.Window
        Me._m1_84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_84.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_84, CType(84, Short))
        Me._m1_84.Location = New System.Drawing.Point(283, 112)
        Me._m1_84.MaxLength = 0
        Me._m1_84.Name = "_m1_84"
        Me._m1_84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_84.Size = New System.Drawing.Size(33, 20)
        Me._m1_84.TabIndex = 37
        Me._m1_84.Text = ""
        Me._m1_84.Visible = False
        '
        '_m1_85
        '
        Me._m1_85.AcceptsReturn = True
        Me._m1_85.AutoSize = False
        Me._m1_85.BackColor = System.Drawing.SystemColors.Window
        Me._m1_85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_85.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_85, CType(85, Short))
        Me._m1_85.Location = New System.Drawing.Point(283, 135)
        Me._m1_85.MaxLength = 0
        Me._m1_85.Name = "_m1_85"
        Me._m1_85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_85.Size = New System.Drawing.Size(33, 20)
        Me._m1_85.TabIndex = 36
        Me._m1_85.Text = ""
        Me._m1_85.Visible = False
        '
        '_m1_86
        '
        Me._m1_86.AcceptsReturn = True
        Me._m1_86.AutoSize = False
        Me._m1_86.BackColor = System.Drawing.SystemColors.Window
        Me._m1_86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_86.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(Me._m1_86, CType(86, Short))
        Me._m1_86.Location = New System.Drawing.Point(283, 157)
        Me._m1_86.MaxLength = 0
        Me._m1_86.Name = "_m1_86"
        Me._m1_86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_86.Size = New System.Drawing.Size(33, 20)
        Me._m1_86.TabIndex = 35
        Me._m1_86.Text = ""
        Me._m1_86.Visible = False
        '
        '_m1_87
        '
        Me._m1_87.AcceptsReturn = True
    End Sub
End Class
