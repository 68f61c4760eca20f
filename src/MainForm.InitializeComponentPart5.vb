Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.IO.StringReader
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "form code"
    Private Sub InitializeComponentPart5()
        '
        '_L7_1
        '
        Me._L7_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_1.Location = New System.Drawing.Point(6, 122)
        Me._L7_1.Name = "_L7_1"
        Me._L7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_1.Size = New System.Drawing.Size(57, 20)
        Me._L7_1.TabIndex = 39
        Me._L7_1.Text = "Fah ="
        '
        '_L7_0
        '
        Me._L7_0.BackColor = System.Drawing.SystemColors.Control
        Me._L7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._L7_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._L7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._L7_0.Location = New System.Drawing.Point(5, 100)
        Me._L7_0.Name = "_L7_0"
        Me._L7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L7_0.Size = New System.Drawing.Size(67, 20)
        Me._L7_0.TabIndex = 38
        Me._L7_0.Text = "Fav = "
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(461, 68)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(100, 21)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Distributed Load"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(77, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(100, 22)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Force, F, (N)"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(181, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(110, 24)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "Angle, A, (Degrees)"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(293, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(95, 20)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Distance, x, (m)"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(5, 69)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(64, 20)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Forces"
        '
        'Label20_truss
        '
        Me.Label20_truss.BackColor = System.Drawing.SystemColors.Control
        Me.Label20_truss.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20_truss.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20_truss.ForeColor = System.Drawing.Color.Red
        Me.Label20_truss.Location = New System.Drawing.Point(3, 17)
        Me.Label20_truss.Name = "Label20_truss"
        Me.Label20_truss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20_truss.Size = New System.Drawing.Size(729, 50)
        Me.Label20_truss.TabIndex = 62
        Me.Label20_truss.Text = "Select a Force/Structure Diagram. Enter the approperiate information in the disp" & _
        "layed Input Boxes Below the Diagram. i.e. a Question Mark (?) for the Forces whi" & _
        "ch are to be determined for and enter in all other information. Click the Calcul" & _
        "ate Button to determine the unknown Values i.e. the Question Marks (?) See Hel" & _
        "p for further information."
        '
        'pan_heat
        '
        Me.pan_heat.Controls.Add(Me.Frame9)
        Me.pan_heat.Controls.Add(Me.Frame8)
        Me.pan_heat.Controls.Add(Me.Frame3)
        Me.pan_heat.Controls.Add(Me.Frame2)
        Me.pan_heat.Controls.Add(Me.Frame1)
        Me.pan_heat.AutoScroll = True
        Me.pan_heat.Location = New System.Drawing.Point(192, 0)
        Me.pan_heat.Name = "pan_heat"
        Me.pan_heat.Size = New System.Drawing.Size(770, 643)
        Me.pan_heat.TabIndex = 47
        Me.pan_heat.Visible = False
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.txtreact2)
        Me.Frame9.Controls.Add(Me.txtreact4)
        Me.Frame9.Controls.Add(Me.txtreact3)
        Me.Frame9.Controls.Add(Me.Label42)
        Me.Frame9.Controls.Add(Me.Frame10)
        Me.Frame9.Controls.Add(Me.amol)
        Me.Frame9.Controls.Add(Me.ch1)
        Me.Frame9.Controls.Add(Me.bmol)
        Me.Frame9.Controls.Add(Me.ch2)
        Me.Frame9.Controls.Add(Me.cmol)
        Me.Frame9.Controls.Add(Me.ch3)
        Me.Frame9.Controls.Add(Me.dmol)
        Me.Frame9.Controls.Add(Me.ch4)
        Me.Frame9.Controls.Add(Me.ch1m)
        Me.Frame9.Controls.Add(Me.ch1mw)
        Me.Frame9.Controls.Add(Me.ch2m)
        Me.Frame9.Controls.Add(Me.ch2mw)
        Me.Frame9.Controls.Add(Me.ch3m)
        Me.Frame9.Controls.Add(Me.ch3mw)
        Me.Frame9.Controls.Add(Me.ch4m)
        Me.Frame9.Controls.Add(Me.ch4mw)
        Me.Frame9.Controls.Add(Me.acon)
        Me.Frame9.Controls.Add(Me.bcon)
        Me.Frame9.Controls.Add(Me.ccon)
        Me.Frame9.Controls.Add(Me.mmswap)
        Me.Frame9.Controls.Add(Me.vch1)
        Me.Frame9.Controls.Add(Me.vch2)
        Me.Frame9.Controls.Add(Me.vch3)
        Me.Frame9.Controls.Add(Me.calch)
        Me.Frame9.Controls.Add(Me._Label9_5)
        Me.Frame9.Controls.Add(Me._Label9_1)
        Me.Frame9.Controls.Add(Me._Label9_2)
        Me.Frame9.Controls.Add(Me._Label9_3)
        Me.Frame9.Controls.Add(Me._Label2_4)
        Me.Frame9.Controls.Add(Me._Label3_4)
        Me.Frame9.Controls.Add(Me._Label2_1)
        Me.Frame9.Controls.Add(Me._Label3_1)
        Me.Frame9.Controls.Add(Me._Label2_2)
        Me.Frame9.Controls.Add(Me._Label3_2)
        Me.Frame9.Controls.Add(Me._Label2_3)
        Me.Frame9.Controls.Add(Me._Label3_3)
        Me.Frame9.Controls.Add(Me._Line1_2)
        Me.Frame9.Controls.Add(Me.Line44)
        Me.Frame9.Controls.Add(Me.Line43)
        Me.Frame9.Controls.Add(Me.Label68)
        Me.Frame9.Controls.Add(Me.Label69)
        Me.Frame9.Controls.Add(Me._Label7_5)
        Me.Frame9.Controls.Add(Me._Label8_7)
        Me.Frame9.Controls.Add(Me._Label10_0)
        Me.Frame9.Controls.Add(Me._Label7_1)
        Me.Frame9.Controls.Add(Me._Label8_6)
        Me.Frame9.Controls.Add(Me._Label7_2)
        Me.Frame9.Controls.Add(Me._Label8_5)
        Me.Frame9.Controls.Add(Me._Label7_3)
        Me.Frame9.Controls.Add(Me._Label8_3)
        Me.Frame9.Controls.Add(Me._Label7_4)
        Me.Frame9.Controls.Add(Me._Label8_4)
        Me.Frame9.Controls.Add(Me._Label9_4)
        Me.Frame9.Controls.Add(Me.Label70)
        Me.Frame9.Controls.Add(Me.Label71)
        Me.Frame9.Controls.Add(Me.Label72)
        Me.Frame9.Controls.Add(Me.Label73)
        Me.Frame9.Controls.Add(Me.Line42)
        Me.Frame9.Controls.Add(Me.Line41)
        Me.Frame9.Controls.Add(Me.Label74)
        Me.Frame9.Controls.Add(Me._Line1_1)
        Me.Frame9.Controls.Add(Me.txtreact1)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.Red
        Me.Frame9.Location = New System.Drawing.Point(0, 0)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(739, 569)
        Me.Frame9.TabIndex = 156
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Chemical Reaction Balances"
        Me.Frame9.Visible = False
        '
        'txtreact2
        '
        Me.txtreact2.BackColor = System.Drawing.SystemColors.Control
        Me.txtreact2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtreact2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreact2.ForeColor = System.Drawing.Color.Blue
        Me.txtreact2.Location = New System.Drawing.Point(8, 76)
        Me.txtreact2.Name = "txtreact2"
        Me.txtreact2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtreact2.Size = New System.Drawing.Size(620, 33)
        Me.txtreact2.TabIndex = 217
        Me.txtreact2.Text = "1. Enter values for the Equation : i.e. A =1, chem1 = CH2 etc  .   2. Enter Known" & _
        " values of each chemical i.e. mass, Mol. - WT etc .  3. Enter a Question Mark(?)" & _
        " for the values to be determined.  4. Click the Calculate button to determine th" & _
        "e Equation Values.  (See Help for an example.)"
        '
        'txtreact4
        '
        Me.txtreact4.BackColor = System.Drawing.SystemColors.Control
        Me.txtreact4.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtreact4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreact4.ForeColor = System.Drawing.Color.Blue
        Me.txtreact4.Location = New System.Drawing.Point(10, 381)
        Me.txtreact4.Name = "txtreact4"
        Me.txtreact4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtreact4.Size = New System.Drawing.Size(620, 32)
        Me.txtreact4.TabIndex = 216
        Me.txtreact4.Text = "1. Enter values for the Equation : i.e. A =1, chem1 = CH2 etc  .   2. Enter Known" & _
        " values of each chemical i.e. mass, Mol. - WT etc .  3. Enter a Question Mark(?)" & _
        " for the values to be determined.  4. Click the Calculate button to determine th" & _
        "e Equation Values.  (See Help for an example.)"
        '
        'txtreact3
        '
        Me.txtreact3.BackColor = System.Drawing.SystemColors.Control
        Me.txtreact3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtreact3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreact3.ForeColor = System.Drawing.Color.Blue
        Me.txtreact3.Location = New System.Drawing.Point(16, 192)
        Me.txtreact3.Name = "txtreact3"
        Me.txtreact3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtreact3.Size = New System.Drawing.Size(620, 50)
        Me.txtreact3.TabIndex = 215
        Me.txtreact3.Text = "1. Enter values for the Equation : i.e. A =1, chem1 = CH2 etc  .   2. Enter Known" & _
        " values of each chemical i.e. mass, Mol. - WT etc .  3. Enter a Question Mark(?)" & _
        " for the values to be determined.  4. Click the Calculate button to determine th" & _
        "e Equation Values.  (See Help for an example.)"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(4, 344)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(226, 24)
        Me.Label42.TabIndex = 214
        Me.Label42.Text = "Coversion % of component :"
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Option1)
        Me.Frame10.Controls.Add(Me.Option2)
        Me.Frame10.Controls.Add(Me.Option3)
        Me.Frame10.Controls.Add(Me.Option4)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(12, 426)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(20, 24)
        Me.Frame10.TabIndex = 161
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "CHOOSE EQUATION TYPE"
        Me.Frame10.Visible = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(-1, 12)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(81, 17)
        Me.Option1.TabIndex = 165
        Me.Option1.TabStop = True
        Me.Option1.Text = "Mass-Mass"
        Me.Option1.Visible = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(112, 17)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(81, 13)
        Me.Option2.TabIndex = 164
        Me.Option2.TabStop = True
        Me.Option2.Text = "Option2"
        Me.Option2.Visible = False
        '
        'Option3
        '
        Me.Option3.BackColor = System.Drawing.SystemColors.Control
        Me.Option3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option3.Location = New System.Drawing.Point(232, 16)
        Me.Option3.Name = "Option3"
        Me.Option3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option3.Size = New System.Drawing.Size(65, 17)
        Me.Option3.TabIndex = 163
        Me.Option3.TabStop = True
        Me.Option3.Text = "Option3"
        Me.Option3.Visible = False
        '
        'Option4
        '
        Me.Option4.BackColor = System.Drawing.SystemColors.Control
        Me.Option4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option4.Location = New System.Drawing.Point(312, 16)
        Me.Option4.Name = "Option4"
        Me.Option4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option4.Size = New System.Drawing.Size(73, 17)
        Me.Option4.TabIndex = 162
        Me.Option4.TabStop = True
        Me.Option4.Text = "Option4"
        Me.Option4.Visible = False
        '
        'amol
        '
        Me.amol.AcceptsReturn = True
        Me.amol.AutoSize = False
        Me.amol.BackColor = System.Drawing.SystemColors.Window
        Me.amol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.amol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.amol.Location = New System.Drawing.Point(131, 153)
        Me.amol.MaxLength = 0
        Me.amol.Name = "amol"
        Me.amol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.amol.Size = New System.Drawing.Size(41, 23)
        Me.amol.TabIndex = 14
        Me.amol.Text = ""
        '
        'ch1
        '
        Me.ch1.AcceptsReturn = True
        Me.ch1.AutoSize = False
        Me.ch1.BackColor = System.Drawing.SystemColors.Window
        Me.ch1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1.Location = New System.Drawing.Point(177, 154)
        Me.ch1.MaxLength = 0
        Me.ch1.Name = "ch1"
        Me.ch1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1.Size = New System.Drawing.Size(73, 23)
        Me.ch1.TabIndex = 15
        Me.ch1.Text = ""
        '
        'bmol
        '
        Me.bmol.AcceptsReturn = True
        Me.bmol.AutoSize = False
        Me.bmol.BackColor = System.Drawing.SystemColors.Window
        Me.bmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bmol.Location = New System.Drawing.Point(306, 154)
        Me.bmol.MaxLength = 0
        Me.bmol.Name = "bmol"
        Me.bmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bmol.Size = New System.Drawing.Size(41, 23)
        Me.bmol.TabIndex = 16
        Me.bmol.Text = ""
        '
        'ch2
        '
        Me.ch2.AcceptsReturn = True
        Me.ch2.AutoSize = False
        Me.ch2.BackColor = System.Drawing.SystemColors.Window
        Me.ch2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2.Location = New System.Drawing.Point(351, 154)
        Me.ch2.MaxLength = 0
        Me.ch2.Name = "ch2"
        Me.ch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2.Size = New System.Drawing.Size(73, 23)
        Me.ch2.TabIndex = 17
        Me.ch2.Text = ""
        '
        'cmol
        '
        Me.cmol.AcceptsReturn = True
        Me.cmol.AutoSize = False
        Me.cmol.BackColor = System.Drawing.SystemColors.Window
        Me.cmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmol.Location = New System.Drawing.Point(539, 157)
        Me.cmol.MaxLength = 0
        Me.cmol.Name = "cmol"
        Me.cmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmol.Size = New System.Drawing.Size(42, 23)
        Me.cmol.TabIndex = 18
        Me.cmol.Text = ""
        '
        'ch3
        '
        Me.ch3.AcceptsReturn = True
        Me.ch3.AutoSize = False
        Me.ch3.BackColor = System.Drawing.SystemColors.Window
        Me.ch3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3.Location = New System.Drawing.Point(583, 157)
        Me.ch3.MaxLength = 0
        Me.ch3.Name = "ch3"
        Me.ch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3.Size = New System.Drawing.Size(70, 23)
        Me.ch3.TabIndex = 19
        Me.ch3.Text = ""
        '
        'dmol
        '
        Me.dmol.AcceptsReturn = True
        Me.dmol.AutoSize = False
        Me.dmol.BackColor = System.Drawing.SystemColors.Window
        Me.dmol.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dmol.Enabled = False
        Me.dmol.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmol.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dmol.Location = New System.Drawing.Point(498, 289)
        Me.dmol.MaxLength = 0
        Me.dmol.Name = "dmol"
        Me.dmol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dmol.Size = New System.Drawing.Size(49, 20)
        Me.dmol.TabIndex = 160
        Me.dmol.Text = ""
        Me.dmol.Visible = False
        '
        'ch4
        '
        Me.ch4.AcceptsReturn = True
        Me.ch4.AutoSize = False
        Me.ch4.BackColor = System.Drawing.SystemColors.Window
        Me.ch4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch4.Enabled = False
        Me.ch4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch4.Location = New System.Drawing.Point(518, 309)
        Me.ch4.MaxLength = 0
        Me.ch4.Name = "ch4"
        Me.ch4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch4.Size = New System.Drawing.Size(25, 20)
        Me.ch4.TabIndex = 159
        Me.ch4.Text = ""
        Me.ch4.Visible = False
        '
        'ch1m
        '
        Me.ch1m.AcceptsReturn = True
        Me.ch1m.AutoSize = False
        Me.ch1m.BackColor = System.Drawing.SystemColors.Window
        Me.ch1m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1m.Location = New System.Drawing.Point(194, 254)
        Me.ch1m.MaxLength = 0
        Me.ch1m.Name = "ch1m"
        Me.ch1m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1m.Size = New System.Drawing.Size(120, 23)
        Me.ch1m.TabIndex = 20
        Me.ch1m.Text = ""
        '
        'ch1mw
        '
        Me.ch1mw.AcceptsReturn = True
        Me.ch1mw.AutoSize = False
        Me.ch1mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch1mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch1mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch1mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch1mw.Location = New System.Drawing.Point(218, 288)
        Me.ch1mw.MaxLength = 0
        Me.ch1mw.Name = "ch1mw"
        Me.ch1mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch1mw.Size = New System.Drawing.Size(97, 23)
        Me.ch1mw.TabIndex = 23
        Me.ch1mw.Text = ""
        '
        'ch2m
        '
        Me.ch2m.AcceptsReturn = True
        Me.ch2m.AutoSize = False
        Me.ch2m.BackColor = System.Drawing.SystemColors.Window
        Me.ch2m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2m.Location = New System.Drawing.Point(369, 254)
        Me.ch2m.MaxLength = 0
        Me.ch2m.Name = "ch2m"
        Me.ch2m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2m.Size = New System.Drawing.Size(120, 23)
        Me.ch2m.TabIndex = 21
        Me.ch2m.Text = ""
        '
        'ch2mw
        '
        Me.ch2mw.AcceptsReturn = True
        Me.ch2mw.AutoSize = False
        Me.ch2mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch2mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch2mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch2mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch2mw.Location = New System.Drawing.Point(384, 289)
        Me.ch2mw.MaxLength = 0
        Me.ch2mw.Name = "ch2mw"
        Me.ch2mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch2mw.Size = New System.Drawing.Size(105, 23)
        Me.ch2mw.TabIndex = 24
        Me.ch2mw.Text = ""
        '
        'ch3m
        '
        Me.ch3m.AcceptsReturn = True
        Me.ch3m.AutoSize = False
        Me.ch3m.BackColor = System.Drawing.SystemColors.Window
        Me.ch3m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3m.Location = New System.Drawing.Point(602, 257)
        Me.ch3m.MaxLength = 0
        Me.ch3m.Name = "ch3m"
        Me.ch3m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3m.Size = New System.Drawing.Size(115, 23)
        Me.ch3m.TabIndex = 22
        Me.ch3m.Text = ""
        '
        'ch3mw
        '
        Me.ch3mw.AcceptsReturn = True
        Me.ch3mw.AutoSize = False
        Me.ch3mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch3mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch3mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch3mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch3mw.Location = New System.Drawing.Point(620, 290)
        Me.ch3mw.MaxLength = 0
        Me.ch3mw.Name = "ch3mw"
        Me.ch3mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch3mw.Size = New System.Drawing.Size(97, 23)
        Me.ch3mw.TabIndex = 25
        Me.ch3mw.Text = ""
        '
        'ch4m
        '
        Me.ch4m.AcceptsReturn = True
        Me.ch4m.AutoSize = False
        Me.ch4m.BackColor = System.Drawing.SystemColors.Window
        Me.ch4m.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch4m.Enabled = False
        Me.ch4m.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4m.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch4m.Location = New System.Drawing.Point(507, 310)
        Me.ch4m.MaxLength = 0
        Me.ch4m.Name = "ch4m"
        Me.ch4m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch4m.Size = New System.Drawing.Size(30, 20)
        Me.ch4m.TabIndex = 158
        Me.ch4m.Text = ""
        Me.ch4m.Visible = False
        '
        'ch4mw
        '
        Me.ch4mw.AcceptsReturn = True
        Me.ch4mw.AutoSize = False
        Me.ch4mw.BackColor = System.Drawing.SystemColors.Window
        Me.ch4mw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ch4mw.Enabled = False
        Me.ch4mw.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch4mw.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ch4mw.Location = New System.Drawing.Point(524, 365)
        Me.ch4mw.MaxLength = 0
        Me.ch4mw.Name = "ch4mw"
        Me.ch4mw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ch4mw.Size = New System.Drawing.Size(19, 20)
        Me.ch4mw.TabIndex = 157
        Me.ch4mw.Text = ""
        Me.ch4mw.Visible = False
        '
        'acon
        '
        Me.acon.AcceptsReturn = True
        Me.acon.AutoSize = False
        Me.acon.BackColor = System.Drawing.SystemColors.Window
        Me.acon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.acon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.acon.Location = New System.Drawing.Point(250, 345)
        Me.acon.MaxLength = 0
        Me.acon.Name = "acon"
        Me.acon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.acon.Size = New System.Drawing.Size(65, 21)
        Me.acon.TabIndex = 29
        Me.acon.Text = ""
        '
        'bcon
        '
        Me.bcon.AcceptsReturn = True
        Me.bcon.AutoSize = False
        Me.bcon.BackColor = System.Drawing.SystemColors.Window
        Me.bcon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bcon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bcon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.bcon.Location = New System.Drawing.Point(431, 346)
        Me.bcon.MaxLength = 0
        Me.bcon.Name = "bcon"
        Me.bcon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bcon.Size = New System.Drawing.Size(57, 22)
        Me.bcon.TabIndex = 30
        Me.bcon.Text = ""
        '
        'ccon
        '
        Me.ccon.AcceptsReturn = True
        Me.ccon.AutoSize = False
        Me.ccon.BackColor = System.Drawing.SystemColors.Window
        Me.ccon.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ccon.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccon.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ccon.Location = New System.Drawing.Point(666, 347)
        Me.ccon.MaxLength = 0
        Me.ccon.Name = "ccon"
        Me.ccon.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccon.Size = New System.Drawing.Size(52, 22)
        Me.ccon.TabIndex = 31
        Me.ccon.Text = ""
        '
        'mmswap
        '
        Me.mmswap.BackColor = System.Drawing.SystemColors.Control
        Me.mmswap.Cursor = System.Windows.Forms.Cursors.Default
        Me.mmswap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mmswap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mmswap.Location = New System.Drawing.Point(499, 332)
        Me.mmswap.Name = "mmswap"
        Me.mmswap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mmswap.Size = New System.Drawing.Size(116, 20)
        Me.mmswap.TabIndex = 156
        Me.mmswap.Text = "Mass <--> Mole"
        Me.mmswap.Visible = False
        '
        'vch1
        '
        Me.vch1.AcceptsReturn = True
        Me.vch1.AutoSize = False
        Me.vch1.BackColor = System.Drawing.SystemColors.Window
        Me.vch1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vch1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vch1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vch1.Location = New System.Drawing.Point(218, 318)
        Me.vch1.MaxLength = 0
        Me.vch1.Name = "vch1"
        Me.vch1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vch1.Size = New System.Drawing.Size(97, 23)
        Me.vch1.TabIndex = 26
        Me.vch1.Text = ""
        Me.vch1.Visible = False
        '
        'vch2
        '
        Me.vch2.AcceptsReturn = True
        Me.vch2.AutoSize = False
        Me.vch2.BackColor = System.Drawing.SystemColors.Window
        Me.vch2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vch2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vch2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vch2.Location = New System.Drawing.Point(384, 318)
        Me.vch2.MaxLength = 0
        Me.vch2.Name = "vch2"
        Me.vch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vch2.Size = New System.Drawing.Size(105, 23)
        Me.vch2.TabIndex = 27
        Me.vch2.Text = ""
        Me.vch2.Visible = False
        '
        'vch3
        '
        Me.vch3.AcceptsReturn = True
        Me.vch3.AutoSize = False
        Me.vch3.BackColor = System.Drawing.SystemColors.Window
        Me.vch3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.vch3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vch3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.vch3.Location = New System.Drawing.Point(619, 318)
        Me.vch3.MaxLength = 0
        Me.vch3.Name = "vch3"
        Me.vch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vch3.Size = New System.Drawing.Size(98, 23)
        Me.vch3.TabIndex = 28
        Me.vch3.Text = ""
        Me.vch3.Visible = False
        '
        'calch
        '
        Me.calch.BackColor = System.Drawing.SystemColors.Control
        Me.calch.Cursor = System.Windows.Forms.Cursors.Default
        Me.calch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.calch.Location = New System.Drawing.Point(261, 426)
        Me.calch.Name = "calch"
        Me.calch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.calch.Size = New System.Drawing.Size(93, 28)
        Me.calch.TabIndex = 32
        Me.calch.Text = "&Calculate"
        '
        '_Label9_5
        '
        Me._Label9_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_5.Location = New System.Drawing.Point(10, 549)
        Me._Label9_5.Name = "_Label9_5"
        Me._Label9_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_5.Size = New System.Drawing.Size(105, 20)
        Me._Label9_5.TabIndex = 199
        '
        '_Label9_1
        '
        Me._Label9_1.AutoSize = True
        Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_1.Location = New System.Drawing.Point(128, 550)
        Me._Label9_1.Name = "_Label9_1"
        Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label9_1.Size = New System.Drawing.Size(0, 16)
        Me._Label9_1.TabIndex = 198
        '
        '_Label9_2
        '
        Me._Label9_2.AutoSize = True
        Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label9_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label9_2.Location = New System.Drawing.Point(273, 549)
        Me._Label9_2.Name = "_Label9_2"
        Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region


End Class
