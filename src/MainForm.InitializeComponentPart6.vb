Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private Sub InitializeComponentPart6()
		Me._Label9_2.Size = New System.Drawing.Size(0, 16)
		Me._Label9_2.TabIndex = 197
		'
		'_Label9_3
		'
		Me._Label9_3.AutoSize = True
		Me._Label9_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_3.Location = New System.Drawing.Point(449, 550)
		Me._Label9_3.Name = "_Label9_3"
		Me._Label9_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_3.Size = New System.Drawing.Size(0, 16)
		Me._Label9_3.TabIndex = 196
		'
		'_Label2_4
		'
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.Color.Blue
		Me._Label2_4.Location = New System.Drawing.Point(130, 127)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(35, 23)
		Me._Label2_4.TabIndex = 195
		Me._Label2_4.Text = "A"
		'
		'_Label3_4
		'
		Me._Label3_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_4.ForeColor = System.Drawing.Color.Blue
		Me._Label3_4.Location = New System.Drawing.Point(180, 128)
		Me._Label3_4.Name = "_Label3_4"
		Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_4.Size = New System.Drawing.Size(71, 21)
		Me._Label3_4.TabIndex = 194
		Me._Label3_4.Text = "chem1"
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.Color.Blue
		Me._Label2_1.Location = New System.Drawing.Point(305, 127)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(31, 24)
		Me._Label2_1.TabIndex = 193
		Me._Label2_1.Text = "B"
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.Color.Blue
		Me._Label3_1.Location = New System.Drawing.Point(355, 127)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(71, 24)
		Me._Label3_1.TabIndex = 192
		Me._Label3_1.Text = "chem2"
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.Color.Blue
		Me._Label2_2.Location = New System.Drawing.Point(540, 127)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(32, 23)
		Me._Label2_2.TabIndex = 191
		Me._Label2_2.Text = "C"
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.Color.Blue
		Me._Label3_2.Location = New System.Drawing.Point(587, 129)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(71, 28)
		Me._Label3_2.TabIndex = 190
		Me._Label3_2.Text = "chem3"
		'
		'_Label2_3
		'
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Enabled = False
		Me._Label2_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.Color.Blue
		Me._Label2_3.Location = New System.Drawing.Point(431, 127)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(25, 17)
		Me._Label2_3.TabIndex = 189
		Me._Label2_3.Text = "D"
		Me._Label2_3.Visible = False
		'
		'_Label3_3
		'
		Me._Label3_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_3.Enabled = False
		Me._Label3_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_3.Location = New System.Drawing.Point(491, 297)
		Me._Label3_3.Name = "_Label3_3"
		Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_3.Size = New System.Drawing.Size(57, 17)
		Me._Label3_3.TabIndex = 188
		Me._Label3_3.Text = "chem4"
		Me._Label3_3.Visible = False
		'
		'_Line1_2
		'
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(461, 138)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(40, 1)
		Me._Line1_2.TabIndex = 200
		'
		'Line44
		'
		Me.Line44.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line44.Location = New System.Drawing.Point(271, 130)
		Me.Line44.Name = "Line44"
		Me.Line44.Size = New System.Drawing.Size(1, 16)
		Me.Line44.TabIndex = 203
		'
		'Line43
		'
		Me.Line43.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line43.Location = New System.Drawing.Point(263, 138)
		Me.Line43.Name = "Line43"
		Me.Line43.Size = New System.Drawing.Size(16, 1)
		Me.Line43.TabIndex = 204
		'
		'Label68
		'
		Me.Label68.BackColor = System.Drawing.SystemColors.Control
		Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label68.ForeColor = System.Drawing.Color.Blue
		Me.Label68.Location = New System.Drawing.Point(5, 254)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(125, 20)
		Me.Label68.TabIndex = 187
		Me.Label68.Text = "MASS :"
		'
		'Label69
		'
		Me.Label69.BackColor = System.Drawing.SystemColors.Control
		Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label69.ForeColor = System.Drawing.Color.Blue
		Me.Label69.Location = New System.Drawing.Point(6, 286)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(94, 21)
		Me.Label69.TabIndex = 186
		Me.Label69.Text = "MOL - WT :"
		'
		'_Label7_5
		'
		Me._Label7_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_5.Location = New System.Drawing.Point(9, 496)
		Me._Label7_5.Name = "_Label7_5"
		Me._Label7_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_5.Size = New System.Drawing.Size(98, 18)
		Me._Label7_5.TabIndex = 185
		'
		'_Label8_7
		'
		Me._Label8_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_7.Location = New System.Drawing.Point(9, 521)
		Me._Label8_7.Name = "_Label8_7"
		Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_7.Size = New System.Drawing.Size(100, 17)
		Me._Label8_7.TabIndex = 184
		'
		'_Label10_0
		'
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label10_0.Location = New System.Drawing.Point(706, 288)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(33, 17)
		Me._Label10_0.TabIndex = 183
		'
		'_Label7_1
		'
		Me._Label7_1.AutoSize = True
		Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_1.Location = New System.Drawing.Point(127, 498)
		Me._Label7_1.Name = "_Label7_1"
		Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_1.Size = New System.Drawing.Size(0, 16)
		Me._Label7_1.TabIndex = 182
		'
		'_Label8_6
		'
		Me._Label8_6.AutoSize = True
		Me._Label8_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_6.Location = New System.Drawing.Point(127, 521)
		Me._Label8_6.Name = "_Label8_6"
		Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_6.Size = New System.Drawing.Size(0, 16)
		Me._Label8_6.TabIndex = 181
		'
		'_Label7_2
		'
		Me._Label7_2.AutoSize = True
		Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_2.Location = New System.Drawing.Point(271, 497)
		Me._Label7_2.Name = "_Label7_2"
		Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_2.Size = New System.Drawing.Size(0, 16)
		Me._Label7_2.TabIndex = 180
		'
		'_Label8_5
		'
		Me._Label8_5.AutoSize = True
		Me._Label8_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_5.Location = New System.Drawing.Point(272, 521)
		Me._Label8_5.Name = "_Label8_5"
		Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_5.Size = New System.Drawing.Size(0, 16)
		Me._Label8_5.TabIndex = 179
		'
		'_Label7_3
		'
		Me._Label7_3.AutoSize = True
		Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_3.Location = New System.Drawing.Point(447, 497)
		Me._Label7_3.Name = "_Label7_3"
		Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_3.Size = New System.Drawing.Size(0, 16)
		Me._Label7_3.TabIndex = 178
		'
		'_Label8_3
		'
		Me._Label8_3.AutoSize = True
		Me._Label8_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_3.Location = New System.Drawing.Point(447, 522)
		Me._Label8_3.Name = "_Label8_3"
		Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_3.Size = New System.Drawing.Size(0, 16)
		Me._Label8_3.TabIndex = 177
		'
		'_Label7_4
		'
		Me._Label7_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label7_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label7_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label7_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label7_4.Location = New System.Drawing.Point(554, 302)
		Me._Label7_4.Name = "_Label7_4"
		Me._Label7_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label7_4.Size = New System.Drawing.Size(33, 17)
		Me._Label7_4.TabIndex = 176
		'
		'_Label8_4
		'
		Me._Label8_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label8_4.Location = New System.Drawing.Point(574, 353)
		Me._Label8_4.Name = "_Label8_4"
		Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_4.Size = New System.Drawing.Size(33, 17)
		Me._Label8_4.TabIndex = 175
		'
		'_Label9_4
		'
		Me._Label9_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label9_4.Location = New System.Drawing.Point(706, 288)
		Me._Label9_4.Name = "_Label9_4"
		Me._Label9_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_4.Size = New System.Drawing.Size(17, 17)
		Me._Label9_4.TabIndex = 174
		'
		'Label70
		'
		Me.Label70.BackColor = System.Drawing.SystemColors.Control
		Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label70.Location = New System.Drawing.Point(11, 473)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(112, 22)
		Me.Label70.TabIndex = 173
		Me.Label70.Text = "Chem. Name"
		'
		'Label71
		'
		Me.Label71.BackColor = System.Drawing.SystemColors.Control
		Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label71.Location = New System.Drawing.Point(132, 473)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(112, 20)
		Me.Label71.TabIndex = 172
		Me.Label71.Text = "Mole Given"
		'
		'Label72
		'
		Me.Label72.BackColor = System.Drawing.SystemColors.Control
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label72.Location = New System.Drawing.Point(269, 473)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(125, 19)
		Me.Label72.TabIndex = 171
		Me.Label72.Text = "Mole Required"
		'
		'Label73
		'
		Me.Label73.BackColor = System.Drawing.SystemColors.Control
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label73.Location = New System.Drawing.Point(423, 473)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(205, 20)
		Me.Label73.TabIndex = 170
		Me.Label73.Text = "Mole remaining/produced"
		'
		'Line42
		'
		Me.Line42.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line42.Location = New System.Drawing.Point(271, 154)
		Me.Line42.Name = "Line42"
		Me.Line42.Size = New System.Drawing.Size(1, 16)
		Me.Line42.TabIndex = 207
		'
		'Line41
		'
		Me.Line41.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line41.Location = New System.Drawing.Point(263, 162)
		Me.Line41.Name = "Line41"
		Me.Line41.Size = New System.Drawing.Size(16, 1)
		Me.Line41.TabIndex = 208
		'
		'Label74
		'
		Me.Label74.BackColor = System.Drawing.SystemColors.Control
		Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label74.ForeColor = System.Drawing.Color.Blue
		Me.Label74.Location = New System.Drawing.Point(5, 315)
		Me.Label74.Name = "Label74"
		Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label74.Size = New System.Drawing.Size(112, 24)
		Me.Label74.TabIndex = 168
		Me.Label74.Text = "Volume :"
		Me.Label74.Visible = False
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(463, 162)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(40, 1)
		Me._Line1_1.TabIndex = 213
		'
		'txtreact1
		'
		Me.txtreact1.BackColor = System.Drawing.SystemColors.Control
		Me.txtreact1.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtreact1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtreact1.ForeColor = System.Drawing.Color.Blue
		Me.txtreact1.Location = New System.Drawing.Point(7, 27)
		Me.txtreact1.Name = "txtreact1"
		Me.txtreact1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtreact1.Size = New System.Drawing.Size(620, 33)
		Me.txtreact1.TabIndex = 166
		Me.txtreact1.Text = "1. Enter values for the Equation : i.e. A =1, chem1 = CH2 etc  .   2. Enter Known" & _
		" values of each chemical i.e. mass, Mol. - WT etc .  3. Enter a Question Mark(?)" & _
		" for the values to be determined.  4. Click the Calculate button to determine th" & _
		"e Equation Values.  (See Help for an example.)"
		'
		'Frame8
		'
		Me.Frame8.BackColor = System.Drawing.SystemColors.Control
		Me.Frame8.Controls.Add(Me.f_text)
		Me.Frame8.Controls.Add(Me.tops_text)
		Me.Frame8.Controls.Add(Me.Command5)
		Me.Frame8.Controls.Add(Me.R_flux)
		Me.Frame8.Controls.Add(Me.bots_text)
		Me.Frame8.Controls.Add(Me.Rel_vol)
		Me.Frame8.Controls.Add(Me.rel_strip)
		Me.Frame8.Controls.Add(Me.Line40)
		Me.Frame8.Controls.Add(Me.Line39)
		Me.Frame8.Controls.Add(Me.Line38)
		Me.Frame8.Controls.Add(Me.Line37)
		Me.Frame8.Controls.Add(Me.Line36)
		Me.Frame8.Controls.Add(Me.Line35)
		Me.Frame8.Controls.Add(Me.Line34)
		Me.Frame8.Controls.Add(Me.Line33)
		Me.Frame8.Controls.Add(Me.Line32)
		Me.Frame8.Controls.Add(Me.Line31)
		Me.Frame8.Controls.Add(Me.Line30)
		Me.Frame8.Controls.Add(Me.Line29)
		Me.Frame8.Controls.Add(Me.Line28)
		Me.Frame8.Controls.Add(Me.Line27)
		Me.Frame8.Controls.Add(Me.Label60)
		Me.Frame8.Controls.Add(Me.Label61)
		Me.Frame8.Controls.Add(Me.Label62)
		Me.Frame8.Controls.Add(Me.Label63)
		Me.Frame8.Controls.Add(Me._Label8_2)
		Me.Frame8.Controls.Add(Me.Label64)
		Me.Frame8.Controls.Add(Me.Label65)
		Me.Frame8.Controls.Add(Me.Rect_num)
		Me.Frame8.Controls.Add(Me.strip_num)
		Me.Frame8.Controls.Add(Me.txtsmoker)
		Me.Frame8.Controls.Add(Me._Label8_1)
		Me.Frame8.Controls.Add(Me.Label67)
		Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame8.ForeColor = System.Drawing.Color.Red
		Me.Frame8.Location = New System.Drawing.Point(0, 0)
		Me.Frame8.Name = "Frame8"
		Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame8.Size = New System.Drawing.Size(742, 570)
		Me.Frame8.TabIndex = 143
		Me.Frame8.TabStop = False
		Me.Frame8.Text = "Smoker Calculations :"
		Me.Frame8.Visible = False
		'
		'f_text
		'
		Me.f_text.AcceptsReturn = True
		Me.f_text.AutoSize = False
		Me.f_text.BackColor = System.Drawing.SystemColors.Window
		Me.f_text.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.f_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.f_text.ForeColor = System.Drawing.SystemColors.WindowText
		Me.f_text.Location = New System.Drawing.Point(400, 205)
		Me.f_text.MaxLength = 0
		Me.f_text.Name = "f_text"
		Me.f_text.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.f_text.Size = New System.Drawing.Size(41, 19)
		Me.f_text.TabIndex = 10
		Me.f_text.Text = "0.5"
		'
		'tops_text
		'
		Me.tops_text.AcceptsReturn = True
		Me.tops_text.AutoSize = False
		Me.tops_text.BackColor = System.Drawing.SystemColors.Window
		Me.tops_text.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tops_text.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tops_text.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tops_text.Location = New System.Drawing.Point(693, 158)
		Me.tops_text.MaxLength = 0
		Me.tops_text.Name = "tops_text"
		Me.tops_text.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tops_text.Size = New System.Drawing.Size(49, 19)
		Me.tops_text.TabIndex = 11
		Me.tops_text.Text = "0.87"
		'
		'Command5
		'
		Me.Command5.BackColor = System.Drawing.SystemColors.Control
		Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command5.Location = New System.Drawing.Point(279, 409)
		Me.Command5.Name = "Command5"
		Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command5.Size = New System.Drawing.Size(97, 33)
		Me.Command5.TabIndex = 13
		Me.Command5.Text = "&Calculate"
		'
		'R_flux
		'
		Me.R_flux.AcceptsReturn = True
		Me.R_flux.AutoSize = False
		Me.R_flux.BackColor = System.Drawing.SystemColors.Window
		Me.R_flux.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.R_flux.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_flux.ForeColor = System.Drawing.SystemColors.WindowText
		Me.R_flux.Location = New System.Drawing.Point(254, 137)
		Me.R_flux.MaxLength = 0
		Me.R_flux.Name = "R_flux"
		Me.R_flux.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.R_flux.Size = New System.Drawing.Size(41, 24)
		Me.R_flux.TabIndex = 7
		Me.R_flux.Text = "8"
		'
		'bots_text
		'
		Me.bots_text.AcceptsReturn = True
		Me.bots_text.AutoSize = False
		Me.bots_text.BackColor = System.Drawing.SystemColors.Window
		Me.bots_text.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.bots_text.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bots_text.ForeColor = System.Drawing.SystemColors.WindowText
		Me.bots_text.Location = New System.Drawing.Point(694, 330)
		Me.bots_text.MaxLength = 0
		Me.bots_text.Name = "bots_text"
		Me.bots_text.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bots_text.Size = New System.Drawing.Size(41, 19)
		Me.bots_text.TabIndex = 12
		Me.bots_text.Text = "0.005"
		'
		'Rel_vol
		'
		Me.Rel_vol.AcceptsReturn = True
		Me.Rel_vol.AutoSize = False
		Me.Rel_vol.BackColor = System.Drawing.SystemColors.Window
		Me.Rel_vol.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Rel_vol.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Rel_vol.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Rel_vol.Location = New System.Drawing.Point(254, 177)
		Me.Rel_vol.MaxLength = 0
		Me.Rel_vol.Name = "Rel_vol"
		Me.Rel_vol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Rel_vol.Size = New System.Drawing.Size(40, 23)
		Me.Rel_vol.TabIndex = 8
		Me.Rel_vol.Text = "1.35"
		'
		'rel_strip
		'
		Me.rel_strip.AcceptsReturn = True
		Me.rel_strip.AutoSize = False
		Me.rel_strip.BackColor = System.Drawing.SystemColors.Window
		Me.rel_strip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rel_strip.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rel_strip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rel_strip.Location = New System.Drawing.Point(254, 220)
		Me.rel_strip.MaxLength = 0
		Me.rel_strip.Name = "rel_strip"
		Me.rel_strip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rel_strip.Size = New System.Drawing.Size(40, 23)
		Me.rel_strip.TabIndex = 9
		Me.rel_strip.Text = "1.32"
		'
		'Line40
		'
		Me.Line40.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line40.Location = New System.Drawing.Point(508, 107)
		Me.Line40.Name = "Line40"
		Me.Line40.Size = New System.Drawing.Size(1, 192)
		Me.Line40.TabIndex = 14
		'
		'Line39
		'
		Me.Line39.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line39.Location = New System.Drawing.Point(507, 107)
		Me.Line39.Name = "Line39"
		Me.Line39.Size = New System.Drawing.Size(48, 1)
		Me.Line39.TabIndex = 15
		'
		'Line38
		'
		Me.Line38.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line38.Location = New System.Drawing.Point(555, 107)
		Me.Line38.Name = "Line38"
		Me.Line38.Size = New System.Drawing.Size(1, 192)
		Me.Line38.TabIndex = 16
		'
		'Line37
		'
		Me.Line37.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line37.Location = New System.Drawing.Point(507, 299)
		Me.Line37.Name = "Line37"
		Me.Line37.Size = New System.Drawing.Size(48, 1)
		Me.Line37.TabIndex = 17
		'
		'Line36
		'
		Me.Line36.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line36.Location = New System.Drawing.Point(459, 211)
		Me.Line36.Name = "Line36"
		Me.Line36.Size = New System.Drawing.Size(48, 1)
		Me.Line36.TabIndex = 18
		'
		'Line35
		'
		Me.Line35.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line35.Location = New System.Drawing.Point(531, 83)
		Me.Line35.Name = "Line35"
		Me.Line35.Size = New System.Drawing.Size(1, 24)
		Me.Line35.TabIndex = 19
		'
		'Line34
		'
		Me.Line34.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line34.Location = New System.Drawing.Point(531, 83)
		Me.Line34.Name = "Line34"
		Me.Line34.Size = New System.Drawing.Size(72, 1)
		Me.Line34.TabIndex = 20
		'
		'Line33
		'
		Me.Line33.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line33.Location = New System.Drawing.Point(531, 299)
		Me.Line33.Name = "Line33"
		Me.Line33.Size = New System.Drawing.Size(1, 56)
		Me.Line33.TabIndex = 21
		'
		'Line32
		'
		Me.Line32.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line32.Location = New System.Drawing.Point(531, 323)
		Me.Line32.Name = "Line32"
		Me.Line32.Size = New System.Drawing.Size(72, 1)
		Me.Line32.TabIndex = 22
		'
		'Line31
		'
		Me.Line31.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line31.Location = New System.Drawing.Point(555, 155)
		Me.Line31.Name = "Line31"
		Me.Line31.Size = New System.Drawing.Size(112, 1)
		Me.Line31.TabIndex = 23
		'
		'Line30
		'
		Me.Line30.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line30.Location = New System.Drawing.Point(603, 83)
		Me.Line30.Name = "Line30"
		Me.Line30.Size = New System.Drawing.Size(3, 72)
		Me.Line30.TabIndex = 25
		'
		'Line29
		'
		Me.Line29.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line29.Location = New System.Drawing.Point(603, 139)
		Me.Line29.Name = "Line29"
		Me.Line29.Size = New System.Drawing.Size(1, 16)
		Me.Line29.TabIndex = 26
		'
		'Line28
		'
		Me.Line28.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line28.Location = New System.Drawing.Point(603, 269)
		Me.Line28.Name = "Line28"
		Me.Line28.Size = New System.Drawing.Size(1, 54)
		Me.Line28.TabIndex = 28
		'
		'Line27
		'
		Me.Line27.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line27.Location = New System.Drawing.Point(555, 267)
		Me.Line27.Name = "Line27"
		Me.Line27.Size = New System.Drawing.Size(48, 1)
		Me.Line27.TabIndex = 29
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.SystemColors.Control
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.Color.Blue
		Me.Label60.Location = New System.Drawing.Point(367, 179)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(123, 22)
		Me.Label60.TabIndex = 154
		Me.Label60.Text = "Feed Mol. Fraction ="
		'
		'Label61
		'
		Me.Label61.BackColor = System.Drawing.SystemColors.Control
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label61.ForeColor = System.Drawing.Color.Blue
		Me.Label61.Location = New System.Drawing.Point(561, 160)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(125, 25)
		Me.Label61.TabIndex = 153
		Me.Label61.Text = "Tops mol. Fraction ="
		'
		'Label62
		'
		Me.Label62.BackColor = System.Drawing.SystemColors.Control
		Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label62.ForeColor = System.Drawing.Color.Blue
		Me.Label62.Location = New System.Drawing.Point(5, 135)
		Me.Label62.Name = "Label62"
		Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label62.Size = New System.Drawing.Size(200, 33)
		Me.Label62.TabIndex = 152
		Me.Label62.Text = "Reflux Ratio  = "
		'
		'Label63
		'
		Me.Label63.BackColor = System.Drawing.SystemColors.Control
		Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label63.ForeColor = System.Drawing.Color.Blue
		Me.Label63.Location = New System.Drawing.Point(537, 331)
		Me.Label63.Name = "Label63"
		Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label63.Size = New System.Drawing.Size(145, 25)
		Me.Label63.TabIndex = 151
		Me.Label63.Text = "Bottoms Mol. Fraction ="
		'
		'_Label8_2
		'
		Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_2.ForeColor = System.Drawing.Color.Blue
		Me._Label8_2.Location = New System.Drawing.Point(5, 179)
		Me._Label8_2.Name = "_Label8_2"
		Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_2.Size = New System.Drawing.Size(237, 34)
		Me._Label8_2.TabIndex = 150
	End Sub
#End Region

End Class
