Partial Friend Class Calculator
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Calculator))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.ccpi = New System.Windows.Forms.Button
		Me.sqrt = New System.Windows.Forms.Button
		Me.sqr = New System.Windows.Forms.Button
		Me.ypx = New System.Windows.Forms.Button
		Me.cmd_inv_trig = New System.Windows.Forms.Button
		Me._Operator_6 = New System.Windows.Forms.Button
		Me._Operator_5 = New System.Windows.Forms.Button
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.ttan = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.Command2 = New System.Windows.Forms.Button
		Me.dalton = New System.Windows.Forms.Button
		Me.curie_const = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.bohrcon = New System.Windows.Forms.Button
		Me.rybergcon = New System.Windows.Forms.Button
		Me.volmcon = New System.Windows.Forms.Button
		Me.boltcon = New System.Windows.Forms.Button
		Me.pmeacon = New System.Windows.Forms.Button
		Me.mprocon = New System.Windows.Forms.Button
		Me.remecon = New System.Windows.Forms.Button
		Me.facon = New System.Windows.Forms.Button
		Me.mve = New System.Windows.Forms.Button
		Me.gav = New System.Windows.Forms.Button
		Me.kn = New System.Windows.Forms.Button
		Me.rgas = New System.Windows.Forms.Button
		Me.planke = New System.Windows.Forms.Button
		Me.epson = New System.Windows.Forms.Button
		Me.cme = New System.Windows.Forms.Button
		Me.ce = New System.Windows.Forms.Button
		Me.cav = New System.Windows.Forms.Button
		Me.lght = New System.Windows.Forms.Button
		Me.hy = New System.Windows.Forms.Button
		Me.mo = New System.Windows.Forms.Button
		Me.grav = New System.Windows.Forms.Button
		Me.ccdone = New System.Windows.Forms.Button
		Me.cccos = New System.Windows.Forms.Button
		Me.ccsin = New System.Windows.Forms.Button
		Me.degms = New System.Windows.Forms.PictureBox
		Me.drtan = New System.Windows.Forms.PictureBox
		Me._Number_7 = New System.Windows.Forms.Button
		Me._Number_8 = New System.Windows.Forms.Button
		Me._Number_9 = New System.Windows.Forms.Button
		Me.Cancel = New System.Windows.Forms.Button
		Me.CancelEntry = New System.Windows.Forms.Button
		Me._Number_4 = New System.Windows.Forms.Button
		Me._Number_5 = New System.Windows.Forms.Button
		Me._Number_6 = New System.Windows.Forms.Button
		Me._Operator_1 = New System.Windows.Forms.Button
		Me._Operator_3 = New System.Windows.Forms.Button
		Me._Number_1 = New System.Windows.Forms.Button
		Me._Number_2 = New System.Windows.Forms.Button
		Me._Number_3 = New System.Windows.Forms.Button
		Me._Operator_2 = New System.Windows.Forms.Button
		Me._Operator_0 = New System.Windows.Forms.Button
		Me._Number_0 = New System.Windows.Forms.Button
		Me.Decimal_Renamed = New System.Windows.Forms.Button
		Me._Operator_4 = New System.Windows.Forms.Button
		Me.Label2 = New System.Windows.Forms.Label
		Me.inv = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me.m4lab = New System.Windows.Forms.Label
		Me.m3lab = New System.Windows.Forms.Label
		Me.m2lab = New System.Windows.Forms.Label
		Me.m1lab = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.hyp = New System.Windows.Forms.Label
		Me.itan = New System.Windows.Forms.Label
		Me.nlabel = New System.Windows.Forms.Label
		Me.shlight = New System.Windows.Forms.Label
		Me.lrad = New System.Windows.Forms.Label
		Me.ldeg = New System.Windows.Forms.Label
		Me.lmem = New System.Windows.Forms.Label
		Me.Readout = New System.Windows.Forms.Label
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnumain = New System.Windows.Forms.MenuItem
		Me.mnumode = New System.Windows.Forms.MenuItem
		Me.mnudeg = New System.Windows.Forms.MenuItem
		Me.mnuhyp = New System.Windows.Forms.MenuItem
		Me.mnurad = New System.Windows.Forms.MenuItem
		Me.mnuexp = New System.Windows.Forms.MenuItem
		Me.munhype = New System.Windows.Forms.MenuItem
		Me.mnucopy = New System.Windows.Forms.MenuItem
		Me.mnupaste = New System.Windows.Forms.MenuItem
		Me.mnuhype1 = New System.Windows.Forms.MenuItem
		Me.mnuexit = New System.Windows.Forms.MenuItem
		Me.mnucommands = New System.Windows.Forms.MenuItem
		Me.mnusci = New System.Windows.Forms.MenuItem
		Me.mnusqrt = New System.Windows.Forms.MenuItem
		Me.mnusqr = New System.Windows.Forms.MenuItem
		Me.mnupower = New System.Windows.Forms.MenuItem
		Me.mnuoneon = New System.Windows.Forms.MenuItem
		Me.mnuxfact = New System.Windows.Forms.MenuItem
		Me.mnulog = New System.Windows.Forms.MenuItem
		Me.mnunatlog = New System.Windows.Forms.MenuItem
		Me.mnuexpx = New System.Windows.Forms.MenuItem
		Me.mnupow10 = New System.Windows.Forms.MenuItem
		Me.mnupercent = New System.Windows.Forms.MenuItem
		Me.mnuhyp9 = New System.Windows.Forms.MenuItem
		Me.mnufix = New System.Windows.Forms.MenuItem
		Me.mnusinx = New System.Windows.Forms.MenuItem
		Me.mnucosx1 = New System.Windows.Forms.MenuItem
		Me.mnutan = New System.Windows.Forms.MenuItem
		Me.mnunumbers = New System.Windows.Forms.MenuItem
		Me.mnunumzero = New System.Windows.Forms.MenuItem
		Me.mnunumone = New System.Windows.Forms.MenuItem
		Me.mnunumtwo = New System.Windows.Forms.MenuItem
		Me.mnunumthree = New System.Windows.Forms.MenuItem
		Me.mnunumfour = New System.Windows.Forms.MenuItem
		Me.mnufive = New System.Windows.Forms.MenuItem
		Me.mnunumsix = New System.Windows.Forms.MenuItem
		Me.mnunumseven = New System.Windows.Forms.MenuItem
		Me.mnunumeight = New System.Windows.Forms.MenuItem
		Me.mnunumnine = New System.Windows.Forms.MenuItem
		Me.mnuoperations = New System.Windows.Forms.MenuItem
		Me.mnuplus = New System.Windows.Forms.MenuItem
		Me.mnuminus = New System.Windows.Forms.MenuItem
		Me.mnux = New System.Windows.Forms.MenuItem
		Me.mnudiv = New System.Windows.Forms.MenuItem
		Me.mnuequals = New System.Windows.Forms.MenuItem
		Me.mnumemory = New System.Windows.Forms.MenuItem
		Me.mnumemstore = New System.Windows.Forms.MenuItem
		Me.mnumem1 = New System.Windows.Forms.MenuItem
		Me.mnumem2 = New System.Windows.Forms.MenuItem
		Me.mnumem3 = New System.Windows.Forms.MenuItem
		Me.mnumem4 = New System.Windows.Forms.MenuItem
		Me.mnumemuse = New System.Windows.Forms.MenuItem
		Me.mnurmem1 = New System.Windows.Forms.MenuItem
		Me.mnurmem2 = New System.Windows.Forms.MenuItem
		Me.mnurmem3 = New System.Windows.Forms.MenuItem
		Me.mnurmem4 = New System.Windows.Forms.MenuItem
		Me.mnuconstants = New System.Windows.Forms.MenuItem
		Me.mnuextra = New System.Windows.Forms.MenuItem
		Me.mnumuron = New System.Windows.Forms.MenuItem
		Me.mnuhydrogenatommass = New System.Windows.Forms.MenuItem
		Me.mnudeuterium = New System.Windows.Forms.MenuItem
		Me.mnuhelium = New System.Windows.Forms.MenuItem
		Me.mnuelectcomp = New System.Windows.Forms.MenuItem
		Me.mnuelectron = New System.Windows.Forms.MenuItem
		Me.mnuprotonmag = New System.Windows.Forms.MenuItem
		Me.mnubohr = New System.Windows.Forms.MenuItem
		Me.mnunuclear = New System.Windows.Forms.MenuItem
		Me.mnufar = New System.Windows.Forms.MenuItem
		Me.mnuelem = New System.Windows.Forms.MenuItem
		Me.mnupro = New System.Windows.Forms.MenuItem
		Me.mnuperm = New System.Windows.Forms.MenuItem
		Me.mnubolt = New System.Windows.Forms.MenuItem
		Me.mnumol = New System.Windows.Forms.MenuItem
		Me.mnuryd = New System.Windows.Forms.MenuItem
		Me.mnuato = New System.Windows.Forms.MenuItem
		Me.mnuspeed = New System.Windows.Forms.MenuItem
		Me.mnuavo = New System.Windows.Forms.MenuItem
		Me.mnuele = New System.Windows.Forms.MenuItem
		Me.mnuper = New System.Windows.Forms.MenuItem
		Me.mnugra = New System.Windows.Forms.MenuItem
		Me.mnuuni = New System.Windows.Forms.MenuItem
		Me.mnuste = New System.Windows.Forms.MenuItem
		Me.mnucur = New System.Windows.Forms.MenuItem
		Me.mnuelect = New System.Windows.Forms.MenuItem
		Me.mnuneu = New System.Windows.Forms.MenuItem
		Me.mnugrat = New System.Windows.Forms.MenuItem
		Me.mnurat = New System.Windows.Forms.MenuItem
		Me.mnuboh = New System.Windows.Forms.MenuItem
		Me.mnupla = New System.Windows.Forms.MenuItem
		Me.richtxt_readout = New System.Windows.Forms.RichTextBox
		Me.SuspendLayout()
		'
		'ccpi
		'
		Me.ccpi.BackColor = System.Drawing.SystemColors.Control
		Me.ccpi.Cursor = System.Windows.Forms.Cursors.Default
		Me.ccpi.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ccpi.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ccpi.Location = New System.Drawing.Point(304, 321)
		Me.ccpi.Name = "ccpi"
		Me.ccpi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccpi.Size = New System.Drawing.Size(51, 33)
		Me.ccpi.TabIndex = 91
		Me.ccpi.Text = "Pi"
		'
		'sqrt
		'
		Me.sqrt.BackColor = System.Drawing.SystemColors.Control
		Me.sqrt.Cursor = System.Windows.Forms.Cursors.Default
		Me.sqrt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sqrt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sqrt.Location = New System.Drawing.Point(3, 191)
		Me.sqrt.Name = "sqrt"
		Me.sqrt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sqrt.Size = New System.Drawing.Size(45, 32)
		Me.sqrt.TabIndex = 89
		Me.sqrt.Text = "&Sqrt"
		'
		'sqr
		'
		Me.sqr.BackColor = System.Drawing.SystemColors.Control
		Me.sqr.Cursor = System.Windows.Forms.Cursors.Default
		Me.sqr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sqr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sqr.Location = New System.Drawing.Point(48, 191)
		Me.sqr.Name = "sqr"
		Me.sqr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sqr.Size = New System.Drawing.Size(45, 32)
		Me.sqr.TabIndex = 88
		Me.sqr.Text = "S&qr"
		'
		'ypx
		'
		Me.ypx.BackColor = System.Drawing.SystemColors.Control
		Me.ypx.Cursor = System.Windows.Forms.Cursors.Default
		Me.ypx.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ypx.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ypx.Location = New System.Drawing.Point(93, 192)
		Me.ypx.Name = "ypx"
		Me.ypx.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ypx.Size = New System.Drawing.Size(45, 31)
		Me.ypx.TabIndex = 87
		Me.ypx.Text = "&y^x"
		'
		'cmd_inv_trig
		'
		Me.cmd_inv_trig.BackColor = System.Drawing.SystemColors.Control
		Me.cmd_inv_trig.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmd_inv_trig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmd_inv_trig.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmd_inv_trig.Location = New System.Drawing.Point(367, 154)
		Me.cmd_inv_trig.Name = "cmd_inv_trig"
		Me.cmd_inv_trig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmd_inv_trig.Size = New System.Drawing.Size(55, 30)
		Me.cmd_inv_trig.TabIndex = 78
		Me.cmd_inv_trig.Text = "Inv"
		'
		'_Operator_6
		'
		Me._Operator_6.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_6.Location = New System.Drawing.Point(230, 154)
		Me._Operator_6.Name = "_Operator_6"
		Me._Operator_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_6.Size = New System.Drawing.Size(62, 30)
		Me._Operator_6.TabIndex = 76
		Me._Operator_6.Text = ")"
		'
		'_Operator_5
		'
		Me._Operator_5.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_5.Location = New System.Drawing.Point(163, 155)
		Me._Operator_5.Name = "_Operator_5"
		Me._Operator_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_5.Size = New System.Drawing.Size(66, 29)
		Me._Operator_5.TabIndex = 75
		Me._Operator_5.Text = "("
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.AutoSize = False
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(461, 15)
		Me.Text1.MaxLength = 0
		Me.Text1.Multiline = True
		Me.Text1.Name = "Text1"
		Me.Text1.ReadOnly = True
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.Text1.Size = New System.Drawing.Size(15, 27)
		Me.Text1.TabIndex = 0
		Me.Text1.Text = ""
		Me.Text1.Visible = False
		'
		'ttan
		'
		Me.ttan.BackColor = System.Drawing.SystemColors.Control
		Me.ttan.Cursor = System.Windows.Forms.Cursors.Default
		Me.ttan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ttan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ttan.Location = New System.Drawing.Point(424, 190)
		Me.ttan.Name = "ttan"
		Me.ttan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ttan.Size = New System.Drawing.Size(53, 32)
		Me.ttan.TabIndex = 73
		Me.ttan.Text = "Tan"
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(367, 1)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(77, 31)
		Me.Command3.TabIndex = 72
		Me.Command3.Text = "&Paste"
		Me.Command3.Visible = False
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(295, 0)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(72, 32)
		Me.Command2.TabIndex = 71
		Me.Command2.Text = "&Copy"
		Me.Command2.Visible = False
		'
		'dalton
		'
		Me.dalton.BackColor = System.Drawing.SystemColors.Control
		Me.dalton.Cursor = System.Windows.Forms.Cursors.Default
		Me.dalton.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.dalton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.dalton.Location = New System.Drawing.Point(355, 259)
		Me.dalton.Name = "dalton"
		Me.dalton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.dalton.Size = New System.Drawing.Size(50, 32)
		Me.dalton.TabIndex = 70
		Me.dalton.Text = "amu"
		'
		'curie_const
		'
		Me.curie_const.BackColor = System.Drawing.SystemColors.Control
		Me.curie_const.Cursor = System.Windows.Forms.Cursors.Default
		Me.curie_const.Font = New System.Drawing.Font("Arial", 6.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.curie_const.ForeColor = System.Drawing.SystemColors.ControlText
		Me.curie_const.Location = New System.Drawing.Point(355, 290)
		Me.curie_const.Name = "curie_const"
		Me.curie_const.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.curie_const.Size = New System.Drawing.Size(50, 32)
		Me.curie_const.TabIndex = 69
		Me.curie_const.Text = "Curie"
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(103, 322)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(52, 32)
		Me.Command1.TabIndex = 68
		Me.Command1.Text = "Mp/Me"
		'
		'bohrcon
		'
		Me.bohrcon.BackColor = System.Drawing.SystemColors.Control
		Me.bohrcon.Cursor = System.Windows.Forms.Cursors.Default
		Me.bohrcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bohrcon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bohrcon.Location = New System.Drawing.Point(155, 322)
		Me.bohrcon.Name = "bohrcon"
		Me.bohrcon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bohrcon.Size = New System.Drawing.Size(50, 32)
		Me.bohrcon.TabIndex = 67
		Me.bohrcon.Text = "Bohr"
		'
		'rybergcon
		'
		Me.rybergcon.BackColor = System.Drawing.SystemColors.Control
		Me.rybergcon.Cursor = System.Windows.Forms.Cursors.Default
		Me.rybergcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rybergcon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rybergcon.Location = New System.Drawing.Point(305, 259)
		Me.rybergcon.Name = "rybergcon"
		Me.rybergcon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rybergcon.Size = New System.Drawing.Size(50, 32)
		Me.rybergcon.TabIndex = 66
		Me.rybergcon.Text = "Ry"
		'
		'volmcon
		'
		Me.volmcon.BackColor = System.Drawing.SystemColors.Control
		Me.volmcon.Cursor = System.Windows.Forms.Cursors.Default
		Me.volmcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.volmcon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.volmcon.Location = New System.Drawing.Point(254, 259)
		Me.volmcon.Name = "volmcon"
		Me.volmcon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.volmcon.Size = New System.Drawing.Size(50, 32)
		Me.volmcon.TabIndex = 65
		Me.volmcon.Text = "Vm"
		'
		'boltcon
		'
		Me.boltcon.BackColor = System.Drawing.SystemColors.Control
		Me.boltcon.Cursor = System.Windows.Forms.Cursors.Default
		Me.boltcon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.boltcon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.boltcon.Location = New System.Drawing.Point(204, 259)
		Me.boltcon.Name = "boltcon"
		Me.boltcon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.boltcon.Size = New System.Drawing.Size(50, 32)
		Me.boltcon.TabIndex = 64
		Me.boltcon.Text = "K"
		'
		'pmeacon
		'
		Me.pmeacon.BackColor = System.Drawing.SystemColors.Control
		Me.pmeacon.Cursor = System.Windows.Forms.Cursors.Default
		Me.pmeacon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pmeacon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.pmeacon.Location = New System.Drawing.Point(155, 259)
		Me.pmeacon.Name = "pmeacon"
		Me.pmeacon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pmeacon.Size = New System.Drawing.Size(50, 32)
		Me.pmeacon.TabIndex = 63
		Me.pmeacon.Text = "Uo"
		'
		'mprocon
		'
		Me.mprocon.BackColor = System.Drawing.SystemColors.Control
		Me.mprocon.Cursor = System.Windows.Forms.Cursors.Default
		Me.mprocon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mprocon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mprocon.Location = New System.Drawing.Point(104, 259)
		Me.mprocon.Name = "mprocon"
		Me.mprocon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mprocon.Size = New System.Drawing.Size(50, 32)
		Me.mprocon.TabIndex = 62
		Me.mprocon.Text = "Mp"
		'
		'remecon
		'
		Me.remecon.BackColor = System.Drawing.SystemColors.Control
		Me.remecon.Cursor = System.Windows.Forms.Cursors.Default
		Me.remecon.Font = New System.Drawing.Font("Arial", 6.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.remecon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.remecon.Location = New System.Drawing.Point(254, 321)
		Me.remecon.Name = "remecon"
		Me.remecon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.remecon.Size = New System.Drawing.Size(50, 33)
		Me.remecon.TabIndex = 61
		Me.remecon.Text = "e/Me"
		'
		'facon
		'
		Me.facon.BackColor = System.Drawing.SystemColors.Control
		Me.facon.Cursor = System.Windows.Forms.Cursors.Default
		Me.facon.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.facon.ForeColor = System.Drawing.SystemColors.ControlText
		Me.facon.Location = New System.Drawing.Point(2, 258)
		Me.facon.Name = "facon"
		Me.facon.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.facon.Size = New System.Drawing.Size(50, 32)
		Me.facon.TabIndex = 60
		Me.facon.Text = "F"
		'
		'mve
		'
		Me.mve.BackColor = System.Drawing.SystemColors.Control
		Me.mve.Cursor = System.Windows.Forms.Cursors.Default
		Me.mve.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mve.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mve.Location = New System.Drawing.Point(2, 322)
		Me.mve.Name = "mve"
		Me.mve.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mve.Size = New System.Drawing.Size(50, 32)
		Me.mve.TabIndex = 59
		Me.mve.Text = "Mv"
		'
		'gav
		'
		Me.gav.BackColor = System.Drawing.SystemColors.Control
		Me.gav.Cursor = System.Windows.Forms.Cursors.Default
		Me.gav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.gav.ForeColor = System.Drawing.SystemColors.ControlText
		Me.gav.Location = New System.Drawing.Point(205, 290)
		Me.gav.Name = "gav"
		Me.gav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.gav.Size = New System.Drawing.Size(49, 32)
		Me.gav.TabIndex = 58
		Me.gav.Text = "G"
		'
		'kn
		'
		Me.kn.BackColor = System.Drawing.SystemColors.Control
		Me.kn.Cursor = System.Windows.Forms.Cursors.Default
		Me.kn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.kn.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kn.Location = New System.Drawing.Point(305, 290)
		Me.kn.Name = "kn"
		Me.kn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kn.Size = New System.Drawing.Size(50, 31)
		Me.kn.TabIndex = 57
		Me.kn.Text = "kn"
		'
		'rgas
		'
		Me.rgas.BackColor = System.Drawing.SystemColors.Control
		Me.rgas.Cursor = System.Windows.Forms.Cursors.Default
		Me.rgas.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rgas.ForeColor = System.Drawing.SystemColors.ControlText
		Me.rgas.Location = New System.Drawing.Point(254, 290)
		Me.rgas.Name = "rgas"
		Me.rgas.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rgas.Size = New System.Drawing.Size(50, 32)
		Me.rgas.TabIndex = 56
		Me.rgas.Text = "R"
		'
		'planke
		'
		Me.planke.BackColor = System.Drawing.SystemColors.Control
		Me.planke.Cursor = System.Windows.Forms.Cursors.Default
		Me.planke.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.planke.ForeColor = System.Drawing.SystemColors.ControlText
		Me.planke.Location = New System.Drawing.Point(205, 321)
		Me.planke.Name = "planke"
		Me.planke.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.planke.Size = New System.Drawing.Size(50, 33)
		Me.planke.TabIndex = 55
		Me.planke.Text = "pk"
		'
		'epson
		'
		Me.epson.BackColor = System.Drawing.SystemColors.Control
		Me.epson.Cursor = System.Windows.Forms.Cursors.Default
		Me.epson.Font = New System.Drawing.Font("Symbol", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.epson.ForeColor = System.Drawing.SystemColors.ControlText
		Me.epson.Location = New System.Drawing.Point(155, 290)
		Me.epson.Name = "epson"
		Me.epson.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.epson.Size = New System.Drawing.Size(50, 32)
		Me.epson.TabIndex = 54
		Me.epson.Text = "e"
		'
		'cme
		'
		Me.cme.BackColor = System.Drawing.SystemColors.Control
		Me.cme.Cursor = System.Windows.Forms.Cursors.Default
		Me.cme.Font = New System.Drawing.Font("Arial", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cme.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cme.Location = New System.Drawing.Point(104, 290)
		Me.cme.Name = "cme"
		Me.cme.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cme.Size = New System.Drawing.Size(50, 32)
		Me.cme.TabIndex = 53
		Me.cme.Text = "Me"
		'
		'ce
		'
		Me.ce.BackColor = System.Drawing.SystemColors.Control
		Me.ce.Cursor = System.Windows.Forms.Cursors.Default
		Me.ce.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ce.Location = New System.Drawing.Point(53, 258)
		Me.ce.Name = "ce"
		Me.ce.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ce.Size = New System.Drawing.Size(50, 32)
		Me.ce.TabIndex = 52
		Me.ce.Text = "e"
		'
		'cav
		'
		Me.cav.BackColor = System.Drawing.SystemColors.Control
		Me.cav.Cursor = System.Windows.Forms.Cursors.Default
		Me.cav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cav.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cav.Location = New System.Drawing.Point(53, 290)
		Me.cav.Name = "cav"
		Me.cav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cav.Size = New System.Drawing.Size(50, 32)
		Me.cav.TabIndex = 51
		Me.cav.Text = "Av"
		'
		'lght
		'
		Me.lght.BackColor = System.Drawing.SystemColors.Control
		Me.lght.Cursor = System.Windows.Forms.Cursors.Default
		Me.lght.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lght.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lght.Location = New System.Drawing.Point(2, 290)
		Me.lght.Name = "lght"
		Me.lght.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lght.Size = New System.Drawing.Size(50, 32)
		Me.lght.TabIndex = 50
		Me.lght.Text = "Light"
		'
		'hy
		'
		Me.hy.BackColor = System.Drawing.SystemColors.Control
		Me.hy.Cursor = System.Windows.Forms.Cursors.Default
		Me.hy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hy.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hy.Location = New System.Drawing.Point(62, 155)
		Me.hy.Name = "hy"
		Me.hy.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hy.Size = New System.Drawing.Size(61, 31)
		Me.hy.TabIndex = 49
		Me.hy.Text = "&Hype"
		'
		'mo
		'
		Me.mo.BackColor = System.Drawing.SystemColors.Control
		Me.mo.Cursor = System.Windows.Forms.Cursors.Default
		Me.mo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mo.Location = New System.Drawing.Point(1, 155)
		Me.mo.Name = "mo"
		Me.mo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mo.Size = New System.Drawing.Size(57, 32)
		Me.mo.TabIndex = 47
		Me.mo.Text = "&Mode"
		'
		'grav
		'
		Me.grav.BackColor = System.Drawing.SystemColors.Control
		Me.grav.Cursor = System.Windows.Forms.Cursors.Default
		Me.grav.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grav.ForeColor = System.Drawing.SystemColors.ControlText
		Me.grav.Location = New System.Drawing.Point(53, 322)
		Me.grav.Name = "grav"
		Me.grav.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.grav.Size = New System.Drawing.Size(50, 32)
		Me.grav.TabIndex = 46
		Me.grav.Text = "g"
		'
		'ccdone
		'
		Me.ccdone.BackColor = System.Drawing.SystemColors.Control
		Me.ccdone.Cursor = System.Windows.Forms.Cursors.Default
		Me.ccdone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ccdone.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ccdone.Location = New System.Drawing.Point(370, 489)
		Me.ccdone.Name = "ccdone"
		Me.ccdone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccdone.Size = New System.Drawing.Size(104, 29)
		Me.ccdone.TabIndex = 44
		Me.ccdone.Text = "e&Xit"
		'
		'cccos
		'
		Me.cccos.BackColor = System.Drawing.SystemColors.Control
		Me.cccos.Cursor = System.Windows.Forms.Cursors.Default
		Me.cccos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cccos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cccos.Location = New System.Drawing.Point(367, 190)
		Me.cccos.Name = "cccos"
		Me.cccos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cccos.Size = New System.Drawing.Size(55, 33)
		Me.cccos.TabIndex = 43
		Me.cccos.Text = "cosx"
		'
		'ccsin
		'
		Me.ccsin.BackColor = System.Drawing.SystemColors.Control
		Me.ccsin.Cursor = System.Windows.Forms.Cursors.Default
		Me.ccsin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ccsin.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ccsin.Location = New System.Drawing.Point(312, 190)
		Me.ccsin.Name = "ccsin"
		Me.ccsin.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ccsin.Size = New System.Drawing.Size(55, 33)
		Me.ccsin.TabIndex = 42
		Me.ccsin.Text = "sinx"
		'
		'degms
		'
		Me.degms.BackColor = System.Drawing.SystemColors.Control
		Me.degms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.degms.Cursor = System.Windows.Forms.Cursors.Default
		Me.degms.Enabled = False
		Me.degms.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.degms.ForeColor = System.Drawing.SystemColors.ControlText
		Me.degms.Location = New System.Drawing.Point(390, 8)
		Me.degms.Name = "degms"
		Me.degms.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.degms.Size = New System.Drawing.Size(41, 11)
		Me.degms.TabIndex = 29
		Me.degms.TabStop = False
		Me.degms.Visible = False
		'
		'drtan
		'
		Me.drtan.BackColor = System.Drawing.SystemColors.Control
		Me.drtan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.drtan.Cursor = System.Windows.Forms.Cursors.Default
		Me.drtan.Enabled = False
		Me.drtan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.drtan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.drtan.Location = New System.Drawing.Point(294, 33)
		Me.drtan.Name = "drtan"
		Me.drtan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.drtan.Size = New System.Drawing.Size(51, 21)
		Me.drtan.TabIndex = 24
		Me.drtan.TabStop = False
		Me.drtan.Visible = False
		'
		'_Number_7
		'
		Me._Number_7.BackColor = System.Drawing.SystemColors.Control
		Me._Number_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_7.Location = New System.Drawing.Point(4, 363)
		Me._Number_7.Name = "_Number_7"
		Me._Number_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_7.Size = New System.Drawing.Size(44, 40)
		Me._Number_7.TabIndex = 8
		Me._Number_7.Text = "7"
		'
		'_Number_8
		'
		Me._Number_8.BackColor = System.Drawing.SystemColors.Control
		Me._Number_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_8.Location = New System.Drawing.Point(53, 364)
		Me._Number_8.Name = "_Number_8"
		Me._Number_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_8.Size = New System.Drawing.Size(45, 39)
		Me._Number_8.TabIndex = 9
		Me._Number_8.Text = "8"
		'
		'_Number_9
		'
		Me._Number_9.BackColor = System.Drawing.SystemColors.Control
		Me._Number_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_9.Location = New System.Drawing.Point(102, 364)
		Me._Number_9.Name = "_Number_9"
		Me._Number_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_9.Size = New System.Drawing.Size(45, 39)
		Me._Number_9.TabIndex = 10
		Me._Number_9.Text = "9"
		'
		'Cancel
		'
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(369, 365)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(101, 33)
		Me.Cancel.TabIndex = 11
		Me.Cancel.Text = "C"
		'
		'CancelEntry
		'
		Me.CancelEntry.BackColor = System.Drawing.SystemColors.Control
		Me.CancelEntry.Cursor = System.Windows.Forms.Cursors.Default
		Me.CancelEntry.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancelEntry.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CancelEntry.Location = New System.Drawing.Point(368, 415)
		Me.CancelEntry.Name = "CancelEntry"
		Me.CancelEntry.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CancelEntry.Size = New System.Drawing.Size(102, 33)
		Me.CancelEntry.TabIndex = 12
		Me.CancelEntry.Text = "CE"
		'
		'_Number_4
		'
		Me._Number_4.BackColor = System.Drawing.SystemColors.Control
		Me._Number_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_4.Location = New System.Drawing.Point(4, 405)
		Me._Number_4.Name = "_Number_4"
		Me._Number_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_4.Size = New System.Drawing.Size(44, 35)
		Me._Number_4.TabIndex = 5
		Me._Number_4.Text = "4"
		'
		'_Number_5
		'
		Me._Number_5.BackColor = System.Drawing.SystemColors.Control
		Me._Number_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_5.Location = New System.Drawing.Point(52, 405)
		Me._Number_5.Name = "_Number_5"
		Me._Number_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_5.Size = New System.Drawing.Size(45, 34)
		Me._Number_5.TabIndex = 6
		Me._Number_5.Text = "5"
		'
		'_Number_6
		'
		Me._Number_6.BackColor = System.Drawing.SystemColors.Control
		Me._Number_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_6.Location = New System.Drawing.Point(101, 404)
		Me._Number_6.Name = "_Number_6"
		Me._Number_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_6.Size = New System.Drawing.Size(46, 35)
		Me._Number_6.TabIndex = 7
		Me._Number_6.Text = "6"
		'
		'_Operator_1
		'
		Me._Operator_1.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_1.Location = New System.Drawing.Point(193, 363)
		Me._Operator_1.Name = "_Operator_1"
		Me._Operator_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_1.Size = New System.Drawing.Size(57, 48)
		Me._Operator_1.TabIndex = 13
		Me._Operator_1.Text = "+"
		'
		'_Operator_3
		'
		Me._Operator_3.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_3.Location = New System.Drawing.Point(256, 363)
		Me._Operator_3.Name = "_Operator_3"
		Me._Operator_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_3.Size = New System.Drawing.Size(54, 47)
		Me._Operator_3.TabIndex = 14
		Me._Operator_3.Text = "-"
		'
		'_Number_1
		'
		Me._Number_1.BackColor = System.Drawing.SystemColors.Control
		Me._Number_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_1.Location = New System.Drawing.Point(4, 440)
		Me._Number_1.Name = "_Number_1"
		Me._Number_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_1.Size = New System.Drawing.Size(44, 37)
		Me._Number_1.TabIndex = 2
		Me._Number_1.Text = "1"
		'
		'_Number_2
		'
		Me._Number_2.BackColor = System.Drawing.SystemColors.Control
		Me._Number_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_2.Location = New System.Drawing.Point(50, 440)
		Me._Number_2.Name = "_Number_2"
		Me._Number_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_2.Size = New System.Drawing.Size(47, 37)
		Me._Number_2.TabIndex = 3
		Me._Number_2.Text = "2"
		'
		'_Number_3
		'
		Me._Number_3.BackColor = System.Drawing.SystemColors.Control
		Me._Number_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_3.Location = New System.Drawing.Point(100, 440)
		Me._Number_3.Name = "_Number_3"
		Me._Number_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_3.Size = New System.Drawing.Size(47, 37)
		Me._Number_3.TabIndex = 4
		Me._Number_3.Text = "3"
		'
		'_Operator_2
		'
		Me._Operator_2.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_2.Location = New System.Drawing.Point(191, 424)
		Me._Operator_2.Name = "_Operator_2"
		Me._Operator_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_2.Size = New System.Drawing.Size(59, 46)
		Me._Operator_2.TabIndex = 15
		Me._Operator_2.Text = "X"
		'
		'_Operator_0
		'
		Me._Operator_0.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_0.Location = New System.Drawing.Point(255, 424)
		Me._Operator_0.Name = "_Operator_0"
		Me._Operator_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_0.Size = New System.Drawing.Size(54, 45)
		Me._Operator_0.TabIndex = 16
		Me._Operator_0.Text = "/"
		'
		'_Number_0
		'
		Me._Number_0.BackColor = System.Drawing.SystemColors.Control
		Me._Number_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Number_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Number_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Number_0.Location = New System.Drawing.Point(50, 484)
		Me._Number_0.Name = "_Number_0"
		Me._Number_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Number_0.Size = New System.Drawing.Size(98, 37)
		Me._Number_0.TabIndex = 1
		Me._Number_0.Text = "0"
		'
		'Decimal_Renamed
		'
		Me.Decimal_Renamed.BackColor = System.Drawing.SystemColors.Control
		Me.Decimal_Renamed.Cursor = System.Windows.Forms.Cursors.Default
		Me.Decimal_Renamed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Decimal_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Decimal_Renamed.Location = New System.Drawing.Point(4, 482)
		Me.Decimal_Renamed.Name = "Decimal_Renamed"
		Me.Decimal_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Decimal_Renamed.Size = New System.Drawing.Size(43, 39)
		Me.Decimal_Renamed.TabIndex = 18
		Me.Decimal_Renamed.Text = "."
		'
		'_Operator_4
		'
		Me._Operator_4.BackColor = System.Drawing.SystemColors.Control
		Me._Operator_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Operator_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Operator_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Operator_4.Location = New System.Drawing.Point(193, 484)
		Me._Operator_4.Name = "_Operator_4"
		Me._Operator_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Operator_4.Size = New System.Drawing.Size(115, 37)
		Me._Operator_4.TabIndex = 17
		Me._Operator_4.Text = "="
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(6, 231)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(393, 25)
		Me.Label2.TabIndex = 93
		Me.Label2.Text = "CONSTANTS:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'inv
		'
		Me.inv.BackColor = System.Drawing.Color.Red
		Me.inv.Cursor = System.Windows.Forms.Cursors.Default
		Me.inv.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.inv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.inv.Location = New System.Drawing.Point(158, 6)
		Me.inv.Name = "inv"
		Me.inv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.inv.Size = New System.Drawing.Size(29, 22)
		Me.inv.TabIndex = 79
		Me.inv.Text = "inv"
		Me.inv.Visible = False
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line2.Location = New System.Drawing.Point(393, 182)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(1, 7)
		Me.Line2.TabIndex = 94
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(313, 188)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(163, 1)
		Me.Line1.TabIndex = 95
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(6, 30)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(412, 29)
		Me._Label1_2.TabIndex = 74
		Me._Label1_2.Text = "Working/Answer Display :"
		'
		'm4lab
		'
		Me.m4lab.AutoSize = True
		Me.m4lab.BackColor = System.Drawing.SystemColors.Control
		Me.m4lab.Cursor = System.Windows.Forms.Cursors.Default
		Me.m4lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m4lab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.m4lab.Location = New System.Drawing.Point(437, 145)
		Me.m4lab.Name = "m4lab"
		Me.m4lab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.m4lab.Size = New System.Drawing.Size(0, 16)
		Me.m4lab.TabIndex = 33
		Me.m4lab.Visible = False
		'
		'm3lab
		'
		Me.m3lab.AutoSize = True
		Me.m3lab.BackColor = System.Drawing.SystemColors.Control
		Me.m3lab.Cursor = System.Windows.Forms.Cursors.Default
		Me.m3lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m3lab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.m3lab.Location = New System.Drawing.Point(464, 115)
		Me.m3lab.Name = "m3lab"
		Me.m3lab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.m3lab.Size = New System.Drawing.Size(0, 16)
		Me.m3lab.TabIndex = 32
		Me.m3lab.Visible = False
		'
		'm2lab
		'
		Me.m2lab.AutoSize = True
		Me.m2lab.BackColor = System.Drawing.SystemColors.Control
		Me.m2lab.Cursor = System.Windows.Forms.Cursors.Default
		Me.m2lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m2lab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.m2lab.Location = New System.Drawing.Point(464, 85)
		Me.m2lab.Name = "m2lab"
		Me.m2lab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.m2lab.Size = New System.Drawing.Size(0, 16)
		Me.m2lab.TabIndex = 31
		Me.m2lab.Visible = False
		'
		'm1lab
		'
		Me.m1lab.AutoSize = True
		Me.m1lab.BackColor = System.Drawing.SystemColors.Control
		Me.m1lab.Cursor = System.Windows.Forms.Cursors.Default
		Me.m1lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.m1lab.ForeColor = System.Drawing.SystemColors.ControlText
		Me.m1lab.Location = New System.Drawing.Point(425, 55)
		Me.m1lab.Name = "m1lab"
		Me.m1lab.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.m1lab.Size = New System.Drawing.Size(0, 16)
		Me.m1lab.TabIndex = 30
		Me.m1lab.Visible = False
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(200, 7)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(61, 31)
		Me._Label1_0.TabIndex = 28
		Me._Label1_0.Visible = False
		'
		'hyp
		'
		Me.hyp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.hyp.Cursor = System.Windows.Forms.Cursors.Default
		Me.hyp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hyp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.hyp.Location = New System.Drawing.Point(126, 6)
		Me.hyp.Name = "hyp"
		Me.hyp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.hyp.Size = New System.Drawing.Size(31, 21)
		Me.hyp.TabIndex = 27
		Me.hyp.Text = "HYP"
		Me.hyp.Visible = False
		'
		'itan
		'
		Me.itan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.itan.Cursor = System.Windows.Forms.Cursors.Default
		Me.itan.Enabled = False
		Me.itan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.itan.ForeColor = System.Drawing.SystemColors.ControlText
		Me.itan.Location = New System.Drawing.Point(247, 4)
		Me.itan.Name = "itan"
		Me.itan.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.itan.Size = New System.Drawing.Size(61, 31)
		Me.itan.TabIndex = 26
		Me.itan.Text = "invtanx"
		Me.itan.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.itan.Visible = False
		'
		'nlabel
		'
		Me.nlabel.AutoSize = True
		Me.nlabel.BackColor = System.Drawing.SystemColors.Control
		Me.nlabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.nlabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nlabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nlabel.Location = New System.Drawing.Point(5, 129)
		Me.nlabel.Name = "nlabel"
		Me.nlabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nlabel.Size = New System.Drawing.Size(0, 17)
		Me.nlabel.TabIndex = 25
		'
		'shlight
		'
		Me.shlight.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.shlight.Cursor = System.Windows.Forms.Cursors.Default
		Me.shlight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.shlight.ForeColor = System.Drawing.SystemColors.ControlText
		Me.shlight.Location = New System.Drawing.Point(6, 6)
		Me.shlight.Name = "shlight"
		Me.shlight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.shlight.Size = New System.Drawing.Size(31, 21)
		Me.shlight.TabIndex = 23
		Me.shlight.Text = "shift"
		Me.shlight.Visible = False
		'
		'lrad
		'
		Me.lrad.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lrad.Cursor = System.Windows.Forms.Cursors.Default
		Me.lrad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lrad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lrad.Location = New System.Drawing.Point(93, 6)
		Me.lrad.Name = "lrad"
		Me.lrad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lrad.Size = New System.Drawing.Size(31, 21)
		Me.lrad.TabIndex = 22
		Me.lrad.Text = "rad"
		Me.lrad.Visible = False
		'
		'ldeg
		'
		Me.ldeg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.ldeg.Cursor = System.Windows.Forms.Cursors.Default
		Me.ldeg.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ldeg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ldeg.Location = New System.Drawing.Point(56, 6)
		Me.ldeg.Name = "ldeg"
		Me.ldeg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ldeg.Size = New System.Drawing.Size(31, 21)
		Me.ldeg.TabIndex = 21
		Me.ldeg.Text = "deg"
		'
		'lmem
		'
		Me.lmem.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.lmem.Cursor = System.Windows.Forms.Cursors.Default
		Me.lmem.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lmem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lmem.Location = New System.Drawing.Point(36, 6)
		Me.lmem.Name = "lmem"
		Me.lmem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lmem.Size = New System.Drawing.Size(21, 21)
		Me.lmem.TabIndex = 20
		Me.lmem.Text = "M"
		Me.lmem.Visible = False
		'
		'Readout
		'
		Me.Readout.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.Readout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Readout.Cursor = System.Windows.Forms.Cursors.Default
		Me.Readout.Font = New System.Drawing.Font("Arial", 11.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Readout.ForeColor = System.Drawing.Color.Black
		Me.Readout.Location = New System.Drawing.Point(420, 3)
		Me.Readout.Name = "Readout"
		Me.Readout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Readout.Size = New System.Drawing.Size(28, 42)
		Me.Readout.TabIndex = 19
		Me.Readout.Text = "0."
		Me.Readout.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Readout.Visible = False
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnumain, Me.mnucommands, Me.mnuconstants})
		'
		'mnumain
		'
		Me.mnumain.Index = 0
		Me.mnumain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnumode, Me.mnuexp, Me.munhype, Me.mnucopy, Me.mnupaste, Me.mnuhype1, Me.mnuexit})
		Me.mnumain.Text = "m&Ain"
		'
		'mnumode
		'
		Me.mnumode.Index = 0
		Me.mnumode.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnudeg, Me.mnuhyp, Me.mnurad})
		Me.mnumode.Text = "m&Ode"
		'
		'mnudeg
		'
		Me.mnudeg.Index = 0
		Me.mnudeg.Text = "&Deg"
		'
		'mnuhyp
		'
		Me.mnuhyp.Index = 1
		Me.mnuhyp.Text = "&Hyp"
		'
		'mnurad
		'
		Me.mnurad.Index = 2
		Me.mnurad.Text = "&Rad"
		'
		'mnuexp
		'
		Me.mnuexp.Enabled = False
		Me.mnuexp.Index = 1
		Me.mnuexp.Text = "&Exp"
		Me.mnuexp.Visible = False
		'
		'munhype
		'
		Me.munhype.Index = 2
		Me.munhype.Text = "-"
		'
		'mnucopy
		'
		Me.mnucopy.Index = 3
		Me.mnucopy.Text = "&Copy"
		'
		'mnupaste
		'
		Me.mnupaste.Index = 4
		Me.mnupaste.Text = "&Paste"
		'
		'mnuhype1
		'
		Me.mnuhype1.Index = 5
		Me.mnuhype1.Text = "-"
		'
		'mnuexit
		'
		Me.mnuexit.Index = 6
		Me.mnuexit.Text = "e&Xit"
		'
		'mnucommands
		'
		Me.mnucommands.Index = 1
		Me.mnucommands.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnusci, Me.mnunumbers, Me.mnuoperations, Me.mnumemory})
		Me.mnucommands.Text = "comma&Nds"
		'
		'mnusci
		'
		Me.mnusci.Index = 0
		Me.mnusci.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnusqrt, Me.mnusqr, Me.mnupower, Me.mnuoneon, Me.mnuxfact, Me.mnulog, Me.mnunatlog, Me.mnuexpx, Me.mnupow10, Me.mnupercent, Me.mnuhyp9, Me.mnufix, Me.mnusinx, Me.mnucosx1, Me.mnutan})
		Me.mnusci.Text = "&Sci"
		'
		'mnusqrt
		'
		Me.mnusqrt.Index = 0
		Me.mnusqrt.Text = "s&qrt"
		'
		'mnusqr
		'
		Me.mnusqr.Index = 1
		Me.mnusqr.Text = "sq&R"
		'
		'mnupower
		'
		Me.mnupower.Index = 2
		Me.mnupower.Text = "y^x"
		'
		'mnuoneon
		'
		Me.mnuoneon.Enabled = False
		Me.mnuoneon.Index = 3
		Me.mnuoneon.Text = "1/x"
		Me.mnuoneon.Visible = False
		'
		'mnuxfact
		'
		Me.mnuxfact.Enabled = False
		Me.mnuxfact.Index = 4
		Me.mnuxfact.Text = "x&!"
		Me.mnuxfact.Visible = False
		'
		'mnulog
		'
		Me.mnulog.Enabled = False
		Me.mnulog.Index = 5
		Me.mnulog.Text = "&Log"
		Me.mnulog.Visible = False
		'
		'mnunatlog
		'
		Me.mnunatlog.Enabled = False
		Me.mnunatlog.Index = 6
		Me.mnunatlog.Text = "l&n"
		Me.mnunatlog.Visible = False
		'
		'mnuexpx
		'
		Me.mnuexpx.Enabled = False
		Me.mnuexpx.Index = 7
		Me.mnuexpx.Text = "e^x"
		Me.mnuexpx.Visible = False
		'
		'mnupow10
		'
		Me.mnupow10.Enabled = False
		Me.mnupow10.Index = 8
		Me.mnupow10.Text = "10^x"
		Me.mnupow10.Visible = False
		'
		'mnupercent
		'
		Me.mnupercent.Enabled = False
		Me.mnupercent.Index = 9
		Me.mnupercent.Text = "&%"
		Me.mnupercent.Visible = False
		'
		'mnuhyp9
		'
		Me.mnuhyp9.Index = 10
		Me.mnuhyp9.Text = "-"
		'
		'mnufix
		'
		Me.mnufix.Enabled = False
		Me.mnufix.Index = 11
		Me.mnufix.Text = "Fix"
		Me.mnufix.Visible = False
		'
		'mnusinx
		'
		Me.mnusinx.Index = 12
		Me.mnusinx.Text = "Sinx"
		'
		'mnucosx1
		'
		Me.mnucosx1.Index = 13
		Me.mnucosx1.Text = "Cosx"
		'
		'mnutan
		'
		Me.mnutan.Index = 14
		Me.mnutan.Text = "Tan"
		'
		'mnunumbers
		'
		Me.mnunumbers.Index = 1
		Me.mnunumbers.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnunumzero, Me.mnunumone, Me.mnunumtwo, Me.mnunumthree, Me.mnunumfour, Me.mnufive, Me.mnunumsix, Me.mnunumseven, Me.mnunumeight, Me.mnunumnine})
		Me.mnunumbers.Text = "&Numbers"
		'
		'mnunumzero
		'
		Me.mnunumzero.Index = 0
		Me.mnunumzero.Text = "&0"
		'
		'mnunumone
		'
		Me.mnunumone.Index = 1
		Me.mnunumone.Text = "&1"
		'
		'mnunumtwo
		'
		Me.mnunumtwo.Index = 2
		Me.mnunumtwo.Text = "&2"
		'
		'mnunumthree
		'
		Me.mnunumthree.Index = 3
		Me.mnunumthree.Text = "&3"
		'
		'mnunumfour
		'
		Me.mnunumfour.Index = 4
		Me.mnunumfour.Text = "&4"
		'
		'mnufive
		'
		Me.mnufive.Index = 5
		Me.mnufive.Text = "&5"
		'
		'mnunumsix
		'
		Me.mnunumsix.Index = 6
		Me.mnunumsix.Text = "&6"
		'
		'mnunumseven
		'
		Me.mnunumseven.Index = 7
		Me.mnunumseven.Text = "&7"
		'
		'mnunumeight
		'
		Me.mnunumeight.Index = 8
		Me.mnunumeight.Text = "&8"
		'
		'mnunumnine
		'
		Me.mnunumnine.Index = 9
		Me.mnunumnine.Text = "&9"
		'
		'mnuoperations
		'
		Me.mnuoperations.Index = 2
		Me.mnuoperations.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuplus, Me.mnuminus, Me.mnux, Me.mnudiv, Me.mnuequals})
		Me.mnuoperations.Text = "&Operations"
		'
		'mnuplus
		'
		Me.mnuplus.Index = 0
		Me.mnuplus.Text = "+"
		'
		'mnuminus
		'
		Me.mnuminus.Index = 1
		Me.mnuminus.Text = " -"
		'
		'mnux
		'
		Me.mnux.Index = 2
		Me.mnux.Text = "X"
		'
		'mnudiv
		'
		Me.mnudiv.Index = 3
		Me.mnudiv.Text = "/"
		'
		'mnuequals
		'
		Me.mnuequals.Index = 4
		Me.mnuequals.Text = "="
		'
		'mnumemory
		'
		Me.mnumemory.Index = 3
		Me.mnumemory.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnumemstore, Me.mnumemuse})
		Me.mnumemory.Text = "&Memory"
		'
		'mnumemstore
		'
		Me.mnumemstore.Index = 0
		Me.mnumemstore.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnumem1, Me.mnumem2, Me.mnumem3, Me.mnumem4})
		Me.mnumemstore.Text = "&Store"
		'
		'mnumem1
		'
		Me.mnumem1.Index = 0
		Me.mnumem1.Text = "M1"
		'
		'mnumem2
		'
		Me.mnumem2.Index = 1
		Me.mnumem2.Text = "M2"
		'
		'mnumem3
		'
		Me.mnumem3.Index = 2
		Me.mnumem3.Text = "M3"
		'
		'mnumem4
		'
		Me.mnumem4.Index = 3
		Me.mnumem4.Text = "M4"
		'
		'mnumemuse
		'
		Me.mnumemuse.Index = 1
		Me.mnumemuse.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnurmem1, Me.mnurmem2, Me.mnurmem3, Me.mnurmem4})
		Me.mnumemuse.Text = "&Use"
		'
		'mnurmem1
		'
		Me.mnurmem1.Index = 0
		Me.mnurmem1.Text = "M1"
		'
		'mnurmem2
		'
		Me.mnurmem2.Index = 1
		Me.mnurmem2.Text = "M2"
		'
		'mnurmem3
		'
		Me.mnurmem3.Index = 2
		Me.mnurmem3.Text = "M3"
		'
		'mnurmem4
		'
		Me.mnurmem4.Index = 3
		Me.mnurmem4.Text = "M4"
		'
		'mnuconstants
		'
		Me.mnuconstants.Index = 2
		Me.mnuconstants.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuextra, Me.mnufar, Me.mnuelem, Me.mnupro, Me.mnuperm, Me.mnubolt, Me.mnumol, Me.mnuryd, Me.mnuato, Me.mnuspeed, Me.mnuavo, Me.mnuele, Me.mnuper, Me.mnugra, Me.mnuuni, Me.mnuste, Me.mnucur, Me.mnuelect, Me.mnuneu, Me.mnugrat, Me.mnurat, Me.mnuboh, Me.mnupla})
		Me.mnuconstants.Text = "c&Onstants"
		'
		'mnuextra
		'
		Me.mnuextra.Index = 0
		Me.mnuextra.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnumuron, Me.mnuhydrogenatommass, Me.mnudeuterium, Me.mnuhelium, Me.mnuelectcomp, Me.mnuelectron, Me.mnuprotonmag, Me.mnubohr, Me.mnunuclear})
		Me.mnuextra.Text = "eXtra constants"
		'
		'mnumuron
		'
		Me.mnumuron.Index = 0
		Me.mnumuron.Text = "m&Uron"
		'
		'mnuhydrogenatommass
		'
		Me.mnuhydrogenatommass.Index = 1
		Me.mnuhydrogenatommass.Text = "&Hydrogen atom Mass"
		'
		'mnudeuterium
		'
		Me.mnudeuterium.Index = 2
		Me.mnudeuterium.Text = "&Deuterium atom mass"
		'
		'mnuhelium
		'
		Me.mnuhelium.Index = 3
		Me.mnuhelium.Text = "h&Elium atom mass"
		'
		'mnuelectcomp
		'
		Me.mnuelectcomp.Index = 4
		Me.mnuelectcomp.Text = "e&lectron compton wavelength"
		'
		'mnuelectron
		'
		Me.mnuelectron.Index = 5
		Me.mnuelectron.Text = "ele&Ctron magnetic moment"
		'
		'mnuprotonmag
		'
		Me.mnuprotonmag.Index = 6
		Me.mnuprotonmag.Text = "&Proton magnetic moment"
		'
		'mnubohr
		'
		Me.mnubohr.Index = 7
		Me.mnubohr.Text = "&Bohr magneton"
		'
		'mnunuclear
		'
		Me.mnunuclear.Index = 8
		Me.mnunuclear.Text = "&Nuclear magneton"
		'
		'mnufar
		'
		Me.mnufar.Index = 1
		Me.mnufar.Text = "&Faraday constant"
		'
		'mnuelem
		'
		Me.mnuelem.Index = 2
		Me.mnuelem.Text = "&Elementary charge"
		'
		'mnupro
		'
		Me.mnupro.Index = 3
		Me.mnupro.Text = "&Proton mass"
		'
		'mnuperm
		'
		Me.mnuperm.Index = 4
		Me.mnuperm.Text = "pe&Rmeability constant"
		'
		'mnubolt
		'
		Me.mnubolt.Index = 5
		Me.mnubolt.Text = "&Boltzmann constant"
		'
		'mnumol
		'
		Me.mnumol.Index = 6
		Me.mnumol.Text = "&Molar volume"
		'
		'mnuryd
		'
		Me.mnuryd.Index = 7
		Me.mnuryd.Text = "&Rydberg constant"
		'
		'mnuato
		'
		Me.mnuato.Index = 8
		Me.mnuato.Text = "&Atomic mass"
		'
		'mnuspeed
		'
		Me.mnuspeed.Index = 9
		Me.mnuspeed.Text = "&Speed of light"
		'
		'mnuavo
		'
		Me.mnuavo.Index = 10
		Me.mnuavo.Text = "a&Vogadros number"
		'
		'mnuele
		'
		Me.mnuele.Index = 11
		Me.mnuele.Text = "e&Lectron mass"
		'
		'mnuper
		'
		Me.mnuper.Index = 12
		Me.mnuper.Text = "perm&Ittivity constant"
		'
		'mnugra
		'
		Me.mnugra.Index = 13
		Me.mnugra.Text = "&Gravitational constant"
		'
		'mnuuni
		'
		Me.mnuuni.Index = 14
		Me.mnuuni.Text = "u&Niversal gas constant"
		'
		'mnuste
		'
		Me.mnuste.Index = 15
		Me.mnuste.Text = "&Stefan-botlzman constant"
		'
		'mnucur
		'
		Me.mnucur.Index = 16
		Me.mnucur.Text = "&Curie constant..."
		'
		'mnuelect
		'
		Me.mnuelect.Index = 17
		Me.mnuelect.Text = "elec&Tron"
		'
		'mnuneu
		'
		Me.mnuneu.Index = 18
		Me.mnuneu.Text = "&Neutron mass"
		'
		'mnugrat
		'
		Me.mnugrat.Index = 19
		Me.mnugrat.Text = "gra&Vitation"
		'
		'mnurat
		'
		Me.mnurat.Index = 20
		Me.mnurat.Text = "rati&O proton to electron mass"
		'
		'mnuboh
		'
		Me.mnuboh.Index = 21
		Me.mnuboh.Text = "bo&Hr radius"
		'
		'mnupla
		'
		Me.mnupla.Index = 22
		Me.mnupla.Text = "planc&K constant"
		'
		'richtxt_readout
		'
		Me.richtxt_readout.Location = New System.Drawing.Point(10, 64)
		Me.richtxt_readout.Name = "richtxt_readout"
		Me.richtxt_readout.Size = New System.Drawing.Size(464, 53)
		Me.richtxt_readout.TabIndex = 96
		Me.richtxt_readout.Text = ""
		'
		'Calculator
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(482, 527)
		Me.Controls.Add(Me.richtxt_readout)
		Me.Controls.Add(Me.ccpi)
		Me.Controls.Add(Me.sqrt)
		Me.Controls.Add(Me.sqr)
		Me.Controls.Add(Me.ypx)
		Me.Controls.Add(Me.cmd_inv_trig)
		Me.Controls.Add(Me._Operator_6)
		Me.Controls.Add(Me._Operator_5)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.ttan)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me.dalton)
		Me.Controls.Add(Me.curie_const)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.bohrcon)
		Me.Controls.Add(Me.rybergcon)
		Me.Controls.Add(Me.volmcon)
		Me.Controls.Add(Me.boltcon)
		Me.Controls.Add(Me.pmeacon)
		Me.Controls.Add(Me.mprocon)
		Me.Controls.Add(Me.remecon)
		Me.Controls.Add(Me.facon)
		Me.Controls.Add(Me.mve)
		Me.Controls.Add(Me.gav)
		Me.Controls.Add(Me.kn)
		Me.Controls.Add(Me.rgas)
		Me.Controls.Add(Me.planke)
		Me.Controls.Add(Me.epson)
		Me.Controls.Add(Me.cme)
		Me.Controls.Add(Me.ce)
		Me.Controls.Add(Me.cav)
		Me.Controls.Add(Me.lght)
		Me.Controls.Add(Me.hy)
		Me.Controls.Add(Me.mo)
		Me.Controls.Add(Me.grav)
		Me.Controls.Add(Me.ccdone)
		Me.Controls.Add(Me.cccos)
		Me.Controls.Add(Me.ccsin)
		Me.Controls.Add(Me.degms)
		Me.Controls.Add(Me.drtan)
		Me.Controls.Add(Me._Number_7)
		Me.Controls.Add(Me._Number_8)
		Me.Controls.Add(Me._Number_9)
		Me.Controls.Add(Me.Cancel)
		Me.Controls.Add(Me.CancelEntry)
		Me.Controls.Add(Me._Number_4)
		Me.Controls.Add(Me._Number_5)
		Me.Controls.Add(Me._Number_6)
		Me.Controls.Add(Me._Operator_1)
		Me.Controls.Add(Me._Operator_3)
		Me.Controls.Add(Me._Number_1)
		Me.Controls.Add(Me._Number_2)
		Me.Controls.Add(Me._Number_3)
		Me.Controls.Add(Me._Operator_2)
		Me.Controls.Add(Me._Operator_0)
		Me.Controls.Add(Me._Number_0)
		Me.Controls.Add(Me.Decimal_Renamed)
		Me.Controls.Add(Me._Operator_4)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.inv)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me.m4lab)
		Me.Controls.Add(Me.m3lab)
		Me.Controls.Add(Me.m2lab)
		Me.Controls.Add(Me.m1lab)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me.hyp)
		Me.Controls.Add(Me.itan)
		Me.Controls.Add(Me.nlabel)
		Me.Controls.Add(Me.shlight)
		Me.Controls.Add(Me.lrad)
		Me.Controls.Add(Me.ldeg)
		Me.Controls.Add(Me.lmem)
		Me.Controls.Add(Me.Readout)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(157, 4)
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.Name = "Calculator"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Calculator"
		Me.ResumeLayout(False)

	End Sub
#End Region 

End Class
