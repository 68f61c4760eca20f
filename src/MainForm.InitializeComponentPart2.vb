Option Strict Off
Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	Private Sub InitializeComponentPart2()
		Me.Label4.Location = New System.Drawing.Point(196, 580)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(153, 18)
		Me.Label4.TabIndex = 9
		Me.Label4.Text = "1.0"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.checkBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.checkBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.checkBox1.Location = New System.Drawing.Point(16, 603)
		Me.checkBox1.Name = "checkBox1"
		Me.checkBox1.Size = New System.Drawing.Size(214, 29)
		Me.checkBox1.TabIndex = 7
		Me.checkBox1.Text = "Reverse Direction"
		Me.groupBox1.Controls.Add(Me.radioButton21)
		Me.groupBox1.Controls.Add(Me.radioButton20)
		Me.groupBox1.Controls.Add(Me.radioButton19)
		Me.groupBox1.Controls.Add(Me.radioButton18)
		Me.groupBox1.Controls.Add(Me.radioButton17)
		Me.groupBox1.Controls.Add(Me.radioButton16)
		Me.groupBox1.Controls.Add(Me.radioButton15)
		Me.groupBox1.Controls.Add(Me.radioButton14)
		Me.groupBox1.Controls.Add(Me.radioButton13)
		Me.groupBox1.Controls.Add(Me.radioButton12)
		Me.groupBox1.Controls.Add(Me.radioButton11)
		Me.groupBox1.Controls.Add(Me.radioButton10)
		Me.groupBox1.Controls.Add(Me.radioButton9)
		Me.groupBox1.Controls.Add(Me.radioButton8)
		Me.groupBox1.Controls.Add(Me.radioButton7)
		Me.groupBox1.Controls.Add(Me.radioButton6)
		Me.groupBox1.Controls.Add(Me.radioButton5)
		Me.groupBox1.Controls.Add(Me.radioButton4)
		Me.groupBox1.Controls.Add(Me.radioButton3)
		Me.groupBox1.Controls.Add(Me.radioButton2)
		Me.groupBox1.Controls.Add(Me.radioButton1)
		Me.groupBox1.Location = New System.Drawing.Point(8, 143)
		Me.groupBox1.Name = "groupBox1"
		Me.groupBox1.Size = New System.Drawing.Size(613, 339)
		Me.groupBox1.TabIndex = 2
		Me.groupBox1.TabStop = False
		Me.groupBox1.Text = "Select Unit to convert "
		Me.radioButton21.Location = New System.Drawing.Point(447, 296)
		Me.radioButton21.Name = "radioButton21"
		Me.radioButton21.Size = New System.Drawing.Size(136, 31)
		Me.radioButton21.TabIndex = 20
		Me.radioButton21.Text = "radioButton21"
		Me.radioButton20.Location = New System.Drawing.Point(447, 253)
		Me.radioButton20.Name = "radioButton20"
		Me.radioButton20.Size = New System.Drawing.Size(136, 28)
		Me.radioButton20.TabIndex = 19
		Me.radioButton20.Text = "radioButton20"
		Me.radioButton19.Location = New System.Drawing.Point(447, 206)
		Me.radioButton19.Name = "radioButton19"
		Me.radioButton19.Size = New System.Drawing.Size(136, 27)
		Me.radioButton19.TabIndex = 18
		Me.radioButton19.Text = "radioButton19"
		Me.radioButton18.Location = New System.Drawing.Point(447, 156)
		Me.radioButton18.Name = "radioButton18"
		Me.radioButton18.Size = New System.Drawing.Size(136, 28)
		Me.radioButton18.TabIndex = 17
		Me.radioButton18.Text = "radioButton18"
		Me.radioButton9.Location = New System.Drawing.Point(224, 66)
		Me.radioButton9.Name = "radioButton9"
		Me.radioButton9.Size = New System.Drawing.Size(144, 24)
		Me.radioButton9.TabIndex = 8
		Me.radioButton9.Text = "radioButton9"
		Me.radioButton3.Location = New System.Drawing.Point(7, 117)
		Me.radioButton3.Name = "radioButton3"
		Me.radioButton3.Size = New System.Drawing.Size(158, 21)
		Me.radioButton3.TabIndex = 2
		Me.radioButton3.Text = "radioButton3"
		Me.radioButton2.Location = New System.Drawing.Point(8, 67)
		Me.radioButton2.Name = "radioButton2"
		Me.radioButton2.Size = New System.Drawing.Size(158, 27)
		Me.radioButton2.TabIndex = 1
		Me.radioButton2.Text = "radioButton2"
		Me.panel_equations.Anchor = (CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
		Me.panel_equations.AutoScroll = True
		Me.panel_equations.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.panel_equations.Controls.Add(Me.rtxt_instr)
		Me.panel_equations.Controls.Add(Me.RichText_instruct)
		Me.panel_equations.Controls.Add(Me.lbinstr)
		Me.panel_equations.Controls.Add(Me.lab_equname)
		Me.panel_equations.Controls.Add(Me.P_cal)
		Me.panel_equations.Controls.Add(Me.TextBox_equ10)
		Me.panel_equations.Controls.Add(Me.TextBox_equ9)
		Me.panel_equations.Controls.Add(Me.TextBox_equ8)
		Me.panel_equations.Controls.Add(Me.TextBox_equ7)
		Me.panel_equations.Controls.Add(Me.TextBox_equ6)
		Me.panel_equations.Controls.Add(Me.TextBox_equ5)
		Me.panel_equations.Controls.Add(Me.TextBox_equ4)
		Me.panel_equations.Controls.Add(Me.TextBox_equ3)
		Me.panel_equations.Controls.Add(Me.TextBox_equ2)
		Me.panel_equations.Controls.Add(Me.TextBox_equ1)
		Me.panel_equations.Controls.Add(Me.Lab_equs10)
		Me.panel_equations.Controls.Add(Me.Lab_equs9)
		Me.panel_equations.Controls.Add(Me.Lab_equs8)
		Me.panel_equations.Controls.Add(Me.Lab_equs7)
		Me.panel_equations.Controls.Add(Me.Lab_equs6)
		Me.panel_equations.Controls.Add(Me.Lab_equs5)
		Me.panel_equations.Controls.Add(Me.Lab_equs4)
		Me.panel_equations.Controls.Add(Me.Lab_equs3)
		Me.panel_equations.Controls.Add(Me.Lab_equs2)
		Me.panel_equations.Controls.Add(Me.Lab_equs1)
		Me.panel_equations.Controls.Add(Me.picbox_equations)
		Me.panel_equations.Location = New System.Drawing.Point(192, 0)
		Me.panel_equations.Name = "panel_equations"
		Me.panel_equations.Size = New System.Drawing.Size(770, 643)
		Me.panel_equations.TabIndex = 13
		Me.panel_equations.Visible = False
		Me.rtxt_instr.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.rtxt_instr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.rtxt_instr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.rtxt_instr.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.rtxt_instr.Location = New System.Drawing.Point(521, 51)
		Me.rtxt_instr.Name = "rtxt_instr"
		Me.rtxt_instr.Size = New System.Drawing.Size(238, 90)
		Me.rtxt_instr.TabIndex = 25
		Me.rtxt_instr.Text = ""
		Me.RichText_instruct.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.RichText_instruct.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.RichText_instruct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RichText_instruct.ForeColor = System.Drawing.SystemColors.Highlight
		Me.RichText_instruct.Location = New System.Drawing.Point(521, 144)
		Me.RichText_instruct.Name = "RichText_instruct"
		Me.RichText_instruct.Size = New System.Drawing.Size(238, 121)
		Me.RichText_instruct.TabIndex = 24
		Me.RichText_instruct.Text = ""
		Me.lbinstr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbinstr.ForeColor = System.Drawing.Color.Blue
		Me.lbinstr.Location = New System.Drawing.Point(557, 11)
		Me.lbinstr.Name = "lbinstr"
		Me.lbinstr.Size = New System.Drawing.Size(193, 33)
		Me.lbinstr.TabIndex = 23
		Me.lbinstr.Text = "Instructions\Situation explanations :"
		Me.lab_equname.Location = New System.Drawing.Point(12, 11)
		Me.lab_equname.Name = "lab_equname"
		Me.lab_equname.Size = New System.Drawing.Size(523, 26)
		Me.lab_equname.TabIndex = 22
		Me.lab_equname.Text = "Default Equation Name"
		Me.P_cal.Location = New System.Drawing.Point(232, 225)
		Me.P_cal.Name = "P_cal"
		Me.P_cal.Size = New System.Drawing.Size(113, 32)
		Me.P_cal.TabIndex = 21
		Me.P_cal.Text = "&Calculate"
		Me.TextBox_equ10.Location = New System.Drawing.Point(476, 201)
		Me.TextBox_equ10.Name = "TextBox_equ10"
		Me.TextBox_equ10.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ10.TabIndex = 19
		Me.TextBox_equ10.Text = "9"
		Me.TextBox_equ9.Location = New System.Drawing.Point(476, 164)
		Me.TextBox_equ9.Name = "TextBox_equ9"
		Me.TextBox_equ9.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ9.TabIndex = 18
		Me.TextBox_equ9.Text = "8"
		Me.TextBox_equ8.Location = New System.Drawing.Point(476, 127)
		Me.TextBox_equ8.Name = "TextBox_equ8"
		Me.TextBox_equ8.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ8.TabIndex = 17
		Me.TextBox_equ8.Text = "7"
		Me.TextBox_equ7.Location = New System.Drawing.Point(476, 90)
		Me.TextBox_equ7.Name = "TextBox_equ7"
		Me.TextBox_equ7.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ7.TabIndex = 16
		Me.TextBox_equ7.Text = "6"
		Me.TextBox_equ6.Location = New System.Drawing.Point(476, 53)
		Me.TextBox_equ6.Name = "TextBox_equ6"
		Me.TextBox_equ6.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ6.TabIndex = 15
		Me.TextBox_equ6.Text = "5"
		Me.TextBox_equ5.Location = New System.Drawing.Point(226, 199)
		Me.TextBox_equ5.Name = "TextBox_equ5"
		Me.TextBox_equ5.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ5.TabIndex = 14
		Me.TextBox_equ5.Text = "4"
		Me.TextBox_equ4.Location = New System.Drawing.Point(226, 162)
		Me.TextBox_equ4.Name = "TextBox_equ4"
		Me.TextBox_equ4.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ4.TabIndex = 13
		Me.TextBox_equ4.Text = "3"
		Me.TextBox_equ3.Location = New System.Drawing.Point(226, 125)
		Me.TextBox_equ3.Name = "TextBox_equ3"
		Me.TextBox_equ3.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ3.TabIndex = 12
		Me.TextBox_equ3.Text = "2"
		Me.TextBox_equ2.Location = New System.Drawing.Point(226, 88)
		Me.TextBox_equ2.Name = "TextBox_equ2"
		Me.TextBox_equ2.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ2.TabIndex = 11
		Me.TextBox_equ2.Text = "1"
		Me.TextBox_equ1.Location = New System.Drawing.Point(226, 51)
		Me.TextBox_equ1.Name = "TextBox_equ1"
		Me.TextBox_equ1.Size = New System.Drawing.Size(40, 20)
		Me.TextBox_equ1.TabIndex = 10
		Me.TextBox_equ1.Text = "?"
		Me.Lab_equs10.Location = New System.Drawing.Point(269, 201)
		Me.Lab_equs10.Name = "Lab_equs10"
		Me.Lab_equs10.Size = New System.Drawing.Size(205, 25)
		Me.Lab_equs10.TabIndex = 9
		Me.Lab_equs10.Text = "Lab_equs10"
		Me.Lab_equs9.Location = New System.Drawing.Point(269, 164)
		Me.Lab_equs9.Name = "Lab_equs9"
		Me.Lab_equs9.Size = New System.Drawing.Size(205, 24)
		Me.Lab_equs9.TabIndex = 8
		Me.Lab_equs9.Text = "Lab_equs9"
		Me.Lab_equs8.Location = New System.Drawing.Point(269, 126)
		Me.Lab_equs8.Name = "Lab_equs8"
		Me.Lab_equs8.Size = New System.Drawing.Size(205, 25)
		Me.Lab_equs8.TabIndex = 7
		Me.Lab_equs8.Text = "Lab_equs8"
		Me.Lab_equs7.Location = New System.Drawing.Point(269, 89)
		Me.Lab_equs7.Name = "Lab_equs7"
		Me.Lab_equs7.Size = New System.Drawing.Size(205, 24)
		Me.Lab_equs7.TabIndex = 6
		Me.Lab_equs7.Text = "Lab_equs7"
		Me.Lab_equs6.Location = New System.Drawing.Point(269, 51)
		Me.Lab_equs6.Name = "Lab_equs6"
		Me.Lab_equs6.Size = New System.Drawing.Size(205, 25)
		Me.Lab_equs6.TabIndex = 5
		Me.Lab_equs6.Text = "Lab_equs6"
		Me.Lab_equs5.Location = New System.Drawing.Point(9, 196)
		Me.Lab_equs5.Name = "Lab_equs5"
		Me.Lab_equs5.Size = New System.Drawing.Size(215, 24)
		Me.Lab_equs5.TabIndex = 4
		Me.Lab_equs5.Text = "Lab_equs5"
		Me.Lab_equs4.Location = New System.Drawing.Point(9, 161)
		Me.Lab_equs4.Name = "Lab_equs4"
		Me.Lab_equs4.Size = New System.Drawing.Size(215, 24)
		Me.Lab_equs4.TabIndex = 3
		Me.Lab_equs4.Text = "Lab_equs4"
		Me.Lab_equs3.Location = New System.Drawing.Point(9, 124)
		Me.Lab_equs3.Name = "Lab_equs3"
		Me.Lab_equs3.Size = New System.Drawing.Size(215, 26)
		Me.Lab_equs3.TabIndex = 2
		Me.Lab_equs3.Text = "Lab_equs3"
		Me.Lab_equs2.Location = New System.Drawing.Point(9, 88)
		Me.Lab_equs2.Name = "Lab_equs2"
		Me.Lab_equs2.Size = New System.Drawing.Size(215, 25)
		Me.Lab_equs2.TabIndex = 1
		Me.Lab_equs2.Text = "Lab_equs2"
		Me.Lab_equs1.Location = New System.Drawing.Point(9, 50)
		Me.Lab_equs1.Name = "Lab_equs1"
		Me.Lab_equs1.Size = New System.Drawing.Size(215, 27)
		Me.Lab_equs1.TabIndex = 0
		Me.Lab_equs1.Text = "Lab_equs1"
		Me.picbox_equations.Location = New System.Drawing.Point(8, 275)
		Me.picbox_equations.Name = "picbox_equations"
		Me.picbox_equations.Size = New System.Drawing.Size(747, 307)
		Me.picbox_equations.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.picbox_equations.TabIndex = 20
		Me.picbox_equations.TabStop = False
		Me.GroupBox3.BackColor = System.Drawing.SystemColors.InactiveBorder
		Me.GroupBox3.Controls.Add(Me.Label11)
		Me.GroupBox3.Controls.Add(Me.lbinstru_2)
		Me.GroupBox3.Controls.Add(Me.tbox_molw)
		Me.GroupBox3.Controls.Add(Me.lab_32)
		Me.GroupBox3.Controls.Add(Me.lab_31)
		Me.GroupBox3.Controls.Add(Me.lab_30)
		Me.GroupBox3.Controls.Add(Me.lab_29)
		Me.GroupBox3.Controls.Add(Me.lab_28)
		Me.GroupBox3.Controls.Add(Me.lab_27)
		Me.GroupBox3.Controls.Add(Me.Lab_26)
		Me.GroupBox3.Controls.Add(Me.Lab_25)
		Me.GroupBox3.Controls.Add(Me.Lab_24)
		Me.GroupBox3.Controls.Add(Me.Lab_23)
		Me.GroupBox3.Controls.Add(Me.Lab_22)
		Me.GroupBox3.Controls.Add(Me.Lab_21)
		Me.GroupBox3.Controls.Add(Me.Lab_20)
		Me.GroupBox3.Controls.Add(Me.Lab_19)
		Me.GroupBox3.Controls.Add(Me.Lab_18)
		Me.GroupBox3.Controls.Add(Me.Lab_17)
		Me.GroupBox3.Controls.Add(Me.Lab_16)
		Me.GroupBox3.Controls.Add(Me.Lab_15)
		Me.GroupBox3.Controls.Add(Me.Lab_14)
		Me.GroupBox3.Controls.Add(Me.Lab_13)
		Me.GroupBox3.Controls.Add(Me.Lab_11)
		Me.GroupBox3.Controls.Add(Me.Lab_10)
		Me.GroupBox3.Controls.Add(Me.Lab_8)
		Me.GroupBox3.Controls.Add(Me.Lab_7)
		Me.GroupBox3.Controls.Add(Me.Lab_6)
		Me.GroupBox3.Controls.Add(Me.Lab_5)
		Me.GroupBox3.Controls.Add(Me.Lab_4)
		Me.GroupBox3.Controls.Add(Me.Lab_3)
		Me.GroupBox3.Controls.Add(Me.Lab_2)
		Me.GroupBox3.Controls.Add(Me.Lab_1)
		Me.GroupBox3.Controls.Add(Me.btn_apply1)
		Me.GroupBox3.Controls.Add(Me.tbox_sd)
		Me.GroupBox3.Controls.Add(Me.tbox_id)
		Me.GroupBox3.Controls.Add(Me.tbox_24)
		Me.GroupBox3.Controls.Add(Me.tbox_23)
		Me.GroupBox3.Controls.Add(Me.tbox_22)
		Me.GroupBox3.Controls.Add(Me.tbox_21)
		Me.GroupBox3.Controls.Add(Me.tbox_20)
		Me.GroupBox3.Controls.Add(Me.tbox_19)
		Me.GroupBox3.Controls.Add(Me.tbox_18)
		Me.GroupBox3.Controls.Add(Me.tbox_17)
		Me.GroupBox3.Controls.Add(Me.tbox_16)
		Me.GroupBox3.Controls.Add(Me.tbox_15)
		Me.GroupBox3.Controls.Add(Me.tbox_14)
		Me.GroupBox3.Controls.Add(Me.tbox_13)
		Me.GroupBox3.Controls.Add(Me.tbox_12)
		Me.GroupBox3.Controls.Add(Me.tbox_11)
		Me.GroupBox3.Controls.Add(Me.tbox_10)
		Me.GroupBox3.Controls.Add(Me.tbox_9)
		Me.GroupBox3.Controls.Add(Me.tbox_8)
		Me.GroupBox3.Controls.Add(Me.tbox_7)
		Me.GroupBox3.Controls.Add(Me.tbox_6)
		Me.GroupBox3.Controls.Add(Me.Tbox_5)
		Me.GroupBox3.Controls.Add(Me.TBox_4)
		Me.GroupBox3.Controls.Add(Me.tbox_3)
		Me.GroupBox3.Controls.Add(Me.tbox_2)
		Me.GroupBox3.Controls.Add(Me.tbox_1)
		Me.GroupBox3.Location = New System.Drawing.Point(192, 0)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(640, 540)
		Me.GroupBox3.TabIndex = 31
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "GroupBox3"
		Me.GroupBox3.Visible = False
		Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.Label11.Location = New System.Drawing.Point(306, 215)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(320, 43)
		Me.Label11.TabIndex = 61
		Me.Label11.Text = "2 .  Enter the Properties of the Compound and press the Calculate Button :"
		Me.lbinstru_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbinstru_2.ForeColor = System.Drawing.SystemColors.HotTrack
		Me.lbinstru_2.Location = New System.Drawing.Point(9, 25)
		Me.lbinstru_2.Name = "lbinstru_2"
		Me.lbinstru_2.Size = New System.Drawing.Size(618, 35)
		Me.lbinstru_2.TabIndex = 60
		Me.lbinstru_2.Text = "1. Enter the structure of the Compound, by placing a number within the Text Box f" & _
			"or each element/bond /structure within the Compound., below :"
		Me.tbox_molw.Location = New System.Drawing.Point(549, 380)
		Me.tbox_molw.Name = "tbox_molw"
		Me.tbox_molw.Size = New System.Drawing.Size(77, 20)
		Me.tbox_molw.TabIndex = 59
		Me.tbox_molw.Text = ""
		Me.lab_32.ForeColor = System.Drawing.Color.Red
		Me.lab_32.Location = New System.Drawing.Point(145, 257)
		Me.lab_32.Name = "lab_32"
		Me.lab_32.Size = New System.Drawing.Size(47, 20)
		Me.lab_32.TabIndex = 56
		Me.lab_32.Text = "RINGS:"
		Me.lab_31.ForeColor = System.Drawing.Color.Blue
		Me.lab_31.Location = New System.Drawing.Point(142, 105)
		Me.lab_31.Name = "lab_31"
		Me.lab_31.Size = New System.Drawing.Size(95, 20)
		Me.lab_31.TabIndex = 55
		Me.lab_31.Text = "Terminal"
		Me.lab_30.ForeColor = System.Drawing.Color.Red
		Me.lab_30.Location = New System.Drawing.Point(116, 68)
		Me.lab_30.Name = "lab_30"
		Me.lab_30.Size = New System.Drawing.Size(106, 20)
		Me.lab_30.TabIndex = 54
		Me.lab_30.Text = "Double Bond :"
		Me.lab_29.Location = New System.Drawing.Point(309, 378)
		Me.lab_29.Name = "lab_29"
		Me.lab_29.Size = New System.Drawing.Size(157, 33)
		Me.lab_29.TabIndex = 53
		Me.lab_29.Text = "Molecular Weight ="
		Me.lab_28.Location = New System.Drawing.Point(309, 333)
		Me.lab_28.Name = "lab_28"
		Me.lab_28.Size = New System.Drawing.Size(227, 31)
		Me.lab_28.TabIndex = 52
		Me.lab_28.Text = "Density of Saturated Vapour, kg/m^3 ="
		Me.lab_27.Location = New System.Drawing.Point(309, 293)
		Me.lab_27.Name = "lab_27"
		Me.lab_27.Size = New System.Drawing.Size(157, 26)
		Me.lab_27.TabIndex = 51
		Me.lab_27.Text = "Liquid Density, kg/m^3 ="
		Me.Lab_26.Location = New System.Drawing.Point(148, 374)
		Me.Lab_26.Name = "Lab_26"
		Me.Lab_26.Size = New System.Drawing.Size(94, 20)
		Me.Lab_26.TabIndex = 50
		Me.Lab_26.Text = "6 - membered"
		Me.Lab_25.Location = New System.Drawing.Point(148, 345)
		Me.Lab_25.Name = "Lab_25"
		Me.Lab_25.Size = New System.Drawing.Size(92, 20)
		Me.Lab_25.TabIndex = 49
		Me.Lab_25.Text = "5 - membered"
		Me.Lab_24.Location = New System.Drawing.Point(148, 318)
		Me.Lab_24.Name = "Lab_24"
		Me.Lab_24.Size = New System.Drawing.Size(93, 20)
		Me.Lab_24.TabIndex = 48
		Me.Lab_24.Text = "4 - membered"
		Me.Lab_23.Location = New System.Drawing.Point(148, 293)
		Me.Lab_23.Name = "Lab_23"
		Me.Lab_23.Size = New System.Drawing.Size(95, 20)
		Me.Lab_23.TabIndex = 47
		Me.Lab_23.Text = "3-membered"
		Me.Lab_22.Location = New System.Drawing.Point(148, 221)
		Me.Lab_22.Name = "Lab_22"
		Me.Lab_22.Size = New System.Drawing.Size(69, 20)
		Me.Lab_22.TabIndex = 46
		Me.Lab_22.Text = "Triple Bond "
		Me.Lab_21.Location = New System.Drawing.Point(148, 179)
		Me.Lab_21.Name = "Lab_21"
		Me.Lab_21.Size = New System.Drawing.Size(75, 20)
		Me.Lab_21.TabIndex = 45
		Me.Lab_21.Text = "3,4 - position"
		Me.Lab_20.Location = New System.Drawing.Point(148, 133)
		Me.Lab_20.Name = "Lab_20"
		Me.Lab_20.Size = New System.Drawing.Size(78, 28)
		Me.Lab_20.TabIndex = 44
		Me.Lab_20.Text = "2,3- position"
		Me.Lab_19.Location = New System.Drawing.Point(11, 506)
		Me.Lab_19.Name = "Lab_19"
		Me.Lab_19.Size = New System.Drawing.Size(47, 20)
		Me.Lab_19.TabIndex = 43
		Me.Lab_19.Text = "As"
		Me.Lab_18.Location = New System.Drawing.Point(11, 479)
		Me.Lab_18.Name = "Lab_18"
		Me.Lab_18.Size = New System.Drawing.Size(47, 20)
		Me.Lab_18.TabIndex = 42
		Me.Lab_18.Text = "Sn"
		Me.Lab_17.Location = New System.Drawing.Point(11, 451)
		Me.Lab_17.Name = "Lab_17"
		Me.Lab_17.Size = New System.Drawing.Size(47, 20)
		Me.Lab_17.TabIndex = 41
		Me.Lab_17.Text = "Al"
		Me.Lab_16.Location = New System.Drawing.Point(11, 424)
		Me.Lab_16.Name = "Lab_16"
		Me.Lab_16.Size = New System.Drawing.Size(47, 20)
		Me.Lab_16.TabIndex = 40
		Me.Lab_16.Text = "Si"
		Me.Lab_15.Location = New System.Drawing.Point(11, 395)
		Me.Lab_15.Name = "Lab_15"
		Me.Lab_15.Size = New System.Drawing.Size(47, 20)
		Me.Lab_15.TabIndex = 39
		Me.Lab_15.Text = "Se"
		Me.Lab_14.Location = New System.Drawing.Point(11, 365)
		Me.Lab_14.Name = "Lab_14"
		Me.Lab_14.Size = New System.Drawing.Size(47, 20)
		Me.Lab_14.TabIndex = 38
		Me.Lab_14.Text = "I"
		Me.Lab_13.Location = New System.Drawing.Point(11, 337)
		Me.Lab_13.Name = "Lab_13"
		Me.Lab_13.Size = New System.Drawing.Size(47, 20)
		Me.Lab_13.TabIndex = 37
		Me.Lab_13.Text = "Br"
		Me.Lab_11.Location = New System.Drawing.Point(11, 310)
		Me.Lab_11.Name = "Lab_11"
		Me.Lab_11.Size = New System.Drawing.Size(47, 20)
		Me.Lab_11.TabIndex = 36
		Me.Lab_11.Text = "Cl"
		Me.Lab_10.Location = New System.Drawing.Point(11, 286)
		Me.Lab_10.Name = "Lab_10"
		Me.Lab_10.Size = New System.Drawing.Size(47, 20)
		Me.Lab_10.TabIndex = 35
		Me.Lab_10.Text = "F"
		Me.Lab_8.Location = New System.Drawing.Point(11, 256)
		Me.Lab_8.Name = "Lab_8"
		Me.Lab_8.Size = New System.Drawing.Size(47, 20)
		Me.Lab_8.TabIndex = 34
		Me.Lab_8.Text = "P"
		Me.Lab_7.Location = New System.Drawing.Point(11, 231)
		Me.Lab_7.Name = "Lab_7"
		Me.Lab_7.Size = New System.Drawing.Size(47, 20)
		Me.Lab_7.TabIndex = 33
		Me.Lab_7.Text = "S"
		Me.Lab_6.Location = New System.Drawing.Point(11, 205)
		Me.Lab_6.Name = "Lab_6"
		Me.Lab_6.Size = New System.Drawing.Size(47, 20)
		Me.Lab_6.TabIndex = 32
		Me.Lab_6.Text = "N"
		Me.Lab_5.Location = New System.Drawing.Point(11, 177)
		Me.Lab_5.Name = "Lab_5"
		Me.Lab_5.Size = New System.Drawing.Size(47, 20)
		Me.Lab_5.TabIndex = 31
		Me.Lab_5.Text = "O2"
		Me.Lab_4.Location = New System.Drawing.Point(11, 147)
		Me.Lab_4.Name = "Lab_4"
		Me.Lab_4.Size = New System.Drawing.Size(47, 20)
		Me.Lab_4.TabIndex = 30
		Me.Lab_4.Text = "O"
		Me.Lab_3.Location = New System.Drawing.Point(11, 121)
		Me.Lab_3.Name = "Lab_3"
		Me.Lab_3.Size = New System.Drawing.Size(54, 28)
		Me.Lab_3.TabIndex = 29
		Me.Lab_3.Text = "H in (OH)"
		Me.Lab_2.Location = New System.Drawing.Point(11, 93)
		Me.Lab_2.Name = "Lab_2"
		Me.Lab_2.Size = New System.Drawing.Size(47, 20)
		Me.Lab_2.TabIndex = 28
		Me.Lab_2.Text = "H"
		Me.Lab_1.Location = New System.Drawing.Point(11, 66)
		Me.Lab_1.Name = "Lab_1"
		Me.Lab_1.Size = New System.Drawing.Size(47, 20)
		Me.Lab_1.TabIndex = 27
		Me.Lab_1.Text = "C"
		Me.btn_apply1.Location = New System.Drawing.Point(319, 454)
		Me.btn_apply1.Name = "btn_apply1"
		Me.btn_apply1.Size = New System.Drawing.Size(126, 41)
		Me.btn_apply1.TabIndex = 26
		Me.btn_apply1.Text = "&Calculate"
		Me.tbox_sd.Location = New System.Drawing.Point(549, 332)
		Me.tbox_sd.Name = "tbox_sd"
		Me.tbox_sd.Size = New System.Drawing.Size(75, 20)
		Me.tbox_sd.TabIndex = 25
		Me.tbox_sd.Text = ""
		Me.tbox_id.Location = New System.Drawing.Point(549, 293)
		Me.tbox_id.Name = "tbox_id"
		Me.tbox_id.Size = New System.Drawing.Size(75, 20)
		Me.tbox_id.TabIndex = 24
		Me.tbox_id.Text = ""
		Me.tbox_24.Location = New System.Drawing.Point(255, 373)
		Me.tbox_24.Name = "tbox_24"
		Me.tbox_24.Size = New System.Drawing.Size(29, 20)
		Me.tbox_24.TabIndex = 23
		Me.tbox_24.Text = ""
		Me.tbox_23.Location = New System.Drawing.Point(255, 345)
		Me.tbox_23.Name = "tbox_23"
		Me.tbox_23.Size = New System.Drawing.Size(29, 20)
		Me.tbox_23.TabIndex = 22
		Me.tbox_23.Text = ""
		Me.tbox_22.Location = New System.Drawing.Point(255, 317)
		Me.tbox_22.Name = "tbox_22"
		Me.tbox_22.Size = New System.Drawing.Size(29, 20)
		Me.tbox_22.TabIndex = 21
		Me.tbox_22.Text = ""
		Me.tbox_21.Location = New System.Drawing.Point(255, 291)
		Me.tbox_21.Name = "tbox_21"
		Me.tbox_21.Size = New System.Drawing.Size(29, 20)
		Me.tbox_21.TabIndex = 20
		Me.tbox_21.Text = ""
		Me.tbox_20.Location = New System.Drawing.Point(255, 221)
		Me.tbox_20.Name = "tbox_20"
		Me.tbox_20.Size = New System.Drawing.Size(29, 20)
		Me.tbox_20.TabIndex = 19
		Me.tbox_20.Text = ""
		Me.tbox_19.Location = New System.Drawing.Point(255, 179)
		Me.tbox_19.Name = "tbox_19"
		Me.tbox_19.Size = New System.Drawing.Size(29, 20)
		Me.tbox_19.TabIndex = 18
		Me.tbox_19.Text = ""
		Me.tbox_18.Location = New System.Drawing.Point(255, 135)
		Me.tbox_18.Name = "tbox_18"
		Me.tbox_18.Size = New System.Drawing.Size(29, 20)
		Me.tbox_18.TabIndex = 17
		Me.tbox_18.Text = ""
		Me.tbox_17.Location = New System.Drawing.Point(66, 505)
		Me.tbox_17.Name = "tbox_17"
		Me.tbox_17.Size = New System.Drawing.Size(29, 20)
		Me.tbox_17.TabIndex = 16
		Me.tbox_17.Text = ""
		Me.tbox_16.Location = New System.Drawing.Point(66, 477)
		Me.tbox_16.Name = "tbox_16"
		Me.tbox_16.Size = New System.Drawing.Size(29, 20)
		Me.tbox_16.TabIndex = 15
		Me.tbox_16.Text = ""
		Me.tbox_15.Location = New System.Drawing.Point(66, 451)
		Me.tbox_15.Name = "tbox_15"
		Me.tbox_15.Size = New System.Drawing.Size(29, 20)
		Me.tbox_15.TabIndex = 14
		Me.tbox_15.Text = ""
		Me.tbox_14.Location = New System.Drawing.Point(66, 423)
		Me.tbox_14.Name = "tbox_14"
		Me.tbox_14.Size = New System.Drawing.Size(29, 20)
		Me.tbox_14.TabIndex = 13
		Me.tbox_14.Text = ""
		Me.tbox_13.Location = New System.Drawing.Point(66, 395)
		Me.tbox_13.Name = "tbox_13"
		Me.tbox_13.Size = New System.Drawing.Size(29, 20)
		Me.tbox_13.TabIndex = 12
		Me.tbox_13.Text = ""
		Me.tbox_12.Location = New System.Drawing.Point(66, 366)
		Me.tbox_12.Name = "tbox_12"
		Me.tbox_12.Size = New System.Drawing.Size(29, 20)
		Me.tbox_12.TabIndex = 11
		Me.tbox_12.Text = ""
		Me.tbox_11.Location = New System.Drawing.Point(66, 338)
		Me.tbox_11.Name = "tbox_11"
		Me.tbox_11.Size = New System.Drawing.Size(29, 20)
		Me.tbox_11.TabIndex = 10
		Me.tbox_11.Text = ""
		Me.tbox_10.Location = New System.Drawing.Point(66, 310)
		Me.tbox_10.Name = "tbox_10"
		Me.tbox_10.Size = New System.Drawing.Size(29, 20)
		Me.tbox_10.TabIndex = 9
		Me.tbox_10.Text = ""
		Me.tbox_9.Location = New System.Drawing.Point(66, 284)
		Me.tbox_9.Name = "tbox_9"
		Me.tbox_9.Size = New System.Drawing.Size(29, 20)
		Me.tbox_9.TabIndex = 8
		Me.tbox_9.Text = ""
		Me.tbox_8.Location = New System.Drawing.Point(66, 256)
		Me.tbox_8.Name = "tbox_8"
	End Sub
End Class
