Imports System.Math
Imports VB = Microsoft.VisualBasic


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    Private Sub InitializeComponentPart4()
        Me.truss_pa1.BackColor = System.Drawing.SystemColors.Control
        Me.truss_pa1.Controls.Add(Me.pic_truss)
        Me.truss_pa1.Controls.Add(Me.Frame2_truss)
        Me.truss_pa1.Location = New System.Drawing.Point(192, 0)
        Me.truss_pa1.Name = "truss_pa1"
        Me.truss_pa1.Size = New System.Drawing.Size(770, 643)
        Me.truss_pa1.TabIndex = 46
        Me.truss_pa1.Visible = False
        '
        'pic_truss
        '
        Me.pic_truss.Location = New System.Drawing.Point(19, 271)
        Me.pic_truss.Name = "pic_truss"
        Me.pic_truss.Size = New System.Drawing.Size(716, 251)
        Me.pic_truss.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_truss.TabIndex = 63
        Me.pic_truss.TabStop = False
        '
        'Frame2_truss
        '
        Me.Frame2_truss.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2_truss.Controls.Add(Me._distr_5)
        Me.Frame2_truss.Controls.Add(Me.txt_x6)
        Me.Frame2_truss.Controls.Add(Me.txt_a6)
        Me.Frame2_truss.Controls.Add(Me.txt_f6)
        Me.Frame2_truss.Controls.Add(Me.y1d)
        Me.Frame2_truss.Controls.Add(Me.yd)
        Me.Frame2_truss.Controls.Add(Me.tcal)
        Me.Frame2_truss.Controls.Add(Me._distr_4)
        Me.Frame2_truss.Controls.Add(Me._distr_3)
        Me.Frame2_truss.Controls.Add(Me._distr_2)
        Me.Frame2_truss.Controls.Add(Me._distr_1)
        Me.Frame2_truss.Controls.Add(Me._distr_0)
        Me.Frame2_truss.Controls.Add(Me.txt_x5)
        Me.Frame2_truss.Controls.Add(Me.txt_a5)
        Me.Frame2_truss.Controls.Add(Me.txt_f5)
        Me.Frame2_truss.Controls.Add(Me.txt_x4)
        Me.Frame2_truss.Controls.Add(Me.txt_a4)
        Me.Frame2_truss.Controls.Add(Me.txt_f4)
        Me.Frame2_truss.Controls.Add(Me.txt_x3)
        Me.Frame2_truss.Controls.Add(Me.txt_a3)
        Me.Frame2_truss.Controls.Add(Me.txt_f3)
        Me.Frame2_truss.Controls.Add(Me.txt_x2)
        Me.Frame2_truss.Controls.Add(Me.txt_a2)
        Me.Frame2_truss.Controls.Add(Me.txt_f2)
        Me.Frame2_truss.Controls.Add(Me.txt_x1)
        Me.Frame2_truss.Controls.Add(Me.txt_a1)
        Me.Frame2_truss.Controls.Add(Me.txt_f1)
        Me.Frame2_truss.Controls.Add(Me._dis_x_5)
        Me.Frame2_truss.Controls.Add(Me._dis_x_4)
        Me.Frame2_truss.Controls.Add(Me._dis_x_3)
        Me.Frame2_truss.Controls.Add(Me._dis_x_2)
        Me.Frame2_truss.Controls.Add(Me._dis_x_1)
        Me.Frame2_truss.Controls.Add(Me._dis_x_0)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_5)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_4)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_3)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_2)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_1)
        Me.Frame2_truss.Controls.Add(Me._Lab_an_0)
        Me.Frame2_truss.Controls.Add(Me._L7_5)
        Me.Frame2_truss.Controls.Add(Me.Label12)
        Me.Frame2_truss.Controls.Add(Me.Label13)
        Me.Frame2_truss.Controls.Add(Me.Label14)
        Me.Frame2_truss.Controls.Add(Me._L7_4)
        Me.Frame2_truss.Controls.Add(Me._L7_3)
        Me.Frame2_truss.Controls.Add(Me._L7_2)
        Me.Frame2_truss.Controls.Add(Me._L7_1)
        Me.Frame2_truss.Controls.Add(Me._L7_0)
        Me.Frame2_truss.Controls.Add(Me.Label15)
        Me.Frame2_truss.Controls.Add(Me.Label16)
        Me.Frame2_truss.Controls.Add(Me.Label17)
        Me.Frame2_truss.Controls.Add(Me.Label18)
        Me.Frame2_truss.Controls.Add(Me.Label19)
        Me.Frame2_truss.Controls.Add(Me.Label20_truss)
        Me.Frame2_truss.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2_truss.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2_truss.Location = New System.Drawing.Point(4, 7)
        Me.Frame2_truss.Name = "Frame2_truss"
        Me.Frame2_truss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2_truss.Size = New System.Drawing.Size(755, 246)
        Me.Frame2_truss.TabIndex = 28
        Me.Frame2_truss.TabStop = False
        Me.Frame2_truss.Text = "Input Forces"
        '
        '_distr_5
        '
        Me._distr_5.BackColor = System.Drawing.SystemColors.Control
        Me._distr_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_5.Location = New System.Drawing.Point(560, 133)
        Me._distr_5.Name = "_distr_5"
        Me._distr_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_5.Size = New System.Drawing.Size(14, 13)
        Me._distr_5.TabIndex = 47
        Me._distr_5.Visible = False
        '
        'txt_x6
        '
        Me.txt_x6.AcceptsReturn = True
        Me.txt_x6.AutoSize = False
        Me.txt_x6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x6.Location = New System.Drawing.Point(381, 215)
        Me.txt_x6.MaxLength = 0
        Me.txt_x6.Name = "txt_x6"
        Me.txt_x6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x6.Size = New System.Drawing.Size(40, 21)
        Me.txt_x6.TabIndex = 18
        Me.txt_x6.Text = ""
        '
        'txt_a6
        '
        Me.txt_a6.AcceptsReturn = True
        Me.txt_a6.AutoSize = False
        Me.txt_a6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a6.Location = New System.Drawing.Point(236, 216)
        Me.txt_a6.MaxLength = 0
        Me.txt_a6.Name = "txt_a6"
        Me.txt_a6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a6.Size = New System.Drawing.Size(40, 19)
        Me.txt_a6.TabIndex = 12
        Me.txt_a6.Text = ""
        '
        'txt_f6
        '
        Me.txt_f6.AcceptsReturn = True
        Me.txt_f6.AutoSize = False
        Me.txt_f6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f6.Location = New System.Drawing.Point(77, 216)
        Me.txt_f6.MaxLength = 0
        Me.txt_f6.Name = "txt_f6"
        Me.txt_f6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f6.Size = New System.Drawing.Size(40, 19)
        Me.txt_f6.TabIndex = 6
        Me.txt_f6.Text = ""
        '
        'y1d
        '
        Me.y1d.AcceptsReturn = True
        Me.y1d.AutoSize = False
        Me.y1d.BackColor = System.Drawing.SystemColors.Window
        Me.y1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.y1d.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1d.ForeColor = System.Drawing.SystemColors.WindowText
        Me.y1d.Location = New System.Drawing.Point(557, 74)
        Me.y1d.MaxLength = 0
        Me.y1d.Name = "y1d"
        Me.y1d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.y1d.Size = New System.Drawing.Size(49, 19)
        Me.y1d.TabIndex = 20
        Me.y1d.Text = ""
        Me.y1d.Visible = False
        '
        'yd
        '
        Me.yd.AcceptsReturn = True
        Me.yd.AutoSize = False
        Me.yd.BackColor = System.Drawing.SystemColors.Window
        Me.yd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.yd.Location = New System.Drawing.Point(557, 48)
        Me.yd.MaxLength = 0
        Me.yd.Name = "yd"
        Me.yd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.yd.Size = New System.Drawing.Size(49, 20)
        Me.yd.TabIndex = 19
        Me.yd.Text = ""
        Me.yd.Visible = False
        '
        'tcal
        '
        Me.tcal.BackColor = System.Drawing.SystemColors.Control
        Me.tcal.Cursor = System.Windows.Forms.Cursors.Default
        Me.tcal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tcal.Location = New System.Drawing.Point(445, 204)
        Me.tcal.Name = "tcal"
        Me.tcal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tcal.Size = New System.Drawing.Size(83, 30)
        Me.tcal.TabIndex = 21
        Me.tcal.Text = "&Calculate"
        '
        '_distr_4
        '
        Me._distr_4.BackColor = System.Drawing.SystemColors.Control
        Me._distr_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_4.Location = New System.Drawing.Point(531, 183)
        Me._distr_4.Name = "_distr_4"
        Me._distr_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_4.Size = New System.Drawing.Size(14, 13)
        Me._distr_4.TabIndex = 37
        Me._distr_4.Visible = False
        '
        '_distr_3
        '
        Me._distr_3.BackColor = System.Drawing.SystemColors.Control
        Me._distr_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_3.Location = New System.Drawing.Point(529, 164)
        Me._distr_3.Name = "_distr_3"
        Me._distr_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_3.Size = New System.Drawing.Size(14, 13)
        Me._distr_3.TabIndex = 36
        Me._distr_3.Visible = False
        '
        '_distr_2
        '
        Me._distr_2.BackColor = System.Drawing.SystemColors.Control
        Me._distr_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_2.Location = New System.Drawing.Point(484, 127)
        Me._distr_2.Name = "_distr_2"
        Me._distr_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_2.Size = New System.Drawing.Size(14, 13)
        Me._distr_2.TabIndex = 35
        Me._distr_2.Visible = False
        '
        '_distr_1
        '
        Me._distr_1.BackColor = System.Drawing.SystemColors.Control
        Me._distr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_1.Location = New System.Drawing.Point(481, 110)
        Me._distr_1.Name = "_distr_1"
        Me._distr_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_1.Size = New System.Drawing.Size(14, 13)
        Me._distr_1.TabIndex = 34
        Me._distr_1.Visible = False
        '
        '_distr_0
        '
        Me._distr_0.BackColor = System.Drawing.SystemColors.Control
        Me._distr_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._distr_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._distr_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._distr_0.Location = New System.Drawing.Point(484, 92)
        Me._distr_0.Name = "_distr_0"
        Me._distr_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._distr_0.Size = New System.Drawing.Size(14, 13)
        Me._distr_0.TabIndex = 33
        Me._distr_0.Visible = False
        '
        'txt_x5
        '
        Me.txt_x5.AcceptsReturn = True
        Me.txt_x5.AutoSize = False
        Me.txt_x5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x5.Location = New System.Drawing.Point(381, 192)
        Me.txt_x5.MaxLength = 0
        Me.txt_x5.Name = "txt_x5"
        Me.txt_x5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x5.Size = New System.Drawing.Size(40, 20)
        Me.txt_x5.TabIndex = 17
        Me.txt_x5.Text = ""
        '
        'txt_a5
        '
        Me.txt_a5.AcceptsReturn = True
        Me.txt_a5.AutoSize = False
        Me.txt_a5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a5.Location = New System.Drawing.Point(236, 192)
        Me.txt_a5.MaxLength = 0
        Me.txt_a5.Name = "txt_a5"
        Me.txt_a5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a5.Size = New System.Drawing.Size(40, 19)
        Me.txt_a5.TabIndex = 11
        Me.txt_a5.Text = ""
        '
        'txt_f5
        '
        Me.txt_f5.AcceptsReturn = True
        Me.txt_f5.AutoSize = False
        Me.txt_f5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f5.Location = New System.Drawing.Point(77, 192)
        Me.txt_f5.MaxLength = 0
        Me.txt_f5.Name = "txt_f5"
        Me.txt_f5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f5.Size = New System.Drawing.Size(40, 19)
        Me.txt_f5.TabIndex = 5
        Me.txt_f5.Text = ""
        '
        'txt_x4
        '
        Me.txt_x4.AcceptsReturn = True
        Me.txt_x4.AutoSize = False
        Me.txt_x4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x4.Location = New System.Drawing.Point(381, 168)
        Me.txt_x4.MaxLength = 0
        Me.txt_x4.Name = "txt_x4"
        Me.txt_x4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x4.Size = New System.Drawing.Size(40, 20)
        Me.txt_x4.TabIndex = 16
        Me.txt_x4.Text = ""
        '
        'txt_a4
        '
        Me.txt_a4.AcceptsReturn = True
        Me.txt_a4.AutoSize = False
        Me.txt_a4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a4.Location = New System.Drawing.Point(236, 168)
        Me.txt_a4.MaxLength = 0
        Me.txt_a4.Name = "txt_a4"
        Me.txt_a4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a4.Size = New System.Drawing.Size(40, 19)
        Me.txt_a4.TabIndex = 10
        Me.txt_a4.Text = ""
        '
        'txt_f4
        '
        Me.txt_f4.AcceptsReturn = True
        Me.txt_f4.AutoSize = False
        Me.txt_f4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f4.Location = New System.Drawing.Point(77, 168)
        Me.txt_f4.MaxLength = 0
        Me.txt_f4.Name = "txt_f4"
        Me.txt_f4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f4.Size = New System.Drawing.Size(40, 19)
        Me.txt_f4.TabIndex = 4
        Me.txt_f4.Text = ""
        '
        'txt_x3
        '
        Me.txt_x3.AcceptsReturn = True
        Me.txt_x3.AutoSize = False
        Me.txt_x3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x3.Location = New System.Drawing.Point(382, 146)
        Me.txt_x3.MaxLength = 0
        Me.txt_x3.Name = "txt_x3"
        Me.txt_x3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x3.Size = New System.Drawing.Size(40, 20)
        Me.txt_x3.TabIndex = 15
        Me.txt_x3.Text = ""
        '
        'txt_a3
        '
        Me.txt_a3.AcceptsReturn = True
        Me.txt_a3.AutoSize = False
        Me.txt_a3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a3.Location = New System.Drawing.Point(237, 146)
        Me.txt_a3.MaxLength = 0
        Me.txt_a3.Name = "txt_a3"
        Me.txt_a3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a3.Size = New System.Drawing.Size(40, 19)
        Me.txt_a3.TabIndex = 9
        Me.txt_a3.Text = ""
        '
        'txt_f3
        '
        Me.txt_f3.AcceptsReturn = True
        Me.txt_f3.AutoSize = False
        Me.txt_f3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f3.Location = New System.Drawing.Point(77, 146)
        Me.txt_f3.MaxLength = 0
        Me.txt_f3.Name = "txt_f3"
        Me.txt_f3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f3.Size = New System.Drawing.Size(40, 19)
        Me.txt_f3.TabIndex = 3
        Me.txt_f3.Text = ""
        '
        'txt_x2
        '
        Me.txt_x2.AcceptsReturn = True
        Me.txt_x2.AutoSize = False
        Me.txt_x2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x2.Location = New System.Drawing.Point(382, 122)
        Me.txt_x2.MaxLength = 0
        Me.txt_x2.Name = "txt_x2"
        Me.txt_x2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x2.Size = New System.Drawing.Size(40, 20)
        Me.txt_x2.TabIndex = 14
        Me.txt_x2.Text = ""
        '
        'txt_a2
        '
        Me.txt_a2.AcceptsReturn = True
        Me.txt_a2.AutoSize = False
        Me.txt_a2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a2.Location = New System.Drawing.Point(236, 122)
        Me.txt_a2.MaxLength = 0
        Me.txt_a2.Name = "txt_a2"
        Me.txt_a2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a2.Size = New System.Drawing.Size(40, 20)
        Me.txt_a2.TabIndex = 8
        Me.txt_a2.Text = ""
        '
        'txt_f2
        '
        Me.txt_f2.AcceptsReturn = True
        Me.txt_f2.AutoSize = False
        Me.txt_f2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f2.Location = New System.Drawing.Point(77, 122)
        Me.txt_f2.MaxLength = 0
        Me.txt_f2.Name = "txt_f2"
        Me.txt_f2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f2.Size = New System.Drawing.Size(40, 18)
        Me.txt_f2.TabIndex = 2
        Me.txt_f2.Text = ""
        '
        'txt_x1
        '
        Me.txt_x1.AcceptsReturn = True
        Me.txt_x1.AutoSize = False
        Me.txt_x1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_x1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_x1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_x1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_x1.Location = New System.Drawing.Point(382, 99)
        Me.txt_x1.MaxLength = 0
        Me.txt_x1.Name = "txt_x1"
        Me.txt_x1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_x1.Size = New System.Drawing.Size(40, 20)
        Me.txt_x1.TabIndex = 13
        Me.txt_x1.Text = ""
        '
        'txt_a1
        '
        Me.txt_a1.AcceptsReturn = True
        Me.txt_a1.AutoSize = False
        Me.txt_a1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_a1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_a1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_a1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_a1.Location = New System.Drawing.Point(236, 99)
        Me.txt_a1.MaxLength = 0
        Me.txt_a1.Name = "txt_a1"
        Me.txt_a1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_a1.Size = New System.Drawing.Size(40, 19)
        Me.txt_a1.TabIndex = 7
        Me.txt_a1.Text = ""
        '
        'txt_f1
        '
        Me.txt_f1.AcceptsReturn = True
        Me.txt_f1.AutoSize = False
        Me.txt_f1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_f1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_f1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_f1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_f1.Location = New System.Drawing.Point(77, 101)
        Me.txt_f1.MaxLength = 0
        Me.txt_f1.Name = "txt_f1"
        Me.txt_f1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_f1.Size = New System.Drawing.Size(40, 18)
        Me.txt_f1.TabIndex = 1
        Me.txt_f1.Text = ""
        '
        '_dis_x_5
        '
        Me._dis_x_5.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_5.Location = New System.Drawing.Point(301, 216)
        Me._dis_x_5.Name = "_dis_x_5"
        Me._dis_x_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_5.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_5.TabIndex = 59
        Me._dis_x_5.Text = "x 6 ="
        '
        '_dis_x_4
        '
        Me._dis_x_4.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_4.Location = New System.Drawing.Point(301, 192)
        Me._dis_x_4.Name = "_dis_x_4"
        Me._dis_x_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_4.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_4.TabIndex = 58
        Me._dis_x_4.Text = "x 5 ="
        '
        '_dis_x_3
        '
        Me._dis_x_3.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_3.Location = New System.Drawing.Point(301, 168)
        Me._dis_x_3.Name = "_dis_x_3"
        Me._dis_x_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_3.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_3.TabIndex = 57
        Me._dis_x_3.Text = "x 4 ="
        '
        '_dis_x_2
        '
        Me._dis_x_2.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_2.Location = New System.Drawing.Point(302, 146)
        Me._dis_x_2.Name = "_dis_x_2"
        Me._dis_x_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_2.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_2.TabIndex = 56
        Me._dis_x_2.Text = "x 3 ="
        '
        '_dis_x_1
        '
        Me._dis_x_1.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_1.Location = New System.Drawing.Point(302, 121)
        Me._dis_x_1.Name = "_dis_x_1"
        Me._dis_x_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_1.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_1.TabIndex = 55
        Me._dis_x_1.Text = "x 2 ="
        '
        '_dis_x_0
        '
        Me._dis_x_0.BackColor = System.Drawing.SystemColors.Control
        Me._dis_x_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._dis_x_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._dis_x_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._dis_x_0.Location = New System.Drawing.Point(302, 101)
        Me._dis_x_0.Name = "_dis_x_0"
        Me._dis_x_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._dis_x_0.Size = New System.Drawing.Size(65, 17)
        Me._dis_x_0.TabIndex = 54
        Me._dis_x_0.Text = "x 1 ="
        '
        '_Lab_an_5
        '
        Me._Lab_an_5.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_5.Location = New System.Drawing.Point(169, 216)
        Me._Lab_an_5.Name = "_Lab_an_5"
        Me._Lab_an_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_5.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_5.TabIndex = 53
        Me._Lab_an_5.Text = "Angle 6 ="
        '
        '_Lab_an_4
        '
        Me._Lab_an_4.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_4.Location = New System.Drawing.Point(169, 192)
        Me._Lab_an_4.Name = "_Lab_an_4"
        Me._Lab_an_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_4.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_4.TabIndex = 52
        Me._Lab_an_4.Text = "Angle 5 ="
        '
        '_Lab_an_3
        '
        Me._Lab_an_3.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_3.Location = New System.Drawing.Point(169, 168)
        Me._Lab_an_3.Name = "_Lab_an_3"
        Me._Lab_an_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_3.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_3.TabIndex = 51
        Me._Lab_an_3.Text = "Angle 4 ="
        '
        '_Lab_an_2
        '
        Me._Lab_an_2.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_2.Location = New System.Drawing.Point(170, 146)
        Me._Lab_an_2.Name = "_Lab_an_2"
        Me._Lab_an_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_2.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_2.TabIndex = 50
        Me._Lab_an_2.Text = "Angle 3 ="
        '
        '_Lab_an_1
        '
        Me._Lab_an_1.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_1.Location = New System.Drawing.Point(170, 122)
        Me._Lab_an_1.Name = "_Lab_an_1"
        Me._Lab_an_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_1.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_1.TabIndex = 49
        Me._Lab_an_1.Text = "Angle 2 ="
        '
        '_Lab_an_0
        '
        Me._Lab_an_0.BackColor = System.Drawing.SystemColors.Control
        Me._Lab_an_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Lab_an_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Lab_an_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Lab_an_0.Location = New System.Drawing.Point(170, 99)
        Me._Lab_an_0.Name = "_Lab_an_0"
        Me._Lab_an_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Lab_an_0.Size = New System.Drawing.Size(57, 17)
        Me._Lab_an_0.TabIndex = 48
        Me._Lab_an_0.Text = "Angle 1 ="
        '
        '_L7_5
        '
        Me._L7_5.BackColor = System.Drawing.SystemColors.Control
        Me._L7_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._L7_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_5.Location = New System.Drawing.Point(5, 216)
        Me._L7_5.Name = "_L7_5"
        Me._L7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_5.Size = New System.Drawing.Size(65, 23)
        Me._L7_5.TabIndex = 46
        Me._L7_5.Text = "Fbh = "
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(503, 65)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(105, 25)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "Lengths (m)"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(520, 129)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(63, 31)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "y1  ="
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(525, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(26, 21)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "y  = "
        Me.Label14.Visible = False
        '
        '_L7_4
        '
        Me._L7_4.BackColor = System.Drawing.SystemColors.Control
        Me._L7_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._L7_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_4.Location = New System.Drawing.Point(5, 192)
        Me._L7_4.Name = "_L7_4"
        Me._L7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_4.Size = New System.Drawing.Size(65, 23)
        Me._L7_4.TabIndex = 42
        Me._L7_4.Text = "Fbv = "
        '
        '_L7_3
        '
        Me._L7_3.BackColor = System.Drawing.SystemColors.Control
        Me._L7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._L7_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_3.Location = New System.Drawing.Point(5, 168)
        Me._L7_3.Name = "_L7_3"
        Me._L7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_3.Size = New System.Drawing.Size(65, 20)
        Me._L7_3.TabIndex = 41
        Me._L7_3.Text = "F2 ="
        '
        '_L7_2
        '
        Me._L7_2.BackColor = System.Drawing.SystemColors.Control
        Me._L7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._L7_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_2.Location = New System.Drawing.Point(5, 146)
        Me._L7_2.Name = "_L7_2"
        Me._L7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_2.Size = New System.Drawing.Size(69, 20)
        Me._L7_2.TabIndex = 40
        Me._L7_2.Text = "F1 ="
        '
        '_L7_1
        '
        Me._L7_1.BackColor = System.Drawing.SystemColors.Control
        Me._L7_1.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region

End Class
