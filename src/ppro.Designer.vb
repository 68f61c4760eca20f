Partial Class ppro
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ppro))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me.ppexit = New System.Windows.Forms.Button()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.s1 = New System.Windows.Forms.Label()
		Me.s2 = New System.Windows.Forms.Label()
		Me.s3 = New System.Windows.Forms.Label()
		Me.s4 = New System.Windows.Forms.Label()
		Me.s5 = New System.Windows.Forms.Label()
		Me.s6 = New System.Windows.Forms.Label()
		Me.s7 = New System.Windows.Forms.Label()
		Me.s8 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.ntrons = New System.Windows.Forms.Label()
		Me._sheat_20 = New System.Windows.Forms.Label()
		Me.shelem = New System.Windows.Forms.Label()
		Me._bpoint_19 = New System.Windows.Forms.Label()
		Me.bpelem = New System.Windows.Forms.Label()
		Me._mpoint_18 = New System.Windows.Forms.Label()
		Me.mpelem = New System.Windows.Forms.Label()
		Me._Label121_17 = New System.Windows.Forms.Label()
		Me.delem = New System.Windows.Forms.Label()
		Me._Label121_16 = New System.Windows.Forms.Label()
		Me.mlmass = New System.Windows.Forms.Label()
		Me._Anum_15 = New System.Windows.Forms.Label()
		Me.znum = New System.Windows.Forms.Label()
		Me._ename_14 = New System.Windows.Forms.Label()
		Me.elname = New System.Windows.Forms.Label()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Text = "Element Properties"
		Me.ClientSize = New System.Drawing.Size(507, 379)
		Me.Location = New System.Drawing.Point(11, 60)
		Me.Icon = CType(resources.GetObject("ppro.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "ppro"
		Me.ppexit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.ppexit.Text = "e&Xit"
		Me.ppexit.Size = New System.Drawing.Size(113, 39)
		Me.ppexit.Location = New System.Drawing.Point(385, 337)
		Me.ppexit.TabIndex = 0
		Me.ppexit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ppexit.BackColor = System.Drawing.SystemColors.Control
		Me.ppexit.CausesValidation = True
		Me.ppexit.Enabled = True
		Me.ppexit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ppexit.Cursor = System.Windows.Forms.Cursors.Default
		Me.ppexit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ppexit.TabStop = True
		Me.ppexit.Name = "ppexit"
		Me.Label7.Text = "Properties at pressure of 1 atm"
		Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Size = New System.Drawing.Size(225, 29)
		Me.Label7.Location = New System.Drawing.Point(218, 34)
		Me.Label7.TabIndex = 31
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Enabled = True
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.UseMnemonic = True
		Me.Label7.Visible = True
		Me.Label7.AutoSize = False
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label7.Name = "Label7"
		Me.Label6.Text = "J/(g deg C)   at  25  deg C"
		Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.Size = New System.Drawing.Size(192, 23)
		Me.Label6.Location = New System.Drawing.Point(217, 223)
		Me.Label6.TabIndex = 30
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Enabled = True
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.UseMnemonic = True
		Me.Label6.Visible = True
		Me.Label6.AutoSize = False
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label6.Name = "Label6"
		Me.Label5.Text = "deg C"
		Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.Size = New System.Drawing.Size(115, 23)
		Me.Label5.Location = New System.Drawing.Point(218, 176)
		Me.Label5.TabIndex = 29
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Enabled = True
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.UseMnemonic = True
		Me.Label5.Visible = True
		Me.Label5.AutoSize = False
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label5.Name = "Label5"
		Me.Label4.Text = "deg C"
		Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.Size = New System.Drawing.Size(97, 23)
		Me.Label4.Location = New System.Drawing.Point(218, 140)
		Me.Label4.TabIndex = 28
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label3.Text = "g/cm^3   at  20 deg C"
		Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Size = New System.Drawing.Size(169, 23)
		Me.Label3.Location = New System.Drawing.Point(218, 106)
		Me.Label3.TabIndex = 27
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label1.Text = "g/mol"
		Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Size = New System.Drawing.Size(65, 23)
		Me.Label1.Location = New System.Drawing.Point(218, 70)
		Me.Label1.TabIndex = 26
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Label17.Text = "Electronic  Structure"
		Me.Label17.ForeColor = System.Drawing.Color.Blue
		Me.Label17.Size = New System.Drawing.Size(173, 33)
		Me.Label17.Location = New System.Drawing.Point(4, 298)
		Me.Label17.TabIndex = 25
		Me.Label17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label17.BackColor = System.Drawing.SystemColors.Control
		Me.Label17.Enabled = True
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.UseMnemonic = True
		Me.Label17.Visible = True
		Me.Label17.AutoSize = False
		Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label17.Name = "Label17"
		Me.s1.Size = New System.Drawing.Size(52, 22)
		Me.s1.Location = New System.Drawing.Point(184, 300)
		Me.s1.TabIndex = 24
		Me.s1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s1.BackColor = System.Drawing.SystemColors.Control
		Me.s1.Enabled = True
		Me.s1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s1.Cursor = System.Windows.Forms.Cursors.Default
		Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s1.UseMnemonic = True
		Me.s1.Visible = True
		Me.s1.AutoSize = False
		Me.s1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s1.Name = "s1"
		Me.s2.Size = New System.Drawing.Size(32, 22)
		Me.s2.Location = New System.Drawing.Point(244, 290)
		Me.s2.TabIndex = 23
		Me.s2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s2.BackColor = System.Drawing.SystemColors.Control
		Me.s2.Enabled = True
		Me.s2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s2.Cursor = System.Windows.Forms.Cursors.Default
		Me.s2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s2.UseMnemonic = True
		Me.s2.Visible = True
		Me.s2.AutoSize = False
		Me.s2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s2.Name = "s2"
		Me.s3.Size = New System.Drawing.Size(22, 22)
		Me.s3.Location = New System.Drawing.Point(284, 300)
		Me.s3.TabIndex = 22
		Me.s3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s3.BackColor = System.Drawing.SystemColors.Control
		Me.s3.Enabled = True
		Me.s3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s3.Cursor = System.Windows.Forms.Cursors.Default
		Me.s3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s3.UseMnemonic = True
		Me.s3.Visible = True
		Me.s3.AutoSize = False
		Me.s3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s3.Name = "s3"
		Me.s4.Size = New System.Drawing.Size(22, 22)
		Me.s4.Location = New System.Drawing.Point(314, 290)
		Me.s4.TabIndex = 21
		Me.s4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s4.BackColor = System.Drawing.SystemColors.Control
		Me.s4.Enabled = True
		Me.s4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s4.Cursor = System.Windows.Forms.Cursors.Default
		Me.s4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s4.UseMnemonic = True
		Me.s4.Visible = True
		Me.s4.AutoSize = False
		Me.s4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s4.Name = "s4"
		Me.s5.Size = New System.Drawing.Size(22, 22)
		Me.s5.Location = New System.Drawing.Point(344, 300)
		Me.s5.TabIndex = 20
		Me.s5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s5.BackColor = System.Drawing.SystemColors.Control
		Me.s5.Enabled = True
		Me.s5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s5.Cursor = System.Windows.Forms.Cursors.Default
		Me.s5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s5.UseMnemonic = True
		Me.s5.Visible = True
		Me.s5.AutoSize = False
		Me.s5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s5.Name = "s5"
		Me.s6.Size = New System.Drawing.Size(32, 22)
		Me.s6.Location = New System.Drawing.Point(374, 290)
		Me.s6.TabIndex = 19
		Me.s6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s6.BackColor = System.Drawing.SystemColors.Control
		Me.s6.Enabled = True
		Me.s6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s6.Cursor = System.Windows.Forms.Cursors.Default
		Me.s6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s6.UseMnemonic = True
		Me.s6.Visible = True
		Me.s6.AutoSize = False
		Me.s6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s6.Name = "s6"
		Me.s7.Size = New System.Drawing.Size(32, 22)
		Me.s7.Location = New System.Drawing.Point(414, 300)
		Me.s7.TabIndex = 18
		Me.s7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s7.BackColor = System.Drawing.SystemColors.Control
		Me.s7.Enabled = True
		Me.s7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s7.Cursor = System.Windows.Forms.Cursors.Default
		Me.s7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s7.UseMnemonic = True
		Me.s7.Visible = True
		Me.s7.AutoSize = False
		Me.s7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s7.Name = "s7"
		Me.s8.Size = New System.Drawing.Size(22, 22)
		Me.s8.Location = New System.Drawing.Point(464, 290)
		Me.s8.TabIndex = 17
		Me.s8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.s8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.s8.BackColor = System.Drawing.SystemColors.Control
		Me.s8.Enabled = True
		Me.s8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.s8.Cursor = System.Windows.Forms.Cursors.Default
		Me.s8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.s8.UseMnemonic = True
		Me.s8.Visible = True
		Me.s8.AutoSize = False
		Me.s8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.s8.Name = "s8"
		Me.Label2.Text = "neutrons"
		Me.Label2.ForeColor = System.Drawing.Color.Blue
		Me.Label2.Size = New System.Drawing.Size(94, 29)
		Me.Label2.Location = New System.Drawing.Point(5, 259)
		Me.Label2.TabIndex = 16
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me.ntrons.Size = New System.Drawing.Size(52, 22)
		Me.ntrons.Location = New System.Drawing.Point(107, 259)
		Me.ntrons.TabIndex = 15
		Me.ntrons.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ntrons.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.ntrons.BackColor = System.Drawing.SystemColors.Control
		Me.ntrons.Enabled = True
		Me.ntrons.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ntrons.Cursor = System.Windows.Forms.Cursors.Default
		Me.ntrons.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ntrons.UseMnemonic = True
		Me.ntrons.Visible = True
		Me.ntrons.AutoSize = False
		Me.ntrons.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.ntrons.Name = "ntrons"
		Me._sheat_20.Text = "Specific Heat"
		Me._sheat_20.ForeColor = System.Drawing.Color.Blue
		Me._sheat_20.Size = New System.Drawing.Size(108, 32)
		Me._sheat_20.Location = New System.Drawing.Point(2, 222)
		Me._sheat_20.TabIndex = 14
		Me._sheat_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._sheat_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._sheat_20.BackColor = System.Drawing.SystemColors.Control
		Me._sheat_20.Enabled = True
		Me._sheat_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._sheat_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._sheat_20.UseMnemonic = True
		Me._sheat_20.Visible = True
		Me._sheat_20.AutoSize = False
		Me._sheat_20.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._sheat_20.Name = "_sheat_20"
		Me.shelem.Size = New System.Drawing.Size(102, 22)
		Me.shelem.Location = New System.Drawing.Point(112, 223)
		Me.shelem.TabIndex = 13
		Me.shelem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.shelem.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.shelem.BackColor = System.Drawing.SystemColors.Control
		Me.shelem.Enabled = True
		Me.shelem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.shelem.Cursor = System.Windows.Forms.Cursors.Default
		Me.shelem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.shelem.UseMnemonic = True
		Me.shelem.Visible = True
		Me.shelem.AutoSize = False
		Me.shelem.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.shelem.Name = "shelem"
		Me._bpoint_19.Text = "Boiling point"
		Me._bpoint_19.ForeColor = System.Drawing.Color.Blue
		Me._bpoint_19.Size = New System.Drawing.Size(104, 35)
		Me._bpoint_19.Location = New System.Drawing.Point(3, 175)
		Me._bpoint_19.TabIndex = 12
		Me._bpoint_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._bpoint_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._bpoint_19.BackColor = System.Drawing.SystemColors.Control
		Me._bpoint_19.Enabled = True
		Me._bpoint_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._bpoint_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._bpoint_19.UseMnemonic = True
		Me._bpoint_19.Visible = True
		Me._bpoint_19.AutoSize = False
		Me._bpoint_19.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._bpoint_19.Name = "_bpoint_19"
		Me.bpelem.Size = New System.Drawing.Size(91, 21)
		Me.bpelem.Location = New System.Drawing.Point(112, 175)
		Me.bpelem.TabIndex = 11
		Me.bpelem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bpelem.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.bpelem.BackColor = System.Drawing.SystemColors.Control
		Me.bpelem.Enabled = True
		Me.bpelem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bpelem.Cursor = System.Windows.Forms.Cursors.Default
		Me.bpelem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bpelem.UseMnemonic = True
		Me.bpelem.Visible = True
		Me.bpelem.AutoSize = False
		Me.bpelem.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.bpelem.Name = "bpelem"
		Me._mpoint_18.Text = "Melting Point"
		Me._mpoint_18.ForeColor = System.Drawing.Color.Blue
		Me._mpoint_18.Size = New System.Drawing.Size(99, 32)
		Me._mpoint_18.Location = New System.Drawing.Point(8, 140)
		Me._mpoint_18.TabIndex = 10
		Me._mpoint_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._mpoint_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._mpoint_18.BackColor = System.Drawing.SystemColors.Control
		Me._mpoint_18.Enabled = True
		Me._mpoint_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._mpoint_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mpoint_18.UseMnemonic = True
		Me._mpoint_18.Visible = True
		Me._mpoint_18.AutoSize = False
		Me._mpoint_18.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._mpoint_18.Name = "_mpoint_18"
		Me.mpelem.Size = New System.Drawing.Size(81, 21)
		Me.mpelem.Location = New System.Drawing.Point(112, 140)
		Me.mpelem.TabIndex = 9
		Me.mpelem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mpelem.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.mpelem.BackColor = System.Drawing.SystemColors.Control
		Me.mpelem.Enabled = True
		Me.mpelem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mpelem.Cursor = System.Windows.Forms.Cursors.Default
		Me.mpelem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mpelem.UseMnemonic = True
		Me.mpelem.Visible = True
		Me.mpelem.AutoSize = False
		Me.mpelem.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.mpelem.Name = "mpelem"
		Me._Label121_17.Text = "Density"
		Me._Label121_17.ForeColor = System.Drawing.Color.Blue
		Me._Label121_17.Size = New System.Drawing.Size(100, 32)
		Me._Label121_17.Location = New System.Drawing.Point(8, 100)
		Me._Label121_17.TabIndex = 8
		Me._Label121_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label121_17.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_17.Enabled = True
		Me._Label121_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_17.UseMnemonic = True
		Me._Label121_17.Visible = True
		Me._Label121_17.AutoSize = False
		Me._Label121_17.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label121_17.Name = "_Label121_17"
		Me.delem.Size = New System.Drawing.Size(91, 21)
		Me.delem.Location = New System.Drawing.Point(112, 105)
		Me.delem.TabIndex = 7
		Me.delem.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.delem.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.delem.BackColor = System.Drawing.SystemColors.Control
		Me.delem.Enabled = True
		Me.delem.ForeColor = System.Drawing.SystemColors.ControlText
		Me.delem.Cursor = System.Windows.Forms.Cursors.Default
		Me.delem.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.delem.UseMnemonic = True
		Me.delem.Visible = True
		Me.delem.AutoSize = False
		Me.delem.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.delem.Name = "delem"
		Me._Label121_16.Text = "         Mr"
		Me._Label121_16.ForeColor = System.Drawing.Color.Blue
		Me._Label121_16.Size = New System.Drawing.Size(68, 24)
		Me._Label121_16.Location = New System.Drawing.Point(8, 68)
		Me._Label121_16.TabIndex = 6
		Me._Label121_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label121_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label121_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label121_16.Enabled = True
		Me._Label121_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label121_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label121_16.UseMnemonic = True
		Me._Label121_16.Visible = True
		Me._Label121_16.AutoSize = False
		Me._Label121_16.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label121_16.Name = "_Label121_16"
		Me.mlmass.Size = New System.Drawing.Size(81, 21)
		Me.mlmass.Location = New System.Drawing.Point(112, 70)
		Me.mlmass.TabIndex = 5
		Me.mlmass.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mlmass.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.mlmass.BackColor = System.Drawing.SystemColors.Control
		Me.mlmass.Enabled = True
		Me.mlmass.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mlmass.Cursor = System.Windows.Forms.Cursors.Default
		Me.mlmass.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mlmass.UseMnemonic = True
		Me.mlmass.Visible = True
		Me.mlmass.AutoSize = False
		Me.mlmass.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.mlmass.Name = "mlmass"
		Me._Anum_15.Text = "Atomic No."
		Me._Anum_15.ForeColor = System.Drawing.Color.Blue
		Me._Anum_15.Size = New System.Drawing.Size(93, 29)
		Me._Anum_15.Location = New System.Drawing.Point(8, 34)
		Me._Anum_15.TabIndex = 4
		Me._Anum_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Anum_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Anum_15.BackColor = System.Drawing.SystemColors.Control
		Me._Anum_15.Enabled = True
		Me._Anum_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Anum_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Anum_15.UseMnemonic = True
		Me._Anum_15.Visible = True
		Me._Anum_15.AutoSize = False
		Me._Anum_15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Anum_15.Name = "_Anum_15"
		Me.znum.Size = New System.Drawing.Size(71, 21)
		Me.znum.Location = New System.Drawing.Point(112, 35)
		Me.znum.TabIndex = 3
		Me.znum.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.znum.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.znum.BackColor = System.Drawing.SystemColors.Control
		Me.znum.Enabled = True
		Me.znum.ForeColor = System.Drawing.SystemColors.ControlText
		Me.znum.Cursor = System.Windows.Forms.Cursors.Default
		Me.znum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.znum.UseMnemonic = True
		Me.znum.Visible = True
		Me.znum.AutoSize = False
		Me.znum.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.znum.Name = "znum"
		Me._ename_14.Text = "Element Name"
		Me._ename_14.ForeColor = System.Drawing.Color.Red
		Me._ename_14.Size = New System.Drawing.Size(107, 21)
		Me._ename_14.Location = New System.Drawing.Point(7, 7)
		Me._ename_14.TabIndex = 2
		Me._ename_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._ename_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._ename_14.BackColor = System.Drawing.SystemColors.Control
		Me._ename_14.Enabled = True
		Me._ename_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._ename_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ename_14.UseMnemonic = True
		Me._ename_14.Visible = True
		Me._ename_14.AutoSize = False
		Me._ename_14.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._ename_14.Name = "_ename_14"
		Me.elname.Size = New System.Drawing.Size(161, 21)
		Me.elname.Location = New System.Drawing.Point(119, 7)
		Me.elname.TabIndex = 1
		Me.elname.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.elname.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.elname.BackColor = System.Drawing.SystemColors.Control
		Me.elname.Enabled = True
		Me.elname.ForeColor = System.Drawing.SystemColors.ControlText
		Me.elname.Cursor = System.Windows.Forms.Cursors.Default
		Me.elname.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.elname.UseMnemonic = True
		Me.elname.Visible = True
		Me.elname.AutoSize = False
		Me.elname.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.elname.Name = "elname"
		Me.Controls.Add(ppexit)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label5)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label17)
		Me.Controls.Add(s1)
		Me.Controls.Add(s2)
		Me.Controls.Add(s3)
		Me.Controls.Add(s4)
		Me.Controls.Add(s5)
		Me.Controls.Add(s6)
		Me.Controls.Add(s7)
		Me.Controls.Add(s8)
		Me.Controls.Add(Label2)
		Me.Controls.Add(ntrons)
		Me.Controls.Add(_sheat_20)
		Me.Controls.Add(shelem)
		Me.Controls.Add(_bpoint_19)
		Me.Controls.Add(bpelem)
		Me.Controls.Add(_mpoint_18)
		Me.Controls.Add(mpelem)
		Me.Controls.Add(_Label121_17)
		Me.Controls.Add(delem)
		Me.Controls.Add(_Label121_16)
		Me.Controls.Add(mlmass)
		Me.Controls.Add(_Anum_15)
		Me.Controls.Add(znum)
		Me.Controls.Add(_ename_14)
		Me.Controls.Add(elname)
	End Sub
	Public WithEvents ppexit As System.Windows.Forms.Button
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents s1 As System.Windows.Forms.Label
	Public WithEvents s2 As System.Windows.Forms.Label
	Public WithEvents s3 As System.Windows.Forms.Label
	Public WithEvents s4 As System.Windows.Forms.Label
	Public WithEvents s5 As System.Windows.Forms.Label
	Public WithEvents s6 As System.Windows.Forms.Label
	Public WithEvents s7 As System.Windows.Forms.Label
	Public WithEvents s8 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents ntrons As System.Windows.Forms.Label
	Public WithEvents _sheat_20 As System.Windows.Forms.Label
	Public WithEvents shelem As System.Windows.Forms.Label
	Public WithEvents _bpoint_19 As System.Windows.Forms.Label
	Public WithEvents bpelem As System.Windows.Forms.Label
	Public WithEvents _mpoint_18 As System.Windows.Forms.Label
	Public WithEvents mpelem As System.Windows.Forms.Label
	Public WithEvents _Label121_17 As System.Windows.Forms.Label
	Public WithEvents delem As System.Windows.Forms.Label
	Public WithEvents _Label121_16 As System.Windows.Forms.Label
	Public WithEvents mlmass As System.Windows.Forms.Label
	Public WithEvents _Anum_15 As System.Windows.Forms.Label
	Public WithEvents znum As System.Windows.Forms.Label
	Public WithEvents _ename_14 As System.Windows.Forms.Label
	Public WithEvents elname As System.Windows.Forms.Label
#End Region 
End Class
