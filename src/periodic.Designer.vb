Partial Class periodic
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(periodic))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ptexit = New System.Windows.Forms.Button
		Me.uub = New System.Windows.Forms.Label
		Me.unn = New System.Windows.Forms.Label
		Me.uun = New System.Windows.Forms.Label
		Me.Totalmw = New System.Windows.Forms.Label
		Me.tmw = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Line16 = New System.Windows.Forms.Label
		Me.Line15 = New System.Windows.Forms.Label
		Me.Line14 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Line13 = New System.Windows.Forms.Label
		Me.Line12 = New System.Windows.Forms.Label
		Me.Line11 = New System.Windows.Forms.Label
		Me.Line10 = New System.Windows.Forms.Label
		Me.Line9 = New System.Windows.Forms.Label
		Me.Line8 = New System.Windows.Forms.Label
		Me.Line7 = New System.Windows.Forms.Label
		Me.Line6 = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me.Line3 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me._Label121_13 = New System.Windows.Forms.Label
		Me._Label121_12 = New System.Windows.Forms.Label
		Me._Label121_11 = New System.Windows.Forms.Label
		Me._Label121_10 = New System.Windows.Forms.Label
		Me._Label121_9 = New System.Windows.Forms.Label
		Me._Label121_8 = New System.Windows.Forms.Label
		Me._Label121_7 = New System.Windows.Forms.Label
		Me._Label121_6 = New System.Windows.Forms.Label
		Me._Label121_5 = New System.Windows.Forms.Label
		Me._Label121_4 = New System.Windows.Forms.Label
		Me._Label121_3 = New System.Windows.Forms.Label
		Me._Label121_2 = New System.Windows.Forms.Label
		Me._Label121_1 = New System.Windows.Forms.Label
		Me.Label129 = New System.Windows.Forms.Label
		Me.Label128 = New System.Windows.Forms.Label
		Me.Label127 = New System.Windows.Forms.Label
		Me.Label126 = New System.Windows.Forms.Label
		Me.Label125 = New System.Windows.Forms.Label
		Me.Label124 = New System.Windows.Forms.Label
		Me.Label123 = New System.Windows.Forms.Label
		Me.Label122 = New System.Windows.Forms.Label
		Me._Label121_0 = New System.Windows.Forms.Label
		Me.he = New System.Windows.Forms.Label
		Me.H = New System.Windows.Forms.Label
		Me.lr = New System.Windows.Forms.Label
		Me.lu = New System.Windows.Forms.Label
		Me.no = New System.Windows.Forms.Label
		Me.md = New System.Windows.Forms.Label
		Me.yb = New System.Windows.Forms.Label
		Me.tm = New System.Windows.Forms.Label
		Me.ac = New System.Windows.Forms.Label
		Me.fm = New System.Windows.Forms.Label
		Me.es1 = New System.Windows.Forms.Label
		Me.er = New System.Windows.Forms.Label
		Me.ho = New System.Windows.Forms.Label
		Me.cf = New System.Windows.Forms.Label
		Me.bk = New System.Windows.Forms.Label
		Me.dy = New System.Windows.Forms.Label
		Me.tb = New System.Windows.Forms.Label
		Me.cm = New System.Windows.Forms.Label
		Me.am = New System.Windows.Forms.Label
		Me.gd = New System.Windows.Forms.Label
		Me.eu = New System.Windows.Forms.Label
		Me.pu = New System.Windows.Forms.Label
		Me.np = New System.Windows.Forms.Label
		Me.sm = New System.Windows.Forms.Label
		Me.pm = New System.Windows.Forms.Label
		Me.u = New System.Windows.Forms.Label
		Me.pa = New System.Windows.Forms.Label
		Me.Nd = New System.Windows.Forms.Label
		Me.pr = New System.Windows.Forms.Label
		Me.th = New System.Windows.Forms.Label
		Me.ce = New System.Windows.Forms.Label
		Me.la = New System.Windows.Forms.Label
		Me.rn = New System.Windows.Forms.Label
		Me.at = New System.Windows.Forms.Label
		Me.xe = New System.Windows.Forms.Label
		Me.l = New System.Windows.Forms.Label
		Me.kr = New System.Windows.Forms.Label
		Me.br = New System.Windows.Forms.Label
		Me.ar = New System.Windows.Forms.Label
		Me.cl = New System.Windows.Forms.Label
		Me.ne = New System.Windows.Forms.Label
		Me.f = New System.Windows.Forms.Label
		Me.po = New System.Windows.Forms.Label
		Me.bi = New System.Windows.Forms.Label
		Me.te = New System.Windows.Forms.Label
		Me.sb = New System.Windows.Forms.Label
		Me.se = New System.Windows.Forms.Label
		Me.as_Renamed = New System.Windows.Forms.Label
		Me.s = New System.Windows.Forms.Label
		Me.p = New System.Windows.Forms.Label
		Me.o = New System.Windows.Forms.Label
		Me.n = New System.Windows.Forms.Label
		Me.pb = New System.Windows.Forms.Label
		Me.sn = New System.Windows.Forms.Label
		Me.tI = New System.Windows.Forms.Label
		Me.ge = New System.Windows.Forms.Label
		Me.In_Renamed = New System.Windows.Forms.Label
		Me.si = New System.Windows.Forms.Label
		Me.ga = New System.Windows.Forms.Label
		Me.c = New System.Windows.Forms.Label
		Me.aI = New System.Windows.Forms.Label
		Me.fr = New System.Windows.Forms.Label
		Me.une = New System.Windows.Forms.Label
		Me.uno = New System.Windows.Forms.Label
		Me.hg = New System.Windows.Forms.Label
		Me.au = New System.Windows.Forms.Label
		Me.cd = New System.Windows.Forms.Label
		Me.ag = New System.Windows.Forms.Label
		Me.zn = New System.Windows.Forms.Label
		Me.cu = New System.Windows.Forms.Label
		Me.uns = New System.Windows.Forms.Label
		Me.unh = New System.Windows.Forms.Label
		Me.pt = New System.Windows.Forms.Label
		Me.ir = New System.Windows.Forms.Label
		Me.pd = New System.Windows.Forms.Label
		Me.rh = New System.Windows.Forms.Label
		Me.ni = New System.Windows.Forms.Label
		Me.co = New System.Windows.Forms.Label
		Me.unp = New System.Windows.Forms.Label
		Me.os = New System.Windows.Forms.Label
		Me.re = New System.Windows.Forms.Label
		Me.ru = New System.Windows.Forms.Label
		Me.tc = New System.Windows.Forms.Label
		Me.fe = New System.Windows.Forms.Label
		Me.mn = New System.Windows.Forms.Label
		Me.w = New System.Windows.Forms.Label
		Me.ta = New System.Windows.Forms.Label
		Me.mo = New System.Windows.Forms.Label
		Me.nb = New System.Windows.Forms.Label
		Me.cr = New System.Windows.Forms.Label
		Me.v = New System.Windows.Forms.Label
		Me.unq = New System.Windows.Forms.Label
		Me.act = New System.Windows.Forms.Label
		Me.hf = New System.Windows.Forms.Label
		Me.lan = New System.Windows.Forms.Label
		Me.zr = New System.Windows.Forms.Label
		Me.y = New System.Windows.Forms.Label
		Me.ti1 = New System.Windows.Forms.Label
		Me.sc = New System.Windows.Forms.Label
		Me.ra = New System.Windows.Forms.Label
		Me.b = New System.Windows.Forms.Label
		Me.ba = New System.Windows.Forms.Label
		Me.cs = New System.Windows.Forms.Label
		Me.sr = New System.Windows.Forms.Label
		Me.rb = New System.Windows.Forms.Label
		Me.ca = New System.Windows.Forms.Label
		Me.k = New System.Windows.Forms.Label
		Me.mg = New System.Windows.Forms.Label
		Me.na = New System.Windows.Forms.Label
		Me.be = New System.Windows.Forms.Label
		Me.li = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'ptexit
		'
		Me.ptexit.BackColor = System.Drawing.SystemColors.Control
		Me.ptexit.Cursor = System.Windows.Forms.Cursors.Default
		Me.ptexit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ptexit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ptexit.Location = New System.Drawing.Point(632, 367)
		Me.ptexit.Name = "ptexit"
		Me.ptexit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ptexit.Size = New System.Drawing.Size(61, 29)
		Me.ptexit.TabIndex = 147
		Me.ptexit.Text = "E&XIT"
		'
		'uub
		'
		Me.uub.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uub.Cursor = System.Windows.Forms.Cursors.Default
		Me.uub.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uub.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uub.Location = New System.Drawing.Point(415, 232)
		Me.uub.Name = "uub"
		Me.uub.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uub.Size = New System.Drawing.Size(36, 33)
		Me.uub.TabIndex = 152
		Me.uub.Text = "112  Uub"
		'
		'unn
		'
		Me.unn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.unn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.unn.Cursor = System.Windows.Forms.Cursors.Default
		Me.unn.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unn.Location = New System.Drawing.Point(379, 231)
		Me.unn.Name = "unn"
		Me.unn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unn.Size = New System.Drawing.Size(36, 34)
		Me.unn.TabIndex = 151
		Me.unn.Text = "111  Unn"
		'
		'uun
		'
		Me.uun.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uun.Cursor = System.Windows.Forms.Cursors.Default
		Me.uun.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uun.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uun.Location = New System.Drawing.Point(343, 231)
		Me.uun.Name = "uun"
		Me.uun.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uun.Size = New System.Drawing.Size(36, 34)
		Me.uun.TabIndex = 150
		Me.uun.Text = "110  Uun"
		'
		'Totalmw
		'
		Me.Totalmw.BackColor = System.Drawing.SystemColors.Control
		Me.Totalmw.Cursor = System.Windows.Forms.Cursors.Default
		Me.Totalmw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Totalmw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Totalmw.Location = New System.Drawing.Point(34, 377)
		Me.Totalmw.Name = "Totalmw"
		Me.Totalmw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Totalmw.Size = New System.Drawing.Size(196, 21)
		Me.Totalmw.TabIndex = 149
		Me.Totalmw.Text = "total molecular weight"
		Me.Totalmw.Visible = False
		'
		'tmw
		'
		Me.tmw.BackColor = System.Drawing.SystemColors.Control
		Me.tmw.Cursor = System.Windows.Forms.Cursors.Default
		Me.tmw.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tmw.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tmw.Location = New System.Drawing.Point(252, 380)
		Me.tmw.Name = "tmw"
		Me.tmw.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tmw.Size = New System.Drawing.Size(109, 18)
		Me.tmw.TabIndex = 148
		Me.tmw.Visible = False
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(324, 49)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(94, 23)
		Me.Label15.TabIndex = 125
		Me.Label15.Text = "Nonmetals"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(263, 49)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(35, 16)
		Me.Label14.TabIndex = 134
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(324, 26)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(97, 21)
		Me.Label13.TabIndex = 146
		Me.Label13.Text = "Metalloids"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(263, 26)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(35, 16)
		Me.Label12.TabIndex = 145
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Location = New System.Drawing.Point(263, 3)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(35, 16)
		Me.Label11.TabIndex = 144
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(212, 3)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(35, 16)
		Me.Label10.TabIndex = 143
		'
		'Line16
		'
		Me.Line16.BackColor = System.Drawing.Color.Red
		Me.Line16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Line16.ForeColor = System.Drawing.Color.Black
		Me.Line16.Location = New System.Drawing.Point(354, 109)
		Me.Line16.Name = "Line16"
		Me.Line16.Size = New System.Drawing.Size(26, 16)
		Me.Line16.TabIndex = 153
		Me.Line16.Text = "Line16"
		'
		'Line15
		'
		Me.Line15.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line15.Location = New System.Drawing.Point(337, 117)
		Me.Line15.Name = "Line15"
		Me.Line15.Size = New System.Drawing.Size(1, 8)
		Me.Line15.TabIndex = 154
		'
		'Line14
		'
		Me.Line14.BackColor = System.Drawing.Color.Red
		Me.Line14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Line14.ForeColor = System.Drawing.Color.Black
		Me.Line14.Location = New System.Drawing.Point(285, 109)
		Me.Line14.Name = "Line14"
		Me.Line14.Size = New System.Drawing.Size(26, 16)
		Me.Line14.TabIndex = 155
		Me.Line14.Text = "Line14"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(420, 97)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(27, 16)
		Me.Label9.TabIndex = 142
		Me.Label9.Text = "IIB"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(390, 97)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(27, 16)
		Me.Label8.TabIndex = 141
		Me.Label8.Text = "IB"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(320, 102)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(27, 17)
		Me.Label7.TabIndex = 140
		Me.Label7.Text = "VIIIB"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(240, 102)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(27, 16)
		Me.Label6.TabIndex = 139
		Me.Label6.Text = "VIIB"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(204, 102)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(27, 16)
		Me.Label5.TabIndex = 138
		Me.Label5.Text = "VIB"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(168, 102)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(18, 16)
		Me.Label4.TabIndex = 137
		Me.Label4.Text = "VB"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(132, 102)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(27, 16)
		Me.Label3.TabIndex = 136
		Me.Label3.Text = "IVB"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(96, 102)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(27, 16)
		Me.Label1.TabIndex = 135
		Me.Label1.Text = "IIIB"
		'
		'Line13
		'
		Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line13.Location = New System.Drawing.Point(366, 82)
		Me.Line13.Name = "Line13"
		Me.Line13.Size = New System.Drawing.Size(66, 1)
		Me.Line13.TabIndex = 156
		'
		'Line12
		'
		Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line12.Location = New System.Drawing.Point(92, 82)
		Me.Line12.Name = "Line12"
		Me.Line12.Size = New System.Drawing.Size(145, 1)
		Me.Line12.TabIndex = 157
		'
		'Line11
		'
		Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line11.Location = New System.Drawing.Point(480, 275)
		Me.Line11.Name = "Line11"
		Me.Line11.Size = New System.Drawing.Size(186, 1)
		Me.Line11.TabIndex = 158
		'
		'Line10
		'
		Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line10.Location = New System.Drawing.Point(129, 275)
		Me.Line10.Name = "Line10"
		Me.Line10.Size = New System.Drawing.Size(154, 1)
		Me.Line10.TabIndex = 159
		'
		'Line9
		'
		Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line9.Location = New System.Drawing.Point(594, 198)
		Me.Line9.Name = "Line9"
		Me.Line9.Size = New System.Drawing.Size(1, 33)
		Me.Line9.TabIndex = 160
		'
		'Line8
		'
		Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line8.Location = New System.Drawing.Point(558, 198)
		Me.Line8.Name = "Line8"
		Me.Line8.Size = New System.Drawing.Size(36, 1)
		Me.Line8.TabIndex = 161
		'
		'Line7
		'
		Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line7.Location = New System.Drawing.Point(558, 166)
		Me.Line7.Name = "Line7"
		Me.Line7.Size = New System.Drawing.Size(1, 33)
		Me.Line7.TabIndex = 162
		'
		'Line6
		'
		Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line6.Location = New System.Drawing.Point(522, 166)
		Me.Line6.Name = "Line6"
		Me.Line6.Size = New System.Drawing.Size(36, 1)
		Me.Line6.TabIndex = 163
		'
		'Line5
		'
		Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line5.Location = New System.Drawing.Point(522, 134)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(1, 33)
		Me.Line5.TabIndex = 164
		'
		'Line4
		'
		Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line4.Location = New System.Drawing.Point(486, 134)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(36, 1)
		Me.Line4.TabIndex = 165
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line3.Location = New System.Drawing.Point(486, 102)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(1, 33)
		Me.Line3.TabIndex = 166
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(450, 102)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(36, 1)
		Me.Line2.TabIndex = 167
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(450, 70)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(1, 32)
		Me.Line1.TabIndex = 168
		'
		'_Label121_13
		'
		Me._Label121_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_13.Location = New System.Drawing.Point(573, 2)
		Me._Label121_13.Name = "_Label121_13"
		Me._Label121_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_13.Size = New System.Drawing.Size(94, 21)
		Me._Label121_13.TabIndex = 73
		Me._Label121_13.Text = "Noble gases"
		'
		'_Label121_12
		'
		Me._Label121_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_12.Location = New System.Drawing.Point(324, 3)
		Me._Label121_12.Name = "_Label121_12"
		Me._Label121_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_12.Size = New System.Drawing.Size(96, 23)
		Me._Label121_12.TabIndex = 61
		Me._Label121_12.Text = "Metals"
		'
		'_Label121_11
		'
		Me._Label121_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_11.Location = New System.Drawing.Point(7, 320)
		Me._Label121_11.Name = "_Label121_11"
		Me._Label121_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_11.Size = New System.Drawing.Size(116, 26)
		Me._Label121_11.TabIndex = 26
		Me._Label121_11.Text = "Actinise series"
		'
		'_Label121_10
		'
		Me._Label121_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_10.Location = New System.Drawing.Point(-1, 287)
		Me._Label121_10.Name = "_Label121_10"
		Me._Label121_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_10.Size = New System.Drawing.Size(124, 27)
		Me._Label121_10.TabIndex = 27
		Me._Label121_10.Text = "Lanthanide series"
		'
		'_Label121_9
		'
		Me._Label121_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_9.Location = New System.Drawing.Point(15, -2)
		Me._Label121_9.Name = "_Label121_9"
		Me._Label121_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_9.Size = New System.Drawing.Size(66, 28)
		Me._Label121_9.TabIndex = 34
		Me._Label121_9.Text = "Alkali metals"
		'
		'_Label121_8
		'
		Me._Label121_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_8.Location = New System.Drawing.Point(320, 265)
		Me._Label121_8.Name = "_Label121_8"
		Me._Label121_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_8.Size = New System.Drawing.Size(169, 19)
		Me._Label121_8.TabIndex = 133
		Me._Label121_8.Text = "Inner transition metals"
		'
		'_Label121_7
		'
		Me._Label121_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_7.Location = New System.Drawing.Point(238, 75)
		Me._Label121_7.Name = "_Label121_7"
		Me._Label121_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_7.Size = New System.Drawing.Size(127, 21)
		Me._Label121_7.TabIndex = 132
		Me._Label121_7.Text = "Transition  metals"
		'
		'_Label121_6
		'
		Me._Label121_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_6.Location = New System.Drawing.Point(3, 241)
		Me._Label121_6.Name = "_Label121_6"
		Me._Label121_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_6.Size = New System.Drawing.Size(8, 16)
		Me._Label121_6.TabIndex = 131
		Me._Label121_6.Text = "7"
		'
		'_Label121_5
		'
		Me._Label121_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_5.Location = New System.Drawing.Point(6, 209)
		Me._Label121_5.Name = "_Label121_5"
		Me._Label121_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_5.Size = New System.Drawing.Size(11, 16)
		Me._Label121_5.TabIndex = 130
		Me._Label121_5.Text = "6"
		'
		'_Label121_4
		'
		Me._Label121_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_4.Location = New System.Drawing.Point(3, 177)
		Me._Label121_4.Name = "_Label121_4"
		Me._Label121_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_4.Size = New System.Drawing.Size(17, 16)
		Me._Label121_4.TabIndex = 129
		Me._Label121_4.Text = "5"
		'
		'_Label121_3
		'
		Me._Label121_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_3.Location = New System.Drawing.Point(3, 139)
		Me._Label121_3.Name = "_Label121_3"
		Me._Label121_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_3.Size = New System.Drawing.Size(12, 16)
		Me._Label121_3.TabIndex = 128
		Me._Label121_3.Text = "4"
		'
		'_Label121_2
		'
		Me._Label121_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_2.Location = New System.Drawing.Point(3, 112)
		Me._Label121_2.Name = "_Label121_2"
		Me._Label121_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_2.Size = New System.Drawing.Size(12, 16)
		Me._Label121_2.TabIndex = 127
		Me._Label121_2.Text = "3"
		'
		'_Label121_1
		'
		Me._Label121_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_1.Location = New System.Drawing.Point(3, 83)
		Me._Label121_1.Name = "_Label121_1"
		Me._Label121_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_1.Size = New System.Drawing.Size(12, 16)
		Me._Label121_1.TabIndex = 126
		Me._Label121_1.Text = "2"
		'
		'Label129
		'
		Me.Label129.BackColor = System.Drawing.SystemColors.Control
		Me.Label129.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label129.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label129.Location = New System.Drawing.Point(642, 21)
		Me.Label129.Name = "Label129"
		Me.Label129.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label129.Size = New System.Drawing.Size(9, 16)
		Me.Label129.TabIndex = 124
		Me.Label129.Text = "O"
		'
		'Label128
		'
		Me.Label128.BackColor = System.Drawing.SystemColors.Control
		Me.Label128.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label128.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label128.Location = New System.Drawing.Point(600, 48)
		Me.Label128.Name = "Label128"
		Me.Label128.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label128.Size = New System.Drawing.Size(27, 16)
		Me.Label128.TabIndex = 123
		Me.Label128.Text = "VIIA"
		'
		'Label127
		'
		Me.Label127.BackColor = System.Drawing.SystemColors.Control
		Me.Label127.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label127.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label127.Location = New System.Drawing.Point(564, 48)
		Me.Label127.Name = "Label127"
		Me.Label127.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label127.Size = New System.Drawing.Size(27, 16)
		Me.Label127.TabIndex = 122
		Me.Label127.Text = "VIA"
		'
		'Label126
		'
		Me.Label126.BackColor = System.Drawing.SystemColors.Control
		Me.Label126.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label126.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label126.Location = New System.Drawing.Point(528, 48)
		Me.Label126.Name = "Label126"
		Me.Label126.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label126.Size = New System.Drawing.Size(27, 16)
		Me.Label126.TabIndex = 121
		Me.Label126.Text = "VA"
		'
		'Label125
		'
		Me.Label125.BackColor = System.Drawing.SystemColors.Control
		Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label125.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label125.Location = New System.Drawing.Point(492, 48)
		Me.Label125.Name = "Label125"
		Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label125.Size = New System.Drawing.Size(27, 16)
		Me.Label125.TabIndex = 120
		Me.Label125.Text = "IVA"
		'
		'Label124
		'
		Me.Label124.BackColor = System.Drawing.SystemColors.Control
		Me.Label124.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label124.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label124.Location = New System.Drawing.Point(456, 48)
		Me.Label124.Name = "Label124"
		Me.Label124.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label124.Size = New System.Drawing.Size(27, 16)
		Me.Label124.TabIndex = 119
		Me.Label124.Text = "IIIA"
		'
		'Label123
		'
		Me.Label123.BackColor = System.Drawing.SystemColors.Control
		Me.Label123.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label123.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label123.Location = New System.Drawing.Point(55, 54)
		Me.Label123.Name = "Label123"
		Me.Label123.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label123.Size = New System.Drawing.Size(26, 16)
		Me.Label123.TabIndex = 118
		Me.Label123.Text = "IIA"
		'
		'Label122
		'
		Me.Label122.BackColor = System.Drawing.SystemColors.Control
		Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label122.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label122.Location = New System.Drawing.Point(33, 28)
		Me.Label122.Name = "Label122"
		Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label122.Size = New System.Drawing.Size(26, 16)
		Me.Label122.TabIndex = 117
		Me.Label122.Text = "IA"
		'
		'_Label121_0
		'
		Me._Label121_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label121_0.Location = New System.Drawing.Point(3, 50)
		Me._Label121_0.Name = "_Label121_0"
		Me._Label121_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_0.Size = New System.Drawing.Size(10, 17)
		Me._Label121_0.TabIndex = 116
		Me._Label121_0.Text = "1"
		'
		'he
		'
		Me.he.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.he.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.he.Cursor = System.Windows.Forms.Cursors.Default
		Me.he.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.he.ForeColor = System.Drawing.SystemColors.ControlText
		Me.he.Location = New System.Drawing.Point(630, 37)
		Me.he.Name = "he"
		Me.he.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.he.Size = New System.Drawing.Size(38, 34)
		Me.he.TabIndex = 115
		Me.he.Text = "  2    He"
		Me.he.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'H
		'
		Me.H.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.H.Cursor = System.Windows.Forms.Cursors.Default
		Me.H.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.H.ForeColor = System.Drawing.SystemColors.ControlText
		Me.H.Location = New System.Drawing.Point(18, 43)
		Me.H.Name = "H"
		Me.H.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.H.Size = New System.Drawing.Size(35, 28)
		Me.H.TabIndex = 114
		Me.H.Text = " 1      H"
		Me.H.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lr
		'
		Me.lr.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lr.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lr.Location = New System.Drawing.Point(629, 316)
		Me.lr.Name = "lr"
		Me.lr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lr.Size = New System.Drawing.Size(38, 34)
		Me.lr.TabIndex = 113
		Me.lr.Text = "103   Lr"
		Me.lr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lu
		'
		Me.lu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lu.Cursor = System.Windows.Forms.Cursors.Default
		Me.lu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lu.Location = New System.Drawing.Point(629, 285)
		Me.lu.Name = "lu"
		Me.lu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lu.Size = New System.Drawing.Size(38, 33)
		Me.lu.TabIndex = 112
		Me.lu.Text = "71    Lu"
		Me.lu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'no
		'
		Me.no.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.no.Cursor = System.Windows.Forms.Cursors.Default
		Me.no.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.no.ForeColor = System.Drawing.SystemColors.ControlText
		Me.no.Location = New System.Drawing.Point(595, 316)
		Me.no.Name = "no"
		Me.no.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.no.Size = New System.Drawing.Size(38, 34)
		Me.no.TabIndex = 111
		Me.no.Text = "102    No"
		Me.no.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'md
		'
		Me.md.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.md.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.md.Cursor = System.Windows.Forms.Cursors.Default
		Me.md.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.md.ForeColor = System.Drawing.SystemColors.ControlText
		Me.md.Location = New System.Drawing.Point(557, 316)
		Me.md.Name = "md"
		Me.md.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.md.Size = New System.Drawing.Size(39, 34)
		Me.md.TabIndex = 110
		Me.md.Text = "101    Md"
		Me.md.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'yb
		'
		Me.yb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.yb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.yb.Cursor = System.Windows.Forms.Cursors.Default
		Me.yb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.yb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.yb.Location = New System.Drawing.Point(594, 285)
		Me.yb.Name = "yb"
		Me.yb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.yb.Size = New System.Drawing.Size(39, 33)
		Me.yb.TabIndex = 109
		Me.yb.Text = "70     Yb"
		Me.yb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'tm
		'
		Me.tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.tm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.tm.Cursor = System.Windows.Forms.Cursors.Default
		Me.tm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tm.Location = New System.Drawing.Point(557, 285)
		Me.tm.Name = "tm"
		Me.tm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tm.Size = New System.Drawing.Size(38, 34)
		Me.tm.TabIndex = 108
		Me.tm.Text = "69   Tm"
		Me.tm.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ac
		'
		Me.ac.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ac.Cursor = System.Windows.Forms.Cursors.Default
		Me.ac.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ac.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ac.Location = New System.Drawing.Point(128, 316)
		Me.ac.Name = "ac"
		Me.ac.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ac.Size = New System.Drawing.Size(36, 33)
		Me.ac.TabIndex = 107
		Me.ac.Text = " 89    Ac"
		Me.ac.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fm
		'
		Me.fm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.fm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.fm.Cursor = System.Windows.Forms.Cursors.Default
		Me.fm.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fm.Location = New System.Drawing.Point(522, 316)
		Me.fm.Name = "fm"
		Me.fm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fm.Size = New System.Drawing.Size(38, 34)
		Me.fm.TabIndex = 106
		Me.fm.Text = "100    Fm"
		Me.fm.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'es1
		'
		Me.es1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.es1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.es1.Cursor = System.Windows.Forms.Cursors.Default
		Me.es1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.es1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.es1.Location = New System.Drawing.Point(486, 316)
		Me.es1.Name = "es1"
		Me.es1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.es1.Size = New System.Drawing.Size(38, 34)
		Me.es1.TabIndex = 105
		Me.es1.Text = "99     Es"
		Me.es1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'er
		'
		Me.er.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.er.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.er.Cursor = System.Windows.Forms.Cursors.Default
		Me.er.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.er.ForeColor = System.Drawing.SystemColors.ControlText
		Me.er.Location = New System.Drawing.Point(522, 285)
		Me.er.Name = "er"
		Me.er.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.er.Size = New System.Drawing.Size(38, 33)
		Me.er.TabIndex = 104
		Me.er.Text = "68     Er"
		Me.er.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ho
		'
		Me.ho.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ho.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ho.Cursor = System.Windows.Forms.Cursors.Default
		Me.ho.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ho.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ho.Location = New System.Drawing.Point(486, 285)
		Me.ho.Name = "ho"
		Me.ho.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ho.Size = New System.Drawing.Size(38, 33)
		Me.ho.TabIndex = 103
		Me.ho.Text = "67    Ho"
		Me.ho.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cf
		'
		Me.cf.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cf.Cursor = System.Windows.Forms.Cursors.Default
		Me.cf.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cf.Location = New System.Drawing.Point(449, 316)
		Me.cf.Name = "cf"
		Me.cf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cf.Size = New System.Drawing.Size(38, 34)
		Me.cf.TabIndex = 102
		Me.cf.Text = "98   Cf"
		Me.cf.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'bk
		'
		Me.bk.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.bk.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.bk.Cursor = System.Windows.Forms.Cursors.Default
		Me.bk.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bk.Location = New System.Drawing.Point(414, 316)
		Me.bk.Name = "bk"
		Me.bk.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bk.Size = New System.Drawing.Size(38, 34)
		Me.bk.TabIndex = 101
		Me.bk.Text = "97    Bk"
		Me.bk.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'dy
		'
		Me.dy.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.dy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.dy.Cursor = System.Windows.Forms.Cursors.Default
		Me.dy.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dy.ForeColor = System.Drawing.SystemColors.ControlText
		Me.dy.Location = New System.Drawing.Point(449, 285)
		Me.dy.Name = "dy"
		Me.dy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dy.Size = New System.Drawing.Size(38, 33)
		Me.dy.TabIndex = 100
		Me.dy.Text = "66    Dy"
		Me.dy.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'tb
		'
		Me.tb.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.tb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.tb.Cursor = System.Windows.Forms.Cursors.Default
		Me.tb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tb.Location = New System.Drawing.Point(414, 285)
		Me.tb.Name = "tb"
		Me.tb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tb.Size = New System.Drawing.Size(38, 33)
		Me.tb.TabIndex = 99
		Me.tb.Text = "65   Tb"
		Me.tb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cm
		'
		Me.cm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cm.Cursor = System.Windows.Forms.Cursors.Default
		Me.cm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cm.Location = New System.Drawing.Point(377, 316)
		Me.cm.Name = "cm"
		Me.cm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cm.Size = New System.Drawing.Size(39, 34)
		Me.cm.TabIndex = 98
		Me.cm.Text = " 96     Cm"
		Me.cm.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'am
		'
		Me.am.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.am.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.am.Cursor = System.Windows.Forms.Cursors.Default
		Me.am.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.am.ForeColor = System.Drawing.SystemColors.ControlText
		Me.am.Location = New System.Drawing.Point(342, 316)
		Me.am.Name = "am"
		Me.am.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.am.Size = New System.Drawing.Size(39, 34)
		Me.am.TabIndex = 97
		Me.am.Text = "95     Am"
		Me.am.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'gd
		'
		Me.gd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.gd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.gd.Cursor = System.Windows.Forms.Cursors.Default
		Me.gd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.gd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.gd.Location = New System.Drawing.Point(377, 285)
		Me.gd.Name = "gd"
		Me.gd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gd.Size = New System.Drawing.Size(38, 34)
		Me.gd.TabIndex = 96
		Me.gd.Text = " 64    Gd"
		Me.gd.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'eu
		'
		Me.eu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.eu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.eu.Cursor = System.Windows.Forms.Cursors.Default
		Me.eu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.eu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.eu.Location = New System.Drawing.Point(342, 285)
		Me.eu.Name = "eu"
		Me.eu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.eu.Size = New System.Drawing.Size(39, 33)
		Me.eu.TabIndex = 95
		Me.eu.Text = "63    Eu"
		Me.eu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pu
		'
		Me.pu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pu.Cursor = System.Windows.Forms.Cursors.Default
		Me.pu.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pu.Location = New System.Drawing.Point(306, 316)
		Me.pu.Name = "pu"
		Me.pu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pu.Size = New System.Drawing.Size(38, 33)
		Me.pu.TabIndex = 94
		Me.pu.Text = "94    Pu"
		Me.pu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'np
		'
		Me.np.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.np.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.np.Cursor = System.Windows.Forms.Cursors.Default
		Me.np.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.np.ForeColor = System.Drawing.SystemColors.ControlText
		Me.np.Location = New System.Drawing.Point(269, 316)
		Me.np.Name = "np"
		Me.np.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.np.Size = New System.Drawing.Size(38, 33)
		Me.np.TabIndex = 93
		Me.np.Text = " 93    Np"
		Me.np.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'sm
		'
		Me.sm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.sm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.sm.Cursor = System.Windows.Forms.Cursors.Default
		Me.sm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sm.Location = New System.Drawing.Point(306, 285)
		Me.sm.Name = "sm"
		Me.sm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sm.Size = New System.Drawing.Size(38, 33)
		Me.sm.TabIndex = 92
		Me.sm.Text = " 62    Sm"
		Me.sm.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pm
		'
		Me.pm.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pm.Cursor = System.Windows.Forms.Cursors.Default
		Me.pm.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pm.Location = New System.Drawing.Point(269, 285)
		Me.pm.Name = "pm"
		Me.pm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pm.Size = New System.Drawing.Size(38, 33)
		Me.pm.TabIndex = 91
		Me.pm.Text = " 61    Pm"
		Me.pm.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'u
		'
		Me.u.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.u.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.u.Cursor = System.Windows.Forms.Cursors.Default
		Me.u.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.u.ForeColor = System.Drawing.SystemColors.ControlText
		Me.u.Location = New System.Drawing.Point(234, 316)
		Me.u.Name = "u"
		Me.u.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.u.Size = New System.Drawing.Size(39, 33)
		Me.u.TabIndex = 90
		Me.u.Text = " 92    U"
		Me.u.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pa
		'
		Me.pa.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pa.Cursor = System.Windows.Forms.Cursors.Default
		Me.pa.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pa.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pa.Location = New System.Drawing.Point(197, 316)
		Me.pa.Name = "pa"
		Me.pa.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pa.Size = New System.Drawing.Size(39, 33)
		Me.pa.TabIndex = 89
		Me.pa.Text = "91  Pa"
		Me.pa.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Nd
		'
		Me.Nd.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Nd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Nd.Cursor = System.Windows.Forms.Cursors.Default
		Me.Nd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Nd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Nd.Location = New System.Drawing.Point(234, 285)
		Me.Nd.Name = "Nd"
		Me.Nd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Nd.Size = New System.Drawing.Size(38, 34)
		Me.Nd.TabIndex = 88
		Me.Nd.Text = "60    Nd"
		Me.Nd.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pr
		'
		Me.pr.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pr.Cursor = System.Windows.Forms.Cursors.Default
		Me.pr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pr.Location = New System.Drawing.Point(197, 285)
		Me.pr.Name = "pr"
		Me.pr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pr.Size = New System.Drawing.Size(39, 34)
		Me.pr.TabIndex = 87
		Me.pr.Text = " 59    Pr"
		Me.pr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'th
		'
		Me.th.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.th.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.th.Cursor = System.Windows.Forms.Cursors.Default
		Me.th.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.th.ForeColor = System.Drawing.SystemColors.ControlText
		Me.th.Location = New System.Drawing.Point(163, 316)
		Me.th.Name = "th"
		Me.th.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.th.Size = New System.Drawing.Size(37, 33)
		Me.th.TabIndex = 86
		Me.th.Text = " 90    Th"
		Me.th.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ce
		'
		Me.ce.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ce.Cursor = System.Windows.Forms.Cursors.Default
		Me.ce.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ce.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ce.Location = New System.Drawing.Point(162, 285)
		Me.ce.Name = "ce"
		Me.ce.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ce.Size = New System.Drawing.Size(38, 34)
		Me.ce.TabIndex = 85
		Me.ce.Text = " 58    Ce"
		Me.ce.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'la
		'
		Me.la.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.la.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.la.Cursor = System.Windows.Forms.Cursors.Default
		Me.la.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.la.ForeColor = System.Drawing.SystemColors.ControlText
		Me.la.Location = New System.Drawing.Point(128, 285)
		Me.la.Name = "la"
		Me.la.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.la.Size = New System.Drawing.Size(37, 34)
		Me.la.TabIndex = 84
		Me.la.Text = " 57    La"
		Me.la.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'rn
		'
		Me.rn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.rn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.rn.Cursor = System.Windows.Forms.Cursors.Default
		Me.rn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rn.Location = New System.Drawing.Point(630, 198)
		Me.rn.Name = "rn"
		Me.rn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rn.Size = New System.Drawing.Size(38, 34)
		Me.rn.TabIndex = 83
		Me.rn.Text = "86    Rn"
		Me.rn.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'at
		'
		Me.at.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.at.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.at.Cursor = System.Windows.Forms.Cursors.Default
		Me.at.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.at.ForeColor = System.Drawing.SystemColors.ControlText
		Me.at.Location = New System.Drawing.Point(594, 198)
		Me.at.Name = "at"
		Me.at.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.at.Size = New System.Drawing.Size(39, 34)
		Me.at.TabIndex = 82
		Me.at.Text = " 85    At"
		Me.at.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'xe
		'
		Me.xe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.xe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.xe.Cursor = System.Windows.Forms.Cursors.Default
		Me.xe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.xe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.xe.Location = New System.Drawing.Point(630, 166)
		Me.xe.Name = "xe"
		Me.xe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.xe.Size = New System.Drawing.Size(38, 34)
		Me.xe.TabIndex = 81
		Me.xe.Text = " 54    Xe"
		Me.xe.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'l
		'
		Me.l.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.l.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.l.Cursor = System.Windows.Forms.Cursors.Default
		Me.l.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.l.ForeColor = System.Drawing.SystemColors.ControlText
		Me.l.Location = New System.Drawing.Point(594, 166)
		Me.l.Name = "l"
		Me.l.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.l.Size = New System.Drawing.Size(38, 34)
		Me.l.TabIndex = 80
		Me.l.Text = " 53    I"
		Me.l.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'kr
		'
		Me.kr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.kr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.kr.Cursor = System.Windows.Forms.Cursors.Default
		Me.kr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.kr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kr.Location = New System.Drawing.Point(630, 134)
		Me.kr.Name = "kr"
		Me.kr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kr.Size = New System.Drawing.Size(38, 33)
		Me.kr.TabIndex = 79
		Me.kr.Text = " 36    Kr"
		Me.kr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'br
		'
		Me.br.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.br.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.br.Cursor = System.Windows.Forms.Cursors.Default
		Me.br.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.br.ForeColor = System.Drawing.SystemColors.ControlText
		Me.br.Location = New System.Drawing.Point(594, 134)
		Me.br.Name = "br"
		Me.br.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.br.Size = New System.Drawing.Size(39, 33)
		Me.br.TabIndex = 78
		Me.br.Text = "35    Br"
		Me.br.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ar
		'
		Me.ar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ar.Cursor = System.Windows.Forms.Cursors.Default
		Me.ar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ar.Location = New System.Drawing.Point(630, 102)
		Me.ar.Name = "ar"
		Me.ar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ar.Size = New System.Drawing.Size(39, 33)
		Me.ar.TabIndex = 77
		Me.ar.Text = "18    Ar"
		Me.ar.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cl
		'
		Me.cl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.cl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cl.Cursor = System.Windows.Forms.Cursors.Default
		Me.cl.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cl.Location = New System.Drawing.Point(594, 102)
		Me.cl.Name = "cl"
		Me.cl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cl.Size = New System.Drawing.Size(39, 33)
		Me.cl.TabIndex = 76
		Me.cl.Text = " 17    CI"
		Me.cl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ne
		'
		Me.ne.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ne.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ne.Cursor = System.Windows.Forms.Cursors.Default
		Me.ne.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ne.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ne.Location = New System.Drawing.Point(630, 70)
		Me.ne.Name = "ne"
		Me.ne.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ne.Size = New System.Drawing.Size(38, 33)
		Me.ne.TabIndex = 75
		Me.ne.Text = "10    Ne"
		Me.ne.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'f
		'
		Me.f.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.f.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.f.Cursor = System.Windows.Forms.Cursors.Default
		Me.f.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.f.ForeColor = System.Drawing.SystemColors.ControlText
		Me.f.Location = New System.Drawing.Point(594, 70)
		Me.f.Name = "f"
		Me.f.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.f.Size = New System.Drawing.Size(38, 33)
		Me.f.TabIndex = 74
		Me.f.Text = "  9    F"
		Me.f.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'po
		'
		Me.po.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.po.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.po.Cursor = System.Windows.Forms.Cursors.Default
		Me.po.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.po.ForeColor = System.Drawing.SystemColors.ControlText
		Me.po.Location = New System.Drawing.Point(558, 198)
		Me.po.Name = "po"
		Me.po.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.po.Size = New System.Drawing.Size(38, 34)
		Me.po.TabIndex = 72
		Me.po.Text = " 84    Po"
		Me.po.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'bi
		'
		Me.bi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.bi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.bi.Cursor = System.Windows.Forms.Cursors.Default
		Me.bi.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bi.Location = New System.Drawing.Point(522, 198)
		Me.bi.Name = "bi"
		Me.bi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bi.Size = New System.Drawing.Size(38, 34)
		Me.bi.TabIndex = 71
		Me.bi.Text = " 83    Bi"
		Me.bi.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'te
		'
		Me.te.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.te.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.te.Cursor = System.Windows.Forms.Cursors.Default
		Me.te.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.te.ForeColor = System.Drawing.SystemColors.ControlText
		Me.te.Location = New System.Drawing.Point(558, 166)
		Me.te.Name = "te"
		Me.te.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.te.Size = New System.Drawing.Size(38, 34)
		Me.te.TabIndex = 70
		Me.te.Text = " 52    Te"
		Me.te.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'sb
		'
		Me.sb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.sb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.sb.Cursor = System.Windows.Forms.Cursors.Default
		Me.sb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sb.Location = New System.Drawing.Point(522, 166)
		Me.sb.Name = "sb"
		Me.sb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sb.Size = New System.Drawing.Size(38, 34)
		Me.sb.TabIndex = 69
		Me.sb.Text = "51    Sb"
		Me.sb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'se
		'
		Me.se.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.se.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.se.Cursor = System.Windows.Forms.Cursors.Default
		Me.se.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.se.ForeColor = System.Drawing.SystemColors.ControlText
		Me.se.Location = New System.Drawing.Point(558, 134)
		Me.se.Name = "se"
		Me.se.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.se.Size = New System.Drawing.Size(38, 33)
		Me.se.TabIndex = 68
		Me.se.Text = " 34    Se"
		Me.se.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'as_Renamed
		'
		Me.as_Renamed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.as_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.as_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.as_Renamed.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.as_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.as_Renamed.Location = New System.Drawing.Point(522, 134)
		Me.as_Renamed.Name = "as_Renamed"
		Me.as_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.as_Renamed.Size = New System.Drawing.Size(39, 33)
		Me.as_Renamed.TabIndex = 67
		Me.as_Renamed.Text = "33    As"
		Me.as_Renamed.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		's
		'
		Me.s.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.s.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.s.Cursor = System.Windows.Forms.Cursors.Default
		Me.s.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s.Location = New System.Drawing.Point(558, 102)
		Me.s.Name = "s"
		Me.s.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s.Size = New System.Drawing.Size(39, 33)
		Me.s.TabIndex = 66
		Me.s.Text = "16    S"
		Me.s.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'p
		'
		Me.p.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.p.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.p.Cursor = System.Windows.Forms.Cursors.Default
		Me.p.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.p.ForeColor = System.Drawing.SystemColors.ControlText
		Me.p.Location = New System.Drawing.Point(522, 102)
		Me.p.Name = "p"
		Me.p.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.p.Size = New System.Drawing.Size(38, 33)
		Me.p.TabIndex = 65
		Me.p.Text = "15    P"
		Me.p.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'o
		'
		Me.o.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.o.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.o.Cursor = System.Windows.Forms.Cursors.Default
		Me.o.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.o.ForeColor = System.Drawing.SystemColors.ControlText
		Me.o.Location = New System.Drawing.Point(558, 70)
		Me.o.Name = "o"
		Me.o.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.o.Size = New System.Drawing.Size(39, 33)
		Me.o.TabIndex = 64
		Me.o.Text = "   8     O"
		Me.o.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'n
		'
		Me.n.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.n.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.n.Cursor = System.Windows.Forms.Cursors.Default
		Me.n.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.n.ForeColor = System.Drawing.SystemColors.ControlText
		Me.n.Location = New System.Drawing.Point(522, 70)
		Me.n.Name = "n"
		Me.n.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.n.Size = New System.Drawing.Size(38, 33)
		Me.n.TabIndex = 63
		Me.n.Text = "  7    N"
		Me.n.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pb
		'
		Me.pb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pb.Cursor = System.Windows.Forms.Cursors.Default
		Me.pb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pb.Location = New System.Drawing.Point(486, 198)
		Me.pb.Name = "pb"
		Me.pb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pb.Size = New System.Drawing.Size(39, 34)
		Me.pb.TabIndex = 62
		Me.pb.Text = "82    Pb"
		Me.pb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'sn
		'
		Me.sn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.sn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.sn.Cursor = System.Windows.Forms.Cursors.Default
		Me.sn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sn.Location = New System.Drawing.Point(486, 166)
		Me.sn.Name = "sn"
		Me.sn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sn.Size = New System.Drawing.Size(38, 34)
		Me.sn.TabIndex = 60
		Me.sn.Text = " 50    Sn"
		Me.sn.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'tI
		'
		Me.tI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.tI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.tI.Cursor = System.Windows.Forms.Cursors.Default
		Me.tI.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tI.Location = New System.Drawing.Point(450, 198)
		Me.tI.Name = "tI"
		Me.tI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tI.Size = New System.Drawing.Size(39, 34)
		Me.tI.TabIndex = 59
		Me.tI.Text = " 81    TI"
		Me.tI.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ge
		'
		Me.ge.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ge.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ge.Cursor = System.Windows.Forms.Cursors.Default
		Me.ge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ge.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ge.Location = New System.Drawing.Point(486, 134)
		Me.ge.Name = "ge"
		Me.ge.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ge.Size = New System.Drawing.Size(38, 33)
		Me.ge.TabIndex = 58
		Me.ge.Text = " 32    Ge"
		Me.ge.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'In_Renamed
		'
		Me.In_Renamed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.In_Renamed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.In_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.In_Renamed.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.In_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.In_Renamed.Location = New System.Drawing.Point(450, 166)
		Me.In_Renamed.Name = "In_Renamed"
		Me.In_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.In_Renamed.Size = New System.Drawing.Size(38, 34)
		Me.In_Renamed.TabIndex = 57
		Me.In_Renamed.Text = "49    In"
		Me.In_Renamed.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'si
		'
		Me.si.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.si.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.si.Cursor = System.Windows.Forms.Cursors.Default
		Me.si.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.si.ForeColor = System.Drawing.SystemColors.ControlText
		Me.si.Location = New System.Drawing.Point(486, 102)
		Me.si.Name = "si"
		Me.si.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.si.Size = New System.Drawing.Size(39, 33)
		Me.si.TabIndex = 56
		Me.si.Text = "14    Si"
		Me.si.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ga
		'
		Me.ga.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ga.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ga.Cursor = System.Windows.Forms.Cursors.Default
		Me.ga.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ga.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ga.Location = New System.Drawing.Point(450, 134)
		Me.ga.Name = "ga"
		Me.ga.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ga.Size = New System.Drawing.Size(38, 33)
		Me.ga.TabIndex = 55
		Me.ga.Text = " 31    Ga"
		Me.ga.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'c
		'
		Me.c.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.c.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.c.Cursor = System.Windows.Forms.Cursors.Default
		Me.c.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.c.ForeColor = System.Drawing.SystemColors.ControlText
		Me.c.Location = New System.Drawing.Point(486, 70)
		Me.c.Name = "c"
		Me.c.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.c.Size = New System.Drawing.Size(38, 33)
		Me.c.TabIndex = 54
		Me.c.Text = "  6    C"
		Me.c.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'aI
		'
		Me.aI.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.aI.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.aI.Cursor = System.Windows.Forms.Cursors.Default
		Me.aI.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.aI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.aI.Location = New System.Drawing.Point(450, 102)
		Me.aI.Name = "aI"
		Me.aI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.aI.Size = New System.Drawing.Size(39, 33)
		Me.aI.TabIndex = 53
		Me.aI.Text = "13   AI"
		Me.aI.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fr
		'
		Me.fr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.fr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.fr.Cursor = System.Windows.Forms.Cursors.Default
		Me.fr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fr.Location = New System.Drawing.Point(18, 230)
		Me.fr.Name = "fr"
		Me.fr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fr.Size = New System.Drawing.Size(38, 34)
		Me.fr.TabIndex = 52
		Me.fr.Text = " 87    Fr"
		Me.fr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'une
		'
		Me.une.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.une.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.une.Cursor = System.Windows.Forms.Cursors.Default
		Me.une.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.une.ForeColor = System.Drawing.SystemColors.ControlText
		Me.une.Location = New System.Drawing.Point(307, 230)
		Me.une.Name = "une"
		Me.une.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.une.Size = New System.Drawing.Size(36, 34)
		Me.une.TabIndex = 51
		Me.une.Text = "  109   Mt"
		'
		'uno
		'
		Me.uno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uno.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uno.Cursor = System.Windows.Forms.Cursors.Default
		Me.uno.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uno.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uno.Location = New System.Drawing.Point(272, 229)
		Me.uno.Name = "uno"
		Me.uno.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uno.Size = New System.Drawing.Size(38, 35)
		Me.uno.TabIndex = 50
		Me.uno.Text = "  108   Hs"
		'
		'hg
		'
		Me.hg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.hg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.hg.Cursor = System.Windows.Forms.Cursors.Default
		Me.hg.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hg.Location = New System.Drawing.Point(414, 198)
		Me.hg.Name = "hg"
		Me.hg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hg.Size = New System.Drawing.Size(39, 34)
		Me.hg.TabIndex = 49
		Me.hg.Text = "80    Hg"
		Me.hg.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'au
		'
		Me.au.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.au.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.au.Cursor = System.Windows.Forms.Cursors.Default
		Me.au.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.au.ForeColor = System.Drawing.SystemColors.ControlText
		Me.au.Location = New System.Drawing.Point(378, 198)
		Me.au.Name = "au"
		Me.au.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.au.Size = New System.Drawing.Size(39, 34)
		Me.au.TabIndex = 48
		Me.au.Text = "79    Au"
		Me.au.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cd
		'
		Me.cd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cd.Location = New System.Drawing.Point(414, 166)
		Me.cd.Name = "cd"
		Me.cd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cd.Size = New System.Drawing.Size(38, 34)
		Me.cd.TabIndex = 47
		Me.cd.Text = "48    Cd"
		Me.cd.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ag
		'
		Me.ag.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ag.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ag.Cursor = System.Windows.Forms.Cursors.Default
		Me.ag.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ag.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ag.Location = New System.Drawing.Point(378, 166)
		Me.ag.Name = "ag"
		Me.ag.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ag.Size = New System.Drawing.Size(38, 34)
		Me.ag.TabIndex = 46
		Me.ag.Text = "47    Ag"
		Me.ag.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'zn
		'
		Me.zn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.zn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.zn.Cursor = System.Windows.Forms.Cursors.Default
		Me.zn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.zn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.zn.Location = New System.Drawing.Point(414, 134)
		Me.zn.Name = "zn"
		Me.zn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.zn.Size = New System.Drawing.Size(38, 34)
		Me.zn.TabIndex = 45
		Me.zn.Text = "30    Zn"
		Me.zn.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cu
		'
		Me.cu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cu.Cursor = System.Windows.Forms.Cursors.Default
		Me.cu.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cu.Location = New System.Drawing.Point(378, 134)
		Me.cu.Name = "cu"
		Me.cu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cu.Size = New System.Drawing.Size(38, 34)
		Me.cu.TabIndex = 44
		Me.cu.Text = "29    Cu"
		Me.cu.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'uns
		'
		Me.uns.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.uns.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.uns.Cursor = System.Windows.Forms.Cursors.Default
		Me.uns.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uns.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uns.Location = New System.Drawing.Point(235, 230)
		Me.uns.Name = "uns"
		Me.uns.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uns.Size = New System.Drawing.Size(37, 34)
		Me.uns.TabIndex = 43
		Me.uns.Text = "  107  Bh"
		'
		'unh
		'
		Me.unh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.unh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.unh.Cursor = System.Windows.Forms.Cursors.Default
		Me.unh.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unh.Location = New System.Drawing.Point(199, 230)
		Me.unh.Name = "unh"
		Me.unh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unh.Size = New System.Drawing.Size(37, 34)
		Me.unh.TabIndex = 42
		Me.unh.Text = "  106 Sg"
		'
		'pt
		'
		Me.pt.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pt.Cursor = System.Windows.Forms.Cursors.Default
		Me.pt.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pt.Location = New System.Drawing.Point(342, 198)
		Me.pt.Name = "pt"
		Me.pt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pt.Size = New System.Drawing.Size(39, 34)
		Me.pt.TabIndex = 41
		Me.pt.Text = " 78    Pt"
		Me.pt.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ir
		'
		Me.ir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ir.Cursor = System.Windows.Forms.Cursors.Default
		Me.ir.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ir.Location = New System.Drawing.Point(306, 198)
		Me.ir.Name = "ir"
		Me.ir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ir.Size = New System.Drawing.Size(38, 34)
		Me.ir.TabIndex = 40
		Me.ir.Text = " 77    Ir"
		Me.ir.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'pd
		'
		Me.pd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.pd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pd.Cursor = System.Windows.Forms.Cursors.Default
		Me.pd.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pd.Location = New System.Drawing.Point(342, 166)
		Me.pd.Name = "pd"
		Me.pd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pd.Size = New System.Drawing.Size(39, 34)
		Me.pd.TabIndex = 39
		Me.pd.Text = " 46    Pd"
		Me.pd.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'rh
		'
		Me.rh.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.rh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.rh.Cursor = System.Windows.Forms.Cursors.Default
		Me.rh.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rh.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rh.Location = New System.Drawing.Point(306, 166)
		Me.rh.Name = "rh"
		Me.rh.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rh.Size = New System.Drawing.Size(39, 34)
		Me.rh.TabIndex = 38
		Me.rh.Text = " 45    Rh"
		Me.rh.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ni
		'
		Me.ni.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ni.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ni.Cursor = System.Windows.Forms.Cursors.Default
		Me.ni.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ni.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ni.Location = New System.Drawing.Point(342, 134)
		Me.ni.Name = "ni"
		Me.ni.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ni.Size = New System.Drawing.Size(38, 33)
		Me.ni.TabIndex = 37
		Me.ni.Text = " 28    Ni"
		Me.ni.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'co
		'
		Me.co.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.co.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.co.Cursor = System.Windows.Forms.Cursors.Default
		Me.co.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.co.ForeColor = System.Drawing.SystemColors.ControlText
		Me.co.Location = New System.Drawing.Point(306, 134)
		Me.co.Name = "co"
		Me.co.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.co.Size = New System.Drawing.Size(39, 33)
		Me.co.TabIndex = 36
		Me.co.Text = " 27    Co"
		Me.co.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'unp
		'
		Me.unp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.unp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.unp.Cursor = System.Windows.Forms.Cursors.Default
		Me.unp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unp.Location = New System.Drawing.Point(162, 230)
		Me.unp.Name = "unp"
		Me.unp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unp.Size = New System.Drawing.Size(39, 34)
		Me.unp.TabIndex = 35
		Me.unp.Text = "  105 Db"
		'
		'os
		'
		Me.os.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.os.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.os.Cursor = System.Windows.Forms.Cursors.Default
		Me.os.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.os.ForeColor = System.Drawing.SystemColors.ControlText
		Me.os.Location = New System.Drawing.Point(270, 198)
		Me.os.Name = "os"
		Me.os.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.os.Size = New System.Drawing.Size(39, 34)
		Me.os.TabIndex = 33
		Me.os.Text = " 76    Os"
		Me.os.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		're
		'
		Me.re.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.re.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.re.Cursor = System.Windows.Forms.Cursors.Default
		Me.re.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.re.ForeColor = System.Drawing.SystemColors.ControlText
		Me.re.Location = New System.Drawing.Point(234, 198)
		Me.re.Name = "re"
		Me.re.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.re.Size = New System.Drawing.Size(38, 34)
		Me.re.TabIndex = 32
		Me.re.Text = " 75    Re"
		Me.re.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ru
		'
		Me.ru.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ru.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ru.Cursor = System.Windows.Forms.Cursors.Default
		Me.ru.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ru.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ru.Location = New System.Drawing.Point(270, 166)
		Me.ru.Name = "ru"
		Me.ru.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ru.Size = New System.Drawing.Size(39, 34)
		Me.ru.TabIndex = 31
		Me.ru.Text = "  44    Ru"
		Me.ru.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'tc
		'
		Me.tc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.tc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.tc.Cursor = System.Windows.Forms.Cursors.Default
		Me.tc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.tc.Location = New System.Drawing.Point(233, 166)
		Me.tc.Name = "tc"
		Me.tc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tc.Size = New System.Drawing.Size(39, 34)
		Me.tc.TabIndex = 30
		Me.tc.Text = " 43    Tc"
		Me.tc.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'fe
		'
		Me.fe.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.fe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.fe.Cursor = System.Windows.Forms.Cursors.Default
		Me.fe.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fe.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fe.Location = New System.Drawing.Point(270, 134)
		Me.fe.Name = "fe"
		Me.fe.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fe.Size = New System.Drawing.Size(38, 34)
		Me.fe.TabIndex = 29
		Me.fe.Text = " 26    Fe"
		Me.fe.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mn
		'
		Me.mn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.mn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.mn.Cursor = System.Windows.Forms.Cursors.Default
		Me.mn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mn.Location = New System.Drawing.Point(234, 134)
		Me.mn.Name = "mn"
		Me.mn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mn.Size = New System.Drawing.Size(38, 33)
		Me.mn.TabIndex = 28
		Me.mn.Text = " 25    Mn"
		Me.mn.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'w
		'
		Me.w.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.w.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.w.Cursor = System.Windows.Forms.Cursors.Default
		Me.w.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.w.ForeColor = System.Drawing.SystemColors.ControlText
		Me.w.Location = New System.Drawing.Point(198, 198)
		Me.w.Name = "w"
		Me.w.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.w.Size = New System.Drawing.Size(39, 34)
		Me.w.TabIndex = 25
		Me.w.Text = " 74    W"
		Me.w.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ta
		'
		Me.ta.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ta.Cursor = System.Windows.Forms.Cursors.Default
		Me.ta.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ta.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ta.Location = New System.Drawing.Point(162, 198)
		Me.ta.Name = "ta"
		Me.ta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ta.Size = New System.Drawing.Size(39, 34)
		Me.ta.TabIndex = 24
		Me.ta.Text = " 73    Ta"
		Me.ta.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mo
		'
		Me.mo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.mo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.mo.Cursor = System.Windows.Forms.Cursors.Default
		Me.mo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mo.Location = New System.Drawing.Point(198, 166)
		Me.mo.Name = "mo"
		Me.mo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mo.Size = New System.Drawing.Size(39, 34)
		Me.mo.TabIndex = 23
		Me.mo.Text = "42    Mo"
		Me.mo.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'nb
		'
		Me.nb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.nb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.nb.Cursor = System.Windows.Forms.Cursors.Default
		Me.nb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nb.Location = New System.Drawing.Point(162, 166)
		Me.nb.Name = "nb"
		Me.nb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nb.Size = New System.Drawing.Size(38, 34)
		Me.nb.TabIndex = 22
		Me.nb.Text = "41  Nb"
		Me.nb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cr
		'
		Me.cr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cr.Location = New System.Drawing.Point(198, 134)
		Me.cr.Name = "cr"
		Me.cr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cr.Size = New System.Drawing.Size(38, 33)
		Me.cr.TabIndex = 21
		Me.cr.Text = " 24    Cr"
		Me.cr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'v
		'
		Me.v.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.v.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.v.Cursor = System.Windows.Forms.Cursors.Default
		Me.v.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.v.ForeColor = System.Drawing.SystemColors.ControlText
		Me.v.Location = New System.Drawing.Point(162, 134)
		Me.v.Name = "v"
		Me.v.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.v.Size = New System.Drawing.Size(38, 33)
		Me.v.TabIndex = 20
		Me.v.Text = " 23    V"
		Me.v.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'unq
		'
		Me.unq.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.unq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.unq.Cursor = System.Windows.Forms.Cursors.Default
		Me.unq.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unq.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unq.Location = New System.Drawing.Point(127, 231)
		Me.unq.Name = "unq"
		Me.unq.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unq.Size = New System.Drawing.Size(38, 34)
		Me.unq.TabIndex = 19
		Me.unq.Text = "  104  Rf"
		'
		'act
		'
		Me.act.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.act.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.act.Cursor = System.Windows.Forms.Cursors.Default
		Me.act.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.act.ForeColor = System.Drawing.SystemColors.ControlText
		Me.act.Location = New System.Drawing.Point(90, 230)
		Me.act.Name = "act"
		Me.act.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.act.Size = New System.Drawing.Size(38, 35)
		Me.act.TabIndex = 18
		Me.act.Text = "89 -103"
		Me.act.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'hf
		'
		Me.hf.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.hf.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.hf.Cursor = System.Windows.Forms.Cursors.Default
		Me.hf.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hf.Location = New System.Drawing.Point(126, 198)
		Me.hf.Name = "hf"
		Me.hf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hf.Size = New System.Drawing.Size(38, 34)
		Me.hf.TabIndex = 17
		Me.hf.Text = "72    Hf"
		Me.hf.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lan
		'
		Me.lan.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lan.Cursor = System.Windows.Forms.Cursors.Default
		Me.lan.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lan.Location = New System.Drawing.Point(90, 198)
		Me.lan.Name = "lan"
		Me.lan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lan.Size = New System.Drawing.Size(39, 34)
		Me.lan.TabIndex = 16
		Me.lan.Text = "    57-71"
		Me.lan.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'zr
		'
		Me.zr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.zr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.zr.Cursor = System.Windows.Forms.Cursors.Default
		Me.zr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.zr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.zr.Location = New System.Drawing.Point(126, 166)
		Me.zr.Name = "zr"
		Me.zr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.zr.Size = New System.Drawing.Size(38, 34)
		Me.zr.TabIndex = 15
		Me.zr.Text = " 40    Zr"
		Me.zr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'y
		'
		Me.y.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.y.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.y.Cursor = System.Windows.Forms.Cursors.Default
		Me.y.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.y.ForeColor = System.Drawing.SystemColors.ControlText
		Me.y.Location = New System.Drawing.Point(90, 166)
		Me.y.Name = "y"
		Me.y.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.y.Size = New System.Drawing.Size(38, 34)
		Me.y.TabIndex = 14
		Me.y.Text = " 39    Y"
		Me.y.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ti1
		'
		Me.ti1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ti1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ti1.Cursor = System.Windows.Forms.Cursors.Default
		Me.ti1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ti1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ti1.Location = New System.Drawing.Point(126, 134)
		Me.ti1.Name = "ti1"
		Me.ti1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ti1.Size = New System.Drawing.Size(39, 34)
		Me.ti1.TabIndex = 13
		Me.ti1.Text = " 22    Ti"
		Me.ti1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'sc
		'
		Me.sc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.sc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.sc.Cursor = System.Windows.Forms.Cursors.Default
		Me.sc.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sc.Location = New System.Drawing.Point(90, 134)
		Me.sc.Name = "sc"
		Me.sc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sc.Size = New System.Drawing.Size(38, 33)
		Me.sc.TabIndex = 12
		Me.sc.Text = " 21    Sc"
		Me.sc.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ra
		'
		Me.ra.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ra.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ra.Cursor = System.Windows.Forms.Cursors.Default
		Me.ra.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ra.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ra.Location = New System.Drawing.Point(54, 231)
		Me.ra.Name = "ra"
		Me.ra.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ra.Size = New System.Drawing.Size(38, 34)
		Me.ra.TabIndex = 11
		Me.ra.Text = " 88    Ra"
		Me.ra.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'b
		'
		Me.b.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.b.Cursor = System.Windows.Forms.Cursors.Default
		Me.b.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.b.ForeColor = System.Drawing.SystemColors.ControlText
		Me.b.Location = New System.Drawing.Point(450, 70)
		Me.b.Name = "b"
		Me.b.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.b.Size = New System.Drawing.Size(38, 33)
		Me.b.TabIndex = 10
		Me.b.Text = " 5     B"
		Me.b.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ba
		'
		Me.ba.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ba.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ba.Cursor = System.Windows.Forms.Cursors.Default
		Me.ba.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ba.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ba.Location = New System.Drawing.Point(54, 198)
		Me.ba.Name = "ba"
		Me.ba.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ba.Size = New System.Drawing.Size(38, 34)
		Me.ba.TabIndex = 9
		Me.ba.Text = "56    Ba"
		Me.ba.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cs
		'
		Me.cs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.cs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cs.Cursor = System.Windows.Forms.Cursors.Default
		Me.cs.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cs.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cs.Location = New System.Drawing.Point(18, 198)
		Me.cs.Name = "cs"
		Me.cs.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cs.Size = New System.Drawing.Size(38, 34)
		Me.cs.TabIndex = 8
		Me.cs.Text = "55    Cs"
		Me.cs.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'sr
		'
		Me.sr.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.sr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.sr.Cursor = System.Windows.Forms.Cursors.Default
		Me.sr.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sr.Location = New System.Drawing.Point(54, 166)
		Me.sr.Name = "sr"
		Me.sr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sr.Size = New System.Drawing.Size(39, 34)
		Me.sr.TabIndex = 7
		Me.sr.Text = "38    Sr"
		Me.sr.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'rb
		'
		Me.rb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.rb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.rb.Cursor = System.Windows.Forms.Cursors.Default
		Me.rb.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rb.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rb.Location = New System.Drawing.Point(18, 166)
		Me.rb.Name = "rb"
		Me.rb.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rb.Size = New System.Drawing.Size(38, 34)
		Me.rb.TabIndex = 6
		Me.rb.Text = " 37    Rb"
		Me.rb.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ca
		'
		Me.ca.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.ca.Cursor = System.Windows.Forms.Cursors.Default
		Me.ca.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ca.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ca.Location = New System.Drawing.Point(54, 134)
		Me.ca.Name = "ca"
		Me.ca.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ca.Size = New System.Drawing.Size(38, 33)
		Me.ca.TabIndex = 5
		Me.ca.Text = " 20    Ca"
		Me.ca.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'k
		'
		Me.k.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.k.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.k.Cursor = System.Windows.Forms.Cursors.Default
		Me.k.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.k.ForeColor = System.Drawing.SystemColors.ControlText
		Me.k.Location = New System.Drawing.Point(18, 134)
		Me.k.Name = "k"
		Me.k.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.k.Size = New System.Drawing.Size(38, 33)
		Me.k.TabIndex = 4
		Me.k.Text = "19    K"
		Me.k.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'mg
		'
		Me.mg.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.mg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.mg.Cursor = System.Windows.Forms.Cursors.Default
		Me.mg.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mg.Location = New System.Drawing.Point(54, 102)
		Me.mg.Name = "mg"
		Me.mg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mg.Size = New System.Drawing.Size(36, 34)
		Me.mg.TabIndex = 3
		Me.mg.Text = " 12    Mg"
		Me.mg.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'na
		'
		Me.na.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.na.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.na.Cursor = System.Windows.Forms.Cursors.Default
		Me.na.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.na.ForeColor = System.Drawing.SystemColors.ControlText
		Me.na.Location = New System.Drawing.Point(18, 102)
		Me.na.Name = "na"
		Me.na.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.na.Size = New System.Drawing.Size(39, 33)
		Me.na.TabIndex = 2
		Me.na.Text = " 11     Na"
		Me.na.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'be
		'
		Me.be.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.be.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.be.Cursor = System.Windows.Forms.Cursors.Default
		Me.be.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.be.ForeColor = System.Drawing.SystemColors.ControlText
		Me.be.Location = New System.Drawing.Point(54, 70)
		Me.be.Name = "be"
		Me.be.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.be.Size = New System.Drawing.Size(34, 33)
		Me.be.TabIndex = 1
		Me.be.Text = " 4    Be"
		Me.be.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'li
		'
		Me.li.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.li.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.li.Cursor = System.Windows.Forms.Cursors.Default
		Me.li.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.li.ForeColor = System.Drawing.SystemColors.ControlText
		Me.li.Location = New System.Drawing.Point(18, 70)
		Me.li.Name = "li"
		Me.li.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.li.Size = New System.Drawing.Size(38, 33)
		Me.li.TabIndex = 0
		Me.li.Text = " 3     Li"
		Me.li.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label2
		'
		Me.Label2.ForeColor = System.Drawing.Color.Red
		Me.Label2.Location = New System.Drawing.Point(11, 356)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(609, 36)
		Me.Label2.TabIndex = 169
		Me.Label2.Text = "Click, right mouse click, on any elemt to reveal its properties and electronic co" & _
		"nfiguration."
		'
		'periodic
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(696, 400)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.ptexit)
		Me.Controls.Add(Me.uub)
		Me.Controls.Add(Me.unn)
		Me.Controls.Add(Me.uun)
		Me.Controls.Add(Me.Totalmw)
		Me.Controls.Add(Me.tmw)
		Me.Controls.Add(Me.Label15)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Line16)
		Me.Controls.Add(Me.Line15)
		Me.Controls.Add(Me.Line14)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Line13)
		Me.Controls.Add(Me.Line12)
		Me.Controls.Add(Me.Line11)
		Me.Controls.Add(Me.Line10)
		Me.Controls.Add(Me.Line9)
		Me.Controls.Add(Me.Line8)
		Me.Controls.Add(Me.Line7)
		Me.Controls.Add(Me.Line6)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me.Line3)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me._Label121_13)
		Me.Controls.Add(Me._Label121_12)
		Me.Controls.Add(Me._Label121_11)
		Me.Controls.Add(Me._Label121_10)
		Me.Controls.Add(Me._Label121_9)
		Me.Controls.Add(Me._Label121_8)
		Me.Controls.Add(Me._Label121_7)
		Me.Controls.Add(Me._Label121_6)
		Me.Controls.Add(Me._Label121_5)
		Me.Controls.Add(Me._Label121_4)
		Me.Controls.Add(Me._Label121_3)
		Me.Controls.Add(Me._Label121_2)
		Me.Controls.Add(Me._Label121_1)
		Me.Controls.Add(Me.Label129)
		Me.Controls.Add(Me.Label128)
		Me.Controls.Add(Me.Label127)
		Me.Controls.Add(Me.Label126)
		Me.Controls.Add(Me.Label125)
		Me.Controls.Add(Me.Label124)
		Me.Controls.Add(Me.Label123)
		Me.Controls.Add(Me.Label122)
		Me.Controls.Add(Me._Label121_0)
		Me.Controls.Add(Me.he)
		Me.Controls.Add(Me.H)
		Me.Controls.Add(Me.lr)
		Me.Controls.Add(Me.lu)
		Me.Controls.Add(Me.no)
		Me.Controls.Add(Me.md)
		Me.Controls.Add(Me.yb)
		Me.Controls.Add(Me.tm)
		Me.Controls.Add(Me.ac)
		Me.Controls.Add(Me.fm)
		Me.Controls.Add(Me.es1)
		Me.Controls.Add(Me.er)
		Me.Controls.Add(Me.ho)
		Me.Controls.Add(Me.cf)
		Me.Controls.Add(Me.bk)
		Me.Controls.Add(Me.dy)
		Me.Controls.Add(Me.tb)
		Me.Controls.Add(Me.cm)
		Me.Controls.Add(Me.am)
		Me.Controls.Add(Me.gd)
		Me.Controls.Add(Me.eu)
		Me.Controls.Add(Me.pu)
		Me.Controls.Add(Me.np)
		Me.Controls.Add(Me.sm)
		Me.Controls.Add(Me.pm)
		Me.Controls.Add(Me.u)
		Me.Controls.Add(Me.pa)
		Me.Controls.Add(Me.Nd)
		Me.Controls.Add(Me.pr)
		Me.Controls.Add(Me.th)
		Me.Controls.Add(Me.ce)
		Me.Controls.Add(Me.la)
		Me.Controls.Add(Me.rn)
		Me.Controls.Add(Me.at)
		Me.Controls.Add(Me.xe)
		Me.Controls.Add(Me.l)
		Me.Controls.Add(Me.kr)
		Me.Controls.Add(Me.br)
		Me.Controls.Add(Me.ar)
		Me.Controls.Add(Me.cl)
		Me.Controls.Add(Me.ne)
		Me.Controls.Add(Me.f)
		Me.Controls.Add(Me.po)
		Me.Controls.Add(Me.bi)
		Me.Controls.Add(Me.te)
		Me.Controls.Add(Me.sb)
		Me.Controls.Add(Me.se)
		Me.Controls.Add(Me.as_Renamed)
		Me.Controls.Add(Me.s)
		Me.Controls.Add(Me.p)
		Me.Controls.Add(Me.o)
		Me.Controls.Add(Me.n)
		Me.Controls.Add(Me.pb)
		Me.Controls.Add(Me.sn)
		Me.Controls.Add(Me.tI)
		Me.Controls.Add(Me.ge)
		Me.Controls.Add(Me.In_Renamed)
		Me.Controls.Add(Me.si)
		Me.Controls.Add(Me.ga)
		Me.Controls.Add(Me.c)
		Me.Controls.Add(Me.aI)
		Me.Controls.Add(Me.fr)
		Me.Controls.Add(Me.une)
		Me.Controls.Add(Me.uno)
		Me.Controls.Add(Me.hg)
		Me.Controls.Add(Me.au)
		Me.Controls.Add(Me.cd)
		Me.Controls.Add(Me.ag)
		Me.Controls.Add(Me.zn)
		Me.Controls.Add(Me.cu)
		Me.Controls.Add(Me.uns)
		Me.Controls.Add(Me.unh)
		Me.Controls.Add(Me.pt)
		Me.Controls.Add(Me.ir)
		Me.Controls.Add(Me.pd)
		Me.Controls.Add(Me.rh)
		Me.Controls.Add(Me.ni)
		Me.Controls.Add(Me.co)
		Me.Controls.Add(Me.unp)
		Me.Controls.Add(Me.os)
		Me.Controls.Add(Me.re)
		Me.Controls.Add(Me.ru)
		Me.Controls.Add(Me.tc)
		Me.Controls.Add(Me.fe)
		Me.Controls.Add(Me.mn)
		Me.Controls.Add(Me.w)
		Me.Controls.Add(Me.ta)
		Me.Controls.Add(Me.mo)
		Me.Controls.Add(Me.nb)
		Me.Controls.Add(Me.cr)
		Me.Controls.Add(Me.v)
		Me.Controls.Add(Me.unq)
		Me.Controls.Add(Me.act)
		Me.Controls.Add(Me.hf)
		Me.Controls.Add(Me.lan)
		Me.Controls.Add(Me.zr)
		Me.Controls.Add(Me.y)
		Me.Controls.Add(Me.ti1)
		Me.Controls.Add(Me.sc)
		Me.Controls.Add(Me.ra)
		Me.Controls.Add(Me.b)
		Me.Controls.Add(Me.ba)
		Me.Controls.Add(Me.cs)
		Me.Controls.Add(Me.sr)
		Me.Controls.Add(Me.rb)
		Me.Controls.Add(Me.ca)
		Me.Controls.Add(Me.k)
		Me.Controls.Add(Me.mg)
		Me.Controls.Add(Me.na)
		Me.Controls.Add(Me.be)
		Me.Controls.Add(Me.li)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(177, 185)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "periodic"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Periodic Table   "
		Me.ResumeLayout(False)

	End Sub
#End Region
End Class
