Option Strict Off
Option Explicit On
Partial Friend Class matform
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Me._m1_190.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_190, CType(190, Short))
        Me._m1_190.Location = New System.Drawing.Point(356, 16)
        Me._m1_190.MaxLength = 0
        Me._m1_190.Name = "_m1_190"
        Me._m1_190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_190.Size = New System.Drawing.Size(33, 20)
        Me._m1_190.TabIndex = 144
        Me._m1_190.Text = ""
        Me._m1_190.Visible = False
        Me._m1_191.AcceptsReturn = True
        Me._m1_191.AutoSize = False
        Me._m1_191.BackColor = System.Drawing.SystemColors.Window
        Me._m1_191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_191.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_191.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_191.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_191, CType(191, Short))
        Me._m1_191.Location = New System.Drawing.Point(356, 38)
        Me._m1_191.MaxLength = 0
        Me._m1_191.Name = "_m1_191"
        Me._m1_191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_191.Size = New System.Drawing.Size(33, 20)
        Me._m1_191.TabIndex = 143
        Me._m1_191.Text = ""
        Me._m1_191.Visible = False
        Me._m1_192.AcceptsReturn = True
        Me._m1_192.AutoSize = False
        Me._m1_192.BackColor = System.Drawing.SystemColors.Window
        Me._m1_192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_192.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_192.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_192.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_192, CType(192, Short))
        Me._m1_192.Location = New System.Drawing.Point(356, 60)
        Me._m1_192.MaxLength = 0
        Me._m1_192.Name = "_m1_192"
        Me._m1_192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_192.Size = New System.Drawing.Size(33, 20)
        Me._m1_192.TabIndex = 142
        Me._m1_192.Text = ""
        Me._m1_192.Visible = False
        Me._m1_193.AcceptsReturn = True
        Me._m1_193.AutoSize = False
        Me._m1_193.BackColor = System.Drawing.SystemColors.Window
        Me._m1_193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_193.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_193.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_193.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_193, CType(193, Short))
        Me._m1_193.Location = New System.Drawing.Point(356, 83)
        Me._m1_193.MaxLength = 0
        Me._m1_193.Name = "_m1_193"
        Me._m1_193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_193.Size = New System.Drawing.Size(33, 20)
        Me._m1_193.TabIndex = 141
        Me._m1_193.Text = ""
        Me._m1_193.Visible = False
        Me._m1_194.AcceptsReturn = True
        Me._m1_194.AutoSize = False
        Me._m1_194.BackColor = System.Drawing.SystemColors.Window
        Me._m1_194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_194.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_194.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_194.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_194, CType(194, Short))
        Me._m1_194.Location = New System.Drawing.Point(356, 105)
        Me._m1_194.MaxLength = 0
        Me._m1_194.Name = "_m1_194"
        Me._m1_194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_194.Size = New System.Drawing.Size(33, 20)
        Me._m1_194.TabIndex = 140
        Me._m1_194.Text = ""
        Me._m1_194.Visible = False
        Me._m1_195.AcceptsReturn = True
        Me._m1_195.AutoSize = False
        Me._m1_195.BackColor = System.Drawing.SystemColors.Window
        Me._m1_195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_195.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_195.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_195.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_195, CType(195, Short))
        Me._m1_195.Location = New System.Drawing.Point(356, 128)
        Me._m1_195.MaxLength = 0
        Me._m1_195.Name = "_m1_195"
        Me._m1_195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_195.Size = New System.Drawing.Size(33, 20)
        Me._m1_195.TabIndex = 139
        Me._m1_195.Text = ""
        Me._m1_195.Visible = False
        Me._m1_196.AcceptsReturn = True
        Me._m1_196.AutoSize = False
        Me._m1_196.BackColor = System.Drawing.SystemColors.Window
        Me._m1_196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_196.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_196.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_196.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_196, CType(196, Short))
        Me._m1_196.Location = New System.Drawing.Point(356, 150)
        Me._m1_196.MaxLength = 0
        Me._m1_196.Name = "_m1_196"
        Me._m1_196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_196.Size = New System.Drawing.Size(33, 20)
        Me._m1_196.TabIndex = 138
        Me._m1_196.Text = ""
        Me._m1_196.Visible = False
        Me._m1_197.AcceptsReturn = True
        Me._m1_197.AutoSize = False
        Me._m1_197.BackColor = System.Drawing.SystemColors.Window
        Me._m1_197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_197.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_197.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_197.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_197, CType(197, Short))
        Me._m1_197.Location = New System.Drawing.Point(356, 172)
        Me._m1_197.MaxLength = 0
        Me._m1_197.Name = "_m1_197"
        Me._m1_197.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_197.Size = New System.Drawing.Size(33, 20)
        Me._m1_197.TabIndex = 137
        Me._m1_197.Text = ""
        Me._m1_197.Visible = False
        Me._m1_198.AcceptsReturn = True
        Me._m1_198.AutoSize = False
        Me._m1_198.BackColor = System.Drawing.SystemColors.Window
        Me._m1_198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_198.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_198.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_198.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_198, CType(198, Short))
        Me._m1_198.Location = New System.Drawing.Point(356, 195)
        Me._m1_198.MaxLength = 0
        Me._m1_198.Name = "_m1_198"
        Me._m1_198.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_198.Size = New System.Drawing.Size(33, 20)
        Me._m1_198.TabIndex = 136
        Me._m1_198.Text = ""
        Me._m1_198.Visible = False
        Me._m1_199.AcceptsReturn = True
        Me._m1_199.AutoSize = False
        Me._m1_199.BackColor = System.Drawing.SystemColors.Window
        Me._m1_199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._m1_199.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._m1_199.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._m1_199.ForeColor = System.Drawing.SystemColors.WindowText
        Me.m1.SetIndex(_m1_199, CType(199, Short))
        Me._m1_199.Location = New System.Drawing.Point(356, 217)
        Me._m1_199.MaxLength = 0
        Me._m1_199.Name = "_m1_199"
        Me._m1_199.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._m1_199.Size = New System.Drawing.Size(33, 20)
        Me._m1_199.TabIndex = 135
        Me._m1_199.Text = ""
        Me._m1_199.Visible = False
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(imat)
        Me.Frame7.Controls.Add(rmat)
        Me.Frame7.Controls.Add(dmat)
        Me.Frame7.Controls.Add(amat)
        Me.Frame7.Controls.Add(rant)
        Me.Frame7.Controls.Add(rflex)
        Me.Frame7.Controls.Add(Label2)
        Me.Frame7.Controls.Add(Label6)
        Me.Frame7.Controls.Add(Label7)
        Me.Frame7.Controls.Add(Label8)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(7, 240)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(570, 88)
        Me.Frame7.TabIndex = 123
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Pre-defined Matrix"
        imat.BackColor = System.Drawing.SystemColors.Control
        imat.Cursor = System.Windows.Forms.Cursors.Default
        imat.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        imat.ForeColor = System.Drawing.SystemColors.ControlText
        imat.Location = New System.Drawing.Point(120, 23)
        imat.Name = "imat"
        imat.RightToLeft = System.Windows.Forms.RightToLeft.No
        imat.Size = New System.Drawing.Size(67, 28)
        imat.TabIndex = 129
        imat.Text = "D&mat"
        rmat.BackColor = System.Drawing.SystemColors.Control
        rmat.Cursor = System.Windows.Forms.Cursors.Default
        rmat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rmat.ForeColor = System.Drawing.SystemColors.ControlText
        rmat.Location = New System.Drawing.Point(351, 52)
        rmat.Name = "rmat"
        rmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        rmat.Size = New System.Drawing.Size(62, 31)
        rmat.TabIndex = 128
        rmat.Text = "R&clock"
        dmat.AcceptsReturn = True
        dmat.AutoSize = False
        dmat.BackColor = System.Drawing.SystemColors.Window
        dmat.Cursor = System.Windows.Forms.Cursors.IBeam
        dmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dmat.ForeColor = System.Drawing.SystemColors.WindowText
        dmat.Location = New System.Drawing.Point(84, 24)
        dmat.MaxLength = 0
        dmat.Name = "dmat"
        dmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        dmat.Size = New System.Drawing.Size(31, 24)
        dmat.TabIndex = 127
        dmat.Text = "1"
        amat.AcceptsReturn = True
        amat.AutoSize = False
        amat.BackColor = System.Drawing.SystemColors.Window
        amat.Cursor = System.Windows.Forms.Cursors.IBeam
        amat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        amat.ForeColor = System.Drawing.SystemColors.WindowText
        amat.Location = New System.Drawing.Point(82, 63)
        amat.MaxLength = 0
        amat.Name = "amat"
        amat.RightToLeft = System.Windows.Forms.RightToLeft.No
        amat.Size = New System.Drawing.Size(31, 21)
        amat.TabIndex = 126
        amat.Text = ".5"
        rant.BackColor = System.Drawing.SystemColors.Control
        rant.Cursor = System.Windows.Forms.Cursors.Default
        rant.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rant.ForeColor = System.Drawing.SystemColors.ControlText
        rant.Location = New System.Drawing.Point(352, 15)
        rant.Name = "rant"
        rant.RightToLeft = System.Windows.Forms.RightToLeft.No
        rant.Size = New System.Drawing.Size(62, 30)
        rant.TabIndex = 125
        rant.Text = "&Ranti"
        rflex.BackColor = System.Drawing.SystemColors.Control
        rflex.Cursor = System.Windows.Forms.Cursors.Default
        rflex.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        rflex.ForeColor = System.Drawing.SystemColors.ControlText
        rflex.Location = New System.Drawing.Point(468, 54)
        rflex.Name = "rflex"
        rflex.RightToLeft = System.Windows.Forms.RightToLeft.No
        rflex.Size = New System.Drawing.Size(66, 29)
        rflex.TabIndex = 124
        rflex.Text = "R&flex"
        Label2.BackColor = System.Drawing.SystemColors.Control
        Label2.Cursor = System.Windows.Forms.Cursors.Default
        Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Blue
        Label2.Location = New System.Drawing.Point(197, 52)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(121, 32)
        Label2.TabIndex = 134
        Label2.Text = "Rotation about origin clockwise"
        Label6.BackColor = System.Drawing.SystemColors.Control
        Label6.Cursor = System.Windows.Forms.Cursors.Default
        Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Blue
        Label6.Location = New System.Drawing.Point(464, 18)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(97, 39)
        Label6.TabIndex = 132
        Label6.Text = "Reflection in y=mx"
        Label7.BackColor = System.Drawing.SystemColors.Control
        Label7.Cursor = System.Windows.Forms.Cursors.Default
        Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Blue
        Label7.Location = New System.Drawing.Point(7, 20)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(72, 36)
        Label7.TabIndex = 131
        Label7.Text = "Diangnal Matrix"
        Label8.BackColor = System.Drawing.SystemColors.Control
        Label8.Cursor = System.Windows.Forms.Cursors.Default
        Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Blue
        Label8.Location = New System.Drawing.Point(4, 60)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(63, 24)
        Label8.TabIndex = 130
        Label8.Text = "Angle"
        Label5.BackColor = System.Drawing.SystemColors.Control
        Label5.Cursor = System.Windows.Forms.Cursors.Default
        Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Blue
        Label5.Location = New System.Drawing.Point(216, 240)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(141, 36)
        Label5.TabIndex = 133
        Label5.Text = "Rotaion about origin anticlockwise "
        Frame2.BackColor = System.Drawing.SystemColors.Control
        Frame2.Controls.Add(matadd)
        Frame2.Controls.Add(matmult)
        Frame2.Controls.Add(matsub)
        Frame2.Controls.Add(t1)
        Frame2.Controls.Add(t2)
        Frame2.Controls.Add(ncol)
        Frame2.Controls.Add(mapply)
        Frame2.Controls.Add(_smat_0)
        Frame2.Controls.Add(_smat_1)
        Frame2.Controls.Add(_smat_2)
        Frame2.Controls.Add(_smat_3)
        Frame2.Controls.Add(_smat_4)
        Frame2.Controls.Add(_smat_5)
        Frame2.Controls.Add(_smat_6)
        Frame2.Controls.Add(_smat_7)
        Frame2.Controls.Add(_smat_8)
        Frame2.Controls.Add(_smat_9)
        Frame2.Controls.Add(_smat_10)
        Frame2.Controls.Add(_smat_11)
        Frame2.Controls.Add(_smat_12)
        Frame2.Controls.Add(_smat_13)
        Frame2.Controls.Add(_smat_14)
        Frame2.Controls.Add(_smat_15)
        Frame2.Controls.Add(_smat_16)
        Frame2.Controls.Add(_smat_17)
        Frame2.Controls.Add(_smat_18)
        Frame2.Controls.Add(_smat_19)
        Frame2.Controls.Add(_smat_20)
        Frame2.Controls.Add(_smat_21)
        Frame2.Controls.Add(_smat_22)
        Frame2.Controls.Add(_smat_23)
        Frame2.Controls.Add(_smat_24)
        Frame2.Controls.Add(_smat_25)
        Frame2.Controls.Add(_smat_26)
        Frame2.Controls.Add(_smat_27)
        Frame2.Controls.Add(_smat_28)
        Frame2.Controls.Add(_smat_29)
        Frame2.Controls.Add(_smat_30)
        Frame2.Controls.Add(_smat_31)
        Frame2.Controls.Add(_smat_32)
        Frame2.Controls.Add(_smat_33)
        Frame2.Controls.Add(_smat_34)
        Frame2.Controls.Add(_smat_35)
        Frame2.Controls.Add(_smat_36)
        Frame2.Controls.Add(_smat_37)
        Frame2.Controls.Add(_smat_38)
        Frame2.Controls.Add(_smat_39)
        Frame2.Controls.Add(_smat_40)
        Frame2.Controls.Add(_smat_41)
        Frame2.Controls.Add(_smat_42)
        Frame2.Controls.Add(_smat_43)
        Frame2.Controls.Add(_smat_44)
        Frame2.Controls.Add(_smat_45)
        Frame2.Controls.Add(_smat_46)
        Frame2.Controls.Add(_smat_47)
        Frame2.Controls.Add(_smat_48)
        Frame2.Controls.Add(_smat_49)
        Frame2.Controls.Add(_smat_50)
        Frame2.Controls.Add(_smat_51)
        Frame2.Controls.Add(_smat_52)
        Frame2.Controls.Add(_smat_53)
        Frame2.Controls.Add(_smat_54)
        Frame2.Controls.Add(_smat_55)
        Frame2.Controls.Add(_smat_56)
        Frame2.Controls.Add(_smat_57)
        Frame2.Controls.Add(_smat_58)
        Frame2.Controls.Add(_smat_59)
        Frame2.Controls.Add(_smat_60)
        Frame2.Controls.Add(_smat_61)
        Frame2.Controls.Add(_smat_62)
        Frame2.Controls.Add(_smat_63)
        Frame2.Controls.Add(_smat_64)
        Frame2.Controls.Add(_smat_65)
        Frame2.Controls.Add(_smat_66)
        Frame2.Controls.Add(_smat_67)
        Frame2.Controls.Add(_smat_68)
        Frame2.Controls.Add(_smat_69)
        Frame2.Controls.Add(_smat_70)
        Frame2.Controls.Add(_smat_71)
        Frame2.Controls.Add(_smat_72)
        Frame2.Controls.Add(_smat_73)
        Frame2.Controls.Add(_smat_74)
        Frame2.Controls.Add(_smat_75)
        Frame2.Controls.Add(_smat_76)
        Frame2.Controls.Add(_smat_77)
        Frame2.Controls.Add(_smat_78)
        Frame2.Controls.Add(_smat_79)
        Frame2.Controls.Add(_smat_80)
        Frame2.Controls.Add(_smat_81)
        Frame2.Controls.Add(_smat_82)
        Frame2.Controls.Add(_smat_83)
        Frame2.Controls.Add(_smat_84)
        Frame2.Controls.Add(_smat_85)
        Frame2.Controls.Add(_smat_86)
        Frame2.Controls.Add(_smat_87)
        Frame2.Controls.Add(_smat_88)
        Frame2.Controls.Add(_smat_89)
        Frame2.Controls.Add(_smat_90)
        Frame2.Controls.Add(_smat_91)
        Frame2.Controls.Add(_smat_92)
        Frame2.Controls.Add(_smat_93)
        Frame2.Controls.Add(_smat_94)
        Frame2.Controls.Add(_smat_95)
        Frame2.Controls.Add(_smat_96)
        Frame2.Controls.Add(_smat_97)
        Frame2.Controls.Add(_smat_98)
        Frame2.Controls.Add(_smat_99)
        Frame2.Controls.Add(_mans_0)
        Frame2.Controls.Add(_mans_1)
        Frame2.Controls.Add(_mans_2)
        Frame2.Controls.Add(_mans_3)
        Frame2.Controls.Add(_mans_4)
        Frame2.Controls.Add(_mans_5)
        Frame2.Controls.Add(_mans_6)
        Frame2.Controls.Add(_mans_7)
        Frame2.Controls.Add(_mans_8)
        Frame2.Controls.Add(_mans_9)
        Frame2.Controls.Add(Label9)
        Frame2.Controls.Add(Label10)
        Frame2.Controls.Add(Label11)
        Frame2.Controls.Add(Label12)
        Frame2.Controls.Add(Frame8)
        Frame2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Frame2.ForeColor = System.Drawing.Color.Red
        Frame2.Location = New System.Drawing.Point(8, 200)
        Frame2.Name = "Frame2"
        Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Frame2.Size = New System.Drawing.Size(808, 384)
        Frame2.TabIndex = 235
        Frame2.TabStop = False
        Frame2.Text = "Solution Matrix"
        matadd.BackColor = System.Drawing.SystemColors.Control
        matadd.Cursor = System.Windows.Forms.Cursors.Default
        matadd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        matadd.ForeColor = System.Drawing.SystemColors.ControlText
        matadd.Location = New System.Drawing.Point(181, 79)
        matadd.Name = "matadd"
        matadd.RightToLeft = System.Windows.Forms.RightToLeft.No
        matadd.Size = New System.Drawing.Size(90, 32)
        matadd.TabIndex = 244
        matadd.Text = "&Addition"
        matmult.BackColor = System.Drawing.SystemColors.Control
        matmult.Cursor = System.Windows.Forms.Cursors.Default
        matmult.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        matmult.ForeColor = System.Drawing.SystemColors.ControlText
        matmult.Location = New System.Drawing.Point(181, 114)
        matmult.Name = "matmult"
        matmult.RightToLeft = System.Windows.Forms.RightToLeft.No
        matmult.Size = New System.Drawing.Size(90, 31)
        matmult.TabIndex = 243
        matmult.Text = "&Multiply"
        matsub.BackColor = System.Drawing.SystemColors.Control
        matsub.Cursor = System.Windows.Forms.Cursors.Default
        matsub.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        matsub.ForeColor = System.Drawing.SystemColors.ControlText
        matsub.Location = New System.Drawing.Point(181, 149)
        matsub.Name = "matsub"
        matsub.RightToLeft = System.Windows.Forms.RightToLeft.No
        matsub.Size = New System.Drawing.Size(90, 31)
        matsub.TabIndex = 242
        matsub.Text = "&Subtract"
        t1.BackColor = System.Drawing.SystemColors.Control
        t1.Cursor = System.Windows.Forms.Cursors.Default
        t1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        t1.ForeColor = System.Drawing.SystemColors.ControlText
        t1.Location = New System.Drawing.Point(181, 184)
        t1.Name = "t1"
        t1.RightToLeft = System.Windows.Forms.RightToLeft.No
        t1.Size = New System.Drawing.Size(90, 31)
        t1.TabIndex = 241
        t1.Text = "&Transpose 1"
        t2.BackColor = System.Drawing.SystemColors.Control
        t2.Cursor = System.Windows.Forms.Cursors.Default
        t2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        t2.ForeColor = System.Drawing.SystemColors.ControlText
        t2.Location = New System.Drawing.Point(182, 218)
        t2.Name = "t2"
        t2.RightToLeft = System.Windows.Forms.RightToLeft.No
        t2.Size = New System.Drawing.Size(90, 31)
        t2.TabIndex = 240
        t2.Text = "T&ranspose 2"
        ncol.AcceptsReturn = True
        ncol.AutoSize = False
        ncol.BackColor = System.Drawing.SystemColors.Window
        ncol.Cursor = System.Windows.Forms.Cursors.IBeam
        ncol.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ncol.ForeColor = System.Drawing.SystemColors.WindowText
        ncol.Location = New System.Drawing.Point(180, 39)
        ncol.MaxLength = 0
        ncol.Name = "ncol"
        ncol.RightToLeft = System.Windows.Forms.RightToLeft.No
        ncol.Size = New System.Drawing.Size(28, 24)
        ncol.TabIndex = 238
        ncol.Text = "1"
        mapply.BackColor = System.Drawing.SystemColors.Control
        mapply.Cursor = System.Windows.Forms.Cursors.Default
        mapply.Enabled = False
        mapply.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        mapply.ForeColor = System.Drawing.SystemColors.ControlText
        mapply.Location = New System.Drawing.Point(180, 200)
        mapply.Name = "mapply"
        mapply.RightToLeft = System.Windows.Forms.RightToLeft.No
        mapply.Size = New System.Drawing.Size(90, 34)
        mapply.TabIndex = 236
        mapply.Text = "A&pply"
        mapply.Visible = False
        Me._smat_0.AutoSize = True
        Me._smat_0.BackColor = System.Drawing.SystemColors.Window
        Me._smat_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_0, CType(0, Short))
        Me._smat_0.Location = New System.Drawing.Point(332, 25)
        Me._smat_0.Name = "_smat_0"
        Me._smat_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_0.Size = New System.Drawing.Size(0, 16)
        Me._smat_0.TabIndex = 358
        Me._smat_0.Visible = False
        Me._smat_1.AutoSize = True
        Me._smat_1.BackColor = System.Drawing.SystemColors.Window
        Me._smat_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_1, CType(1, Short))
        Me._smat_1.Location = New System.Drawing.Point(325, 48)
        Me._smat_1.Name = "_smat_1"
        Me._smat_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_1.Size = New System.Drawing.Size(0, 16)
        Me._smat_1.TabIndex = 357
        Me._smat_1.Visible = False
        Me._smat_2.AutoSize = True
        Me._smat_2.BackColor = System.Drawing.SystemColors.Window
        Me._smat_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_2, CType(2, Short))
        Me._smat_2.Location = New System.Drawing.Point(300, 71)
        Me._smat_2.Name = "_smat_2"
        Me._smat_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_2.Size = New System.Drawing.Size(0, 16)
        Me._smat_2.TabIndex = 356
        Me._smat_2.Visible = False
        Me._smat_3.AutoSize = True
        Me._smat_3.BackColor = System.Drawing.SystemColors.Window
        Me._smat_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_3, CType(3, Short))
        Me._smat_3.Location = New System.Drawing.Point(300, 92)
        Me._smat_3.Name = "_smat_3"
        Me._smat_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_3.Size = New System.Drawing.Size(0, 16)
        Me._smat_3.TabIndex = 355
        Me._smat_3.Visible = False
        Me._smat_4.AutoSize = True
        Me._smat_4.BackColor = System.Drawing.SystemColors.Window
        Me._smat_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_4, CType(4, Short))
        Me._smat_4.Location = New System.Drawing.Point(296, 112)
        Me._smat_4.Name = "_smat_4"
        Me._smat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_4.Size = New System.Drawing.Size(0, 16)
        Me._smat_4.TabIndex = 354
        Me._smat_4.Visible = False
        Me._smat_5.AutoSize = True
        Me._smat_5.BackColor = System.Drawing.SystemColors.Window
        Me._smat_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_5, CType(5, Short))
        Me._smat_5.Location = New System.Drawing.Point(303, 134)
        Me._smat_5.Name = "_smat_5"
        Me._smat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_5.Size = New System.Drawing.Size(0, 16)
        Me._smat_5.TabIndex = 353
        Me._smat_5.Visible = False
        Me._smat_6.AutoSize = True
        Me._smat_6.BackColor = System.Drawing.SystemColors.Window
        Me._smat_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_6, CType(6, Short))
        Me._smat_6.Location = New System.Drawing.Point(325, 137)
        Me._smat_6.Name = "_smat_6"
        Me._smat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_6.Size = New System.Drawing.Size(0, 16)
        Me._smat_6.TabIndex = 352
        Me._smat_6.Visible = False
        Me._smat_7.AutoSize = True
        Me._smat_7.BackColor = System.Drawing.SystemColors.Window
        Me._smat_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_7, CType(7, Short))
        Me._smat_7.Location = New System.Drawing.Point(367, 147)
        Me._smat_7.Name = "_smat_7"
        Me._smat_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._smat_7.Size = New System.Drawing.Size(0, 16)
        Me._smat_7.TabIndex = 351
        Me._smat_7.Visible = False
        Me._smat_8.AutoSize = True
        Me._smat_8.BackColor = System.Drawing.SystemColors.Window
        Me._smat_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._smat_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._smat_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.smat.SetIndex(_smat_8, CType(8, Short))
    End Sub
End Class
