Imports Microsoft.VisualBasic.Compatibility
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#Region "Component Designer generated code "

    Private Sub InitializeComponentPart9()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me._Text5_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_10.Location = New System.Drawing.Point(720, 274)
        Me._Text5_10.MaxLength = 0
        Me._Text5_10.Name = "_Text5_10"
        Me._Text5_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_10.Size = New System.Drawing.Size(17, 20)
        Me._Text5_10.TabIndex = 79
        Me._Text5_10.Text = "0"
        Me._Text5_10.Visible = False
        Me._Text5_11.AcceptsReturn = True
        Me._Text5_11.AutoSize = False
        Me._Text5_11.BackColor = System.Drawing.SystemColors.Window
        Me._Text5_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text5_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Text5_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text5_11.Location = New System.Drawing.Point(711, 272)
        Me._Text5_11.MaxLength = 0
        Me._Text5_11.Name = "_Text5_11"
        Me._Text5_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text5_11.Size = New System.Drawing.Size(17, 20)
        Me._Text5_11.TabIndex = 78
        Me._Text5_11.Text = "0"
        Me._Text5_11.Visible = False
        Me.next_comp.BackColor = System.Drawing.SystemColors.Control
        Me.next_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.next_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.next_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.next_comp.Location = New System.Drawing.Point(9, 429)
        Me.next_comp.Name = "next_comp"
        Me.next_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.next_comp.Size = New System.Drawing.Size(119, 32)
        Me.next_comp.TabIndex = 47
        Me.next_comp.Text = "&Next Comp."
        Me.prod_comp.BackColor = System.Drawing.SystemColors.Control
        Me.prod_comp.Cursor = System.Windows.Forms.Cursors.Default
        Me.prod_comp.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prod_comp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.prod_comp.Location = New System.Drawing.Point(135, 430)
        Me.prod_comp.Name = "prod_comp"
        Me.prod_comp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prod_comp.Size = New System.Drawing.Size(119, 31)
        Me.prod_comp.TabIndex = 48
        Me.prod_comp.Text = "Next &Comp. Product Stream"
        Me.h_change.BackColor = System.Drawing.SystemColors.Control
        Me.h_change.Cursor = System.Windows.Forms.Cursors.Default
        Me.h_change.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h_change.ForeColor = System.Drawing.SystemColors.ControlText
        Me.h_change.Location = New System.Drawing.Point(261, 429)
        Me.h_change.Name = "h_change"
        Me.h_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.h_change.Size = New System.Drawing.Size(119, 32)
        Me.h_change.TabIndex = 49
        Me.h_change.Text = "He&At Change"
        Me.en_okay.BackColor = System.Drawing.SystemColors.Control
        Me.en_okay.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_okay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_okay.Location = New System.Drawing.Point(579, 63)
        Me.en_okay.Name = "en_okay"
        Me.en_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_okay.Size = New System.Drawing.Size(50, 29)
        Me.en_okay.TabIndex = 40
        Me.en_okay.Text = "&Okay"
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(645, 431)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(73, 25)
        Me.Command1.TabIndex = 51
        Me.Command1.Text = "c&Lear grid"
        Me.Temp_change.AcceptsReturn = True
        Me.Temp_change.AutoSize = False
        Me.Temp_change.BackColor = System.Drawing.SystemColors.Window
        Me.Temp_change.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Temp_change.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temp_change.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Temp_change.Location = New System.Drawing.Point(213, 341)
        Me.Temp_change.MaxLength = 0
        Me.Temp_change.Name = "Temp_change"
        Me.Temp_change.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Temp_change.Size = New System.Drawing.Size(33, 19)
        Me.Temp_change.TabIndex = 46
        Me.Temp_change.Text = "1"
        Me.pstreams.AcceptsReturn = True
        Me.pstreams.AutoSize = False
        Me.pstreams.BackColor = System.Drawing.SystemColors.Window
        Me.pstreams.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pstreams.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pstreams.ForeColor = System.Drawing.SystemColors.WindowText
        Me.pstreams.Location = New System.Drawing.Point(312, 67)
        Me.pstreams.MaxLength = 0
        Me.pstreams.Name = "pstreams"
        Me.pstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pstreams.Size = New System.Drawing.Size(31, 19)
        Me.pstreams.TabIndex = 38
        Me.pstreams.Text = ""
        Me.en_print.BackColor = System.Drawing.SystemColors.Control
        Me.en_print.Cursor = System.Windows.Forms.Cursors.Default
        Me.en_print.Enabled = False
        Me.en_print.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.en_print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.en_print.Location = New System.Drawing.Point(415, 432)
        Me.en_print.Name = "en_print"
        Me.en_print.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.en_print.Size = New System.Drawing.Size(73, 25)
        Me.en_print.TabIndex = 50
        Me.en_print.Text = "Print"
        Me.en_print.Visible = False
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(536, 432)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(73, 25)
        Me.Command2.TabIndex = 52
        Me.Command2.Text = "&Save"
        Me.com_name.AcceptsReturn = True
        Me.com_name.AutoSize = False
        Me.com_name.BackColor = System.Drawing.SystemColors.Window
        Me.com_name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.com_name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.com_name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.com_name.Location = New System.Drawing.Point(212, 268)
        Me.com_name.MaxLength = 0
        Me.com_name.Name = "com_name"
        Me.com_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.com_name.Size = New System.Drawing.Size(138, 22)
        Me.com_name.TabIndex = 43
        Me.com_name.Text = ""
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(10, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(102, 33)
        Me.Label20.TabIndex = 103
        Me.Label20.Text = "Number of Feed Streams ?"
        Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Blue
        Me._Label2_0.Location = New System.Drawing.Point(176, 67)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(131, 33)
        Me._Label2_0.TabIndex = 102
        Me._Label2_0.Text = "Number of Product Streams ?"
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Blue
        Me._Label3_0.Location = New System.Drawing.Point(360, 67)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(155, 33)
        Me._Label3_0.TabIndex = 101
        Me._Label3_0.Text = "Number of Phase change/reactions ?"
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(13, 188)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(121, 25)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "For Feed Stream :"
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(13, 244)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(177, 20)
        Me.Label22.TabIndex = 99
        Me.Label22.Text = "Temperature"
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(13, 268)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(170, 20)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = "Component Name"
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label7_0.ForeColor = System.Drawing.Color.Blue
        Me._Label7_0.Location = New System.Drawing.Point(13, 291)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(177, 20)
        Me._Label7_0.TabIndex = 97
        Me._Label7_0.Text = "Component Flowrate"
        Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_0.ForeColor = System.Drawing.Color.Blue
        Me._Label8_0.Location = New System.Drawing.Point(13, 316)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(185, 21)
        Me._Label8_0.TabIndex = 96
        Me._Label8_0.Text = "Component Heat Capacity"
        Me.nstream.BackColor = System.Drawing.SystemColors.Control
        Me.nstream.Cursor = System.Windows.Forms.Cursors.Default
        Me.nstream.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nstream.ForeColor = System.Drawing.SystemColors.ControlText
        Me.nstream.Location = New System.Drawing.Point(141, 188)
        Me.nstream.Name = "nstream"
        Me.nstream.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nstream.Size = New System.Drawing.Size(25, 25)
        Me.nstream.TabIndex = 95
        Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label10_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label10_1.ForeColor = System.Drawing.Color.Red
        Me._Label10_1.Location = New System.Drawing.Point(212, 188)
        Me._Label10_1.Name = "_Label10_1"
        Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label10_1.Size = New System.Drawing.Size(97, 25)
        Me._Label10_1.TabIndex = 94
        Me._Label10_1.Text = "Enter Data :"
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(13, 219)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(185, 20)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "Number of components"
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Location = New System.Drawing.Point(500, 328)
        Me._Line1_0.Name = "_Line1_0"
        Me._Line1_0.Size = New System.Drawing.Size(120, 1)
        Me._Line1_0.TabIndex = 104
        Me._Line2_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line2_0.Location = New System.Drawing.Point(500, 240)
        Me._Line2_0.Name = "_Line2_0"
        Me._Line2_0.Size = New System.Drawing.Size(1, 88)
        Me._Line2_0.TabIndex = 105
        Me._Line3_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line3_0.Location = New System.Drawing.Point(620, 240)
        Me._Line3_0.Name = "_Line3_0"
        Me._Line3_0.Size = New System.Drawing.Size(1, 88)
        Me._Line3_0.TabIndex = 106
        Me.Line4.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line4.Location = New System.Drawing.Point(500, 240)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(120, 1)
        Me.Line4.TabIndex = 107
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(428, 288)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(72, 1)
        Me.Line5.TabIndex = 108
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(620, 288)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(64, 1)
        Me.Line6.TabIndex = 109
        Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Location = New System.Drawing.Point(556, 192)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(1, 48)
        Me.Line7.TabIndex = 110
        Me._Line8_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line8_0.Location = New System.Drawing.Point(556, 328)
        Me._Line8_0.Name = "_Line8_0"
        Me._Line8_0.Size = New System.Drawing.Size(1, 48)
        Me._Line8_0.TabIndex = 111
        Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_0.ForeColor = System.Drawing.Color.Blue
        Me._Label9_0.Location = New System.Drawing.Point(388, 264)
        Me._Label9_0.Name = "_Label9_0"
        Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_0.Size = New System.Drawing.Size(105, 17)
        Me._Label9_0.TabIndex = 92
        Me._Label9_0.Text = "Feed streams"
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(628, 248)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(89, 33)
        Me.Label40.TabIndex = 91
        Me.Label40.Text = "Product streams"
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(572, 200)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(145, 25)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "Heating/Cooling Stream"
        Me.txtheat1.BackColor = System.Drawing.SystemColors.Control
        Me.txtheat1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtheat1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtheat1.ForeColor = System.Drawing.Color.Red
        Me.txtheat1.Location = New System.Drawing.Point(5, 25)
        Me.txtheat1.Name = "txtheat1"
        Me.txtheat1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtheat1.Size = New System.Drawing.Size(730, 27)
        Me.txtheat1.TabIndex = 89
        Me.Line18.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line18.Location = New System.Drawing.Point(8, 101)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(726, 3)
        Me.Line18.TabIndex = 120
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(13, 341)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(169, 23)
        Me.Label43.TabIndex = 88
        Me.Label43.Text = "Temperature Change"
        Me.n_num_lab.BackColor = System.Drawing.SystemColors.Control
        Me.n_num_lab.Cursor = System.Windows.Forms.Cursors.Default
        Me.n_num_lab.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n_num_lab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.n_num_lab.Location = New System.Drawing.Point(269, 220)
        Me.n_num_lab.Name = "n_num_lab"
        Me.n_num_lab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.n_num_lab.Size = New System.Drawing.Size(33, 17)
        Me.n_num_lab.TabIndex = 87
        Me.pan_instruct.Controls.Add(Me.txt_instruct)
        Me.pan_instruct.Location = New System.Drawing.Point(198, 170)
        Me.pan_instruct.Name = "pan_instruct"
        Me.pan_instruct.Size = New System.Drawing.Size(681, 366)
        Me.pan_instruct.TabIndex = 48
        Me.pan_instruct.Visible = False
        Me.txt_instruct.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_instruct.Location = New System.Drawing.Point(12, 13)
        Me.txt_instruct.Name = "txt_instruct"
        Me.txt_instruct.Size = New System.Drawing.Size(655, 323)
        Me.txt_instruct.TabIndex = 0
        Me.txt_instruct.Text = "Label59"
        Me.txt_instruct.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(963, 643)
        Me.Controls.Add(Me.pan_instruct)
        Me.Controls.Add(Me.pan_heat)
        Me.Controls.Add(Me.truss_pa1)
        Me.Controls.Add(Me.impan)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.panel_units)
        Me.Controls.Add(Me.treeView1)
        Me.Controls.Add(Me.panel_equations)
        Me.Controls.Add(Me.grpbox_chemical)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.mainMenu1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ChemMaths V11.0 - Unregistered"
        Me.panel_units.ResumeLayout(False)
        Me.groupBox1.ResumeLayout(False)
        Me.panel_equations.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.grpbox_chemical.ResumeLayout(False)
        Me.impan.ResumeLayout(False)
        Me.truss_pa1.ResumeLayout(False)
        Me.Frame2_truss.ResumeLayout(False)
        Me.pan_heat.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        Me.Frame10.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        CType(Me.AxMSFlexGriddil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cdilution.ResumeLayout(False)
        Me.redilutionf.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.massoutf.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.unitf.ResumeLayout(False)
        Me.Frammol.ResumeLayout(False)
        CType(Me.molgrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        CType(Me.AxMSFlexGrid_heat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pan_instruct.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

#End Region

End Class
