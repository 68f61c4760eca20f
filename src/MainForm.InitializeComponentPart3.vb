Imports Microsoft.VisualBasic.Compatibility
Imports system.Drawing.Drawing2D

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'WARNING: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Me.tbox_8.Size = New System.Drawing.Size(29, 20)
        Me.tbox_8.TabIndex = 7
        Me.tbox_8.Text = ""
        Me.tbox_7.Location = New System.Drawing.Point(66, 228)
        Me.tbox_7.Name = "tbox_7"
        Me.tbox_7.Size = New System.Drawing.Size(29, 20)
        Me.tbox_7.TabIndex = 6
        Me.tbox_7.Text = ""
        Me.tbox_6.Location = New System.Drawing.Point(66, 203)
        Me.tbox_6.Name = "tbox_6"
        Me.tbox_6.Size = New System.Drawing.Size(29, 20)
        Me.tbox_6.TabIndex = 5
        Me.tbox_6.Text = ""
        Me.Tbox_5.Location = New System.Drawing.Point(66, 175)
        Me.Tbox_5.Name = "Tbox_5"
        Me.Tbox_5.Size = New System.Drawing.Size(29, 20)
        Me.Tbox_5.TabIndex = 4
        Me.Tbox_5.Text = ""
        Me.TBox_4.Location = New System.Drawing.Point(66, 147)
        Me.TBox_4.Name = "TBox_4"
        Me.TBox_4.Size = New System.Drawing.Size(29, 20)
        Me.TBox_4.TabIndex = 3
        Me.TBox_4.Text = ""
        Me.tbox_3.Location = New System.Drawing.Point(66, 121)
        Me.tbox_3.Name = "tbox_3"
        Me.tbox_3.Size = New System.Drawing.Size(29, 20)
        Me.tbox_3.TabIndex = 2
        Me.tbox_3.Text = ""
        Me.tbox_2.Location = New System.Drawing.Point(66, 93)
        Me.tbox_2.Name = "tbox_2"
        Me.tbox_2.Size = New System.Drawing.Size(29, 20)
        Me.tbox_2.TabIndex = 1
        Me.tbox_2.Text = ""
        Me.tbox_1.Location = New System.Drawing.Point(66, 65)
        Me.tbox_1.Name = "tbox_1"
        Me.tbox_1.Size = New System.Drawing.Size(30, 20)
        Me.tbox_1.TabIndex = 0
        Me.tbox_1.Text = ""
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.GroupBox2.Controls.Add(Me.lbpedcap)
        Me.GroupBox2.Controls.Add(Me.lbinstru_1)
        Me.GroupBox2.Controls.Add(Me.lab_chem_name_4)
        Me.GroupBox2.Controls.Add(Me.lab_chem_name_3)
        Me.GroupBox2.Controls.Add(Me.txt_chem_4)
        Me.GroupBox2.Controls.Add(Me.txt_chem_3)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_13)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_21)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_17)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_12)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_11)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_10)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_20)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_19)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_18)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_16)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_15)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_14)
        Me.GroupBox2.Controls.Add(Me.lab_chem_name_2)
        Me.GroupBox2.Controls.Add(Me.lab_chem_name_1)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_6)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_5)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_4)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_9)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_8)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_7)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_3)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_2)
        Me.GroupBox2.Controls.Add(Me.lab_chem_ans_1)
        Me.GroupBox2.Controls.Add(Me.txt_chem_2)
        Me.GroupBox2.Controls.Add(Me.txt_chem_1)
        Me.GroupBox2.Controls.Add(Me.btn_chem_8)
        Me.GroupBox2.Controls.Add(Me.btn_chem_7)
        Me.GroupBox2.Controls.Add(Me.btn_chem_6)
        Me.GroupBox2.Controls.Add(Me.btn_chem_5)
        Me.GroupBox2.Controls.Add(Me.btn_chem_4)
        Me.GroupBox2.Controls.Add(Me.btn_chem_3)
        Me.GroupBox2.Controls.Add(Me.btn_chem_2)
        Me.GroupBox2.Controls.Add(Me.btn_chem_1)
        Me.GroupBox2.Location = New System.Drawing.Point(192, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(700, 490)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Group_box_2"
        Me.GroupBox2.Visible = False
        Me.lbpedcap.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpedcap.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbpedcap.Location = New System.Drawing.Point(94, 254)
        Me.lbpedcap.Name = "lbpedcap"
        Me.lbpedcap.Size = New System.Drawing.Size(357, 48)
        Me.lbpedcap.TabIndex = 80
        Me.lbpedcap.Text = "lbpedcap"
        Me.lbinstru_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_1.Location = New System.Drawing.Point(472, 22)
        Me.lbinstru_1.Name = "lbinstru_1"
        Me.lbinstru_1.Size = New System.Drawing.Size(147, 451)
        Me.lbinstru_1.TabIndex = 79
        Me.lbinstru_1.Text = "Label11"
        Me.lab_chem_name_4.Location = New System.Drawing.Point(116, 418)
        Me.lab_chem_name_4.Name = "lab_chem_name_4"
        Me.lab_chem_name_4.Size = New System.Drawing.Size(226, 20)
        Me.lab_chem_name_4.TabIndex = 78
        Me.lab_chem_name_4.Text = "Label8"
        Me.lab_chem_name_3.Location = New System.Drawing.Point(116, 384)
        Me.lab_chem_name_3.Name = "lab_chem_name_3"
        Me.lab_chem_name_3.Size = New System.Drawing.Size(228, 20)
        Me.lab_chem_name_3.TabIndex = 77
        Me.lab_chem_name_3.Text = "Label7"
        Me.txt_chem_4.Location = New System.Drawing.Point(356, 422)
        Me.txt_chem_4.Name = "txt_chem_4"
        Me.txt_chem_4.Size = New System.Drawing.Size(80, 20)
        Me.txt_chem_4.TabIndex = 76
        Me.txt_chem_4.Text = ""
        Me.txt_chem_3.Location = New System.Drawing.Point(356, 388)
        Me.txt_chem_3.Name = "txt_chem_3"
        Me.txt_chem_3.Size = New System.Drawing.Size(80, 20)
        Me.txt_chem_3.TabIndex = 75
        Me.txt_chem_3.Text = ""
        Me.lab_chem_ans_13.Location = New System.Drawing.Point(306, 234)
        Me.lab_chem_ans_13.Name = "lab_chem_ans_13"
        Me.lab_chem_ans_13.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_13.TabIndex = 74
        Me.lab_chem_ans_13.Text = "0"
        Me.lab_chem_ans_21.Location = New System.Drawing.Point(380, 282)
        Me.lab_chem_ans_21.Name = "lab_chem_ans_21"
        Me.lab_chem_ans_21.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_21.TabIndex = 73
        Me.lab_chem_ans_21.Text = "0"
        Me.lab_chem_ans_17.Location = New System.Drawing.Point(380, 125)
        Me.lab_chem_ans_17.Name = "lab_chem_ans_17"
        Me.lab_chem_ans_17.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_17.TabIndex = 72
        Me.lab_chem_ans_17.Text = "0"
        Me.lab_chem_ans_12.Location = New System.Drawing.Point(306, 198)
        Me.lab_chem_ans_12.Name = "lab_chem_ans_12"
        Me.lab_chem_ans_12.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_12.TabIndex = 71
        Me.lab_chem_ans_12.Text = "0"
        Me.lab_chem_ans_11.Location = New System.Drawing.Point(305, 163)
        Me.lab_chem_ans_11.Name = "lab_chem_ans_11"
        Me.lab_chem_ans_11.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_11.TabIndex = 70
        Me.lab_chem_ans_11.Text = "0"
        Me.lab_chem_ans_10.Location = New System.Drawing.Point(305, 125)
        Me.lab_chem_ans_10.Name = "lab_chem_ans_10"
        Me.lab_chem_ans_10.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_10.TabIndex = 69
        Me.lab_chem_ans_10.Text = "0"
        Me.lab_chem_ans_20.Location = New System.Drawing.Point(380, 234)
        Me.lab_chem_ans_20.Name = "lab_chem_ans_20"
        Me.lab_chem_ans_20.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_20.TabIndex = 68
        Me.lab_chem_ans_20.Text = "0"
        Me.lab_chem_ans_19.Location = New System.Drawing.Point(380, 198)
        Me.lab_chem_ans_19.Name = "lab_chem_ans_19"
        Me.lab_chem_ans_19.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_19.TabIndex = 67
        Me.lab_chem_ans_19.Text = "0"
        Me.lab_chem_ans_18.Location = New System.Drawing.Point(380, 163)
        Me.lab_chem_ans_18.Name = "lab_chem_ans_18"
        Me.lab_chem_ans_18.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_18.TabIndex = 66
        Me.lab_chem_ans_18.Text = "0"
        Me.lab_chem_ans_16.Location = New System.Drawing.Point(380, 87)
        Me.lab_chem_ans_16.Name = "lab_chem_ans_16"
        Me.lab_chem_ans_16.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_16.TabIndex = 65
        Me.lab_chem_ans_16.Text = "0"
        Me.lab_chem_ans_15.Location = New System.Drawing.Point(380, 49)
        Me.lab_chem_ans_15.Name = "lab_chem_ans_15"
        Me.lab_chem_ans_15.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_15.TabIndex = 64
        Me.lab_chem_ans_15.Text = "0"
        Me.lab_chem_ans_14.Location = New System.Drawing.Point(305, 282)
        Me.lab_chem_ans_14.Name = "lab_chem_ans_14"
        Me.lab_chem_ans_14.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_14.TabIndex = 63
        Me.lab_chem_ans_14.Text = "0"
        Me.lab_chem_name_2.Location = New System.Drawing.Point(116, 354)
        Me.lab_chem_name_2.Name = "lab_chem_name_2"
        Me.lab_chem_name_2.Size = New System.Drawing.Size(230, 20)
        Me.lab_chem_name_2.TabIndex = 62
        Me.lab_chem_name_2.Text = "Label8"
        Me.lab_chem_name_1.Location = New System.Drawing.Point(116, 320)
        Me.lab_chem_name_1.Name = "lab_chem_name_1"
        Me.lab_chem_name_1.Size = New System.Drawing.Size(231, 20)
        Me.lab_chem_name_1.TabIndex = 61
        Me.lab_chem_name_1.Text = "Label7"
        Me.lab_chem_ans_6.Location = New System.Drawing.Point(221, 234)
        Me.lab_chem_ans_6.Name = "lab_chem_ans_6"
        Me.lab_chem_ans_6.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_6.TabIndex = 60
        Me.lab_chem_ans_6.Text = "0"
        Me.lab_chem_ans_5.Location = New System.Drawing.Point(221, 198)
        Me.lab_chem_ans_5.Name = "lab_chem_ans_5"
        Me.lab_chem_ans_5.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_5.TabIndex = 59
        Me.lab_chem_ans_5.Text = "0"
        Me.lab_chem_ans_4.Location = New System.Drawing.Point(220, 163)
        Me.lab_chem_ans_4.Name = "lab_chem_ans_4"
        Me.lab_chem_ans_4.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_4.TabIndex = 58
        Me.lab_chem_ans_4.Text = "0"
        Me.lab_chem_ans_9.Location = New System.Drawing.Point(305, 87)
        Me.lab_chem_ans_9.Name = "lab_chem_ans_9"
        Me.lab_chem_ans_9.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_9.TabIndex = 57
        Me.lab_chem_ans_9.Text = "0"
        Me.lab_chem_ans_8.Location = New System.Drawing.Point(306, 49)
        Me.lab_chem_ans_8.Name = "lab_chem_ans_8"
        Me.lab_chem_ans_8.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_8.TabIndex = 56
        Me.lab_chem_ans_8.Text = "0"
        Me.lab_chem_ans_7.Location = New System.Drawing.Point(220, 282)
        Me.lab_chem_ans_7.Name = "lab_chem_ans_7"
        Me.lab_chem_ans_7.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_7.TabIndex = 55
        Me.lab_chem_ans_7.Text = "0"
        Me.lab_chem_ans_3.Location = New System.Drawing.Point(220, 125)
        Me.lab_chem_ans_3.Name = "lab_chem_ans_3"
        Me.lab_chem_ans_3.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_3.TabIndex = 54
        Me.lab_chem_ans_3.Text = "0"
        Me.lab_chem_ans_2.Location = New System.Drawing.Point(220, 87)
        Me.lab_chem_ans_2.Name = "lab_chem_ans_2"
        Me.lab_chem_ans_2.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_2.TabIndex = 53
        Me.lab_chem_ans_2.Text = "0"
        Me.lab_chem_ans_1.Location = New System.Drawing.Point(221, 49)
        Me.lab_chem_ans_1.Name = "lab_chem_ans_1"
        Me.lab_chem_ans_1.Size = New System.Drawing.Size(69, 20)
        Me.lab_chem_ans_1.TabIndex = 52
        Me.lab_chem_ans_1.Text = "0"
        Me.txt_chem_2.Location = New System.Drawing.Point(356, 358)
        Me.txt_chem_2.Name = "txt_chem_2"
        Me.txt_chem_2.Size = New System.Drawing.Size(80, 20)
        Me.txt_chem_2.TabIndex = 51
        Me.txt_chem_2.Text = ""
        Me.txt_chem_1.Location = New System.Drawing.Point(356, 324)
        Me.txt_chem_1.Name = "txt_chem_1"
        Me.txt_chem_1.Size = New System.Drawing.Size(80, 20)
        Me.txt_chem_1.TabIndex = 50
        Me.txt_chem_1.Text = ""
        Me.btn_chem_8.Location = New System.Drawing.Point(227, 448)
        Me.btn_chem_8.Name = "btn_chem_8"
        Me.btn_chem_8.Size = New System.Drawing.Size(94, 28)
        Me.btn_chem_8.TabIndex = 49
        Me.btn_chem_8.Text = "&Calculate"
        Me.btn_chem_7.Location = New System.Drawing.Point(104, 265)
        Me.btn_chem_7.Name = "btn_chem_7"
        Me.btn_chem_7.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_7.TabIndex = 48
        Me.btn_chem_7.Text = "&Miscell."
        Me.btn_chem_6.Location = New System.Drawing.Point(104, 229)
        Me.btn_chem_6.Name = "btn_chem_6"
        Me.btn_chem_6.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_6.TabIndex = 47
        Me.btn_chem_6.Text = "&Sulphur"
        Me.btn_chem_5.Location = New System.Drawing.Point(104, 192)
        Me.btn_chem_5.Name = "btn_chem_5"
        Me.btn_chem_5.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_5.TabIndex = 46
        Me.btn_chem_5.Text = "n&Itrogen"
        Me.btn_chem_4.Location = New System.Drawing.Point(104, 155)
        Me.btn_chem_4.Name = "btn_chem_4"
        Me.btn_chem_4.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_4.TabIndex = 45
        Me.btn_chem_4.Text = "&Oxygen"
        Me.btn_chem_3.Location = New System.Drawing.Point(104, 118)
        Me.btn_chem_3.Name = "btn_chem_3"
        Me.btn_chem_3.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_3.TabIndex = 44
        Me.btn_chem_3.Text = "&Halogen"
        Me.btn_chem_2.Location = New System.Drawing.Point(104, 81)
        Me.btn_chem_2.Name = "btn_chem_2"
        Me.btn_chem_2.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_2.TabIndex = 43
        Me.btn_chem_2.Text = "&Ring "
        Me.btn_chem_1.Location = New System.Drawing.Point(104, 46)
        Me.btn_chem_1.Name = "btn_chem_1"
        Me.btn_chem_1.Size = New System.Drawing.Size(108, 35)
        Me.btn_chem_1.TabIndex = 42
        Me.btn_chem_1.Text = "&Non-ring"
        Me.grpbox_chemical.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.grpbox_chemical.Controls.Add(Me.Label10)
        Me.grpbox_chemical.Controls.Add(Me.Label9)
        Me.grpbox_chemical.Controls.Add(Me.Label8)
        Me.grpbox_chemical.Controls.Add(Me.btn_apply)
        Me.grpbox_chemical.Controls.Add(Me.vptemp)
        Me.grpbox_chemical.Controls.Add(Me.ptemp)
        Me.grpbox_chemical.Controls.Add(Me.cname)
        Me.grpbox_chemical.Controls.Add(Me.Label7)
        Me.grpbox_chemical.Controls.Add(Me.Label23)
        Me.grpbox_chemical.Controls.Add(Me.Label24)
        Me.grpbox_chemical.Controls.Add(Me.Label25)
        Me.grpbox_chemical.Controls.Add(Me.Label26)
        Me.grpbox_chemical.Controls.Add(Me.Label27)
        Me.grpbox_chemical.Controls.Add(Me.Label28)
        Me.grpbox_chemical.Controls.Add(Me.Label29)
        Me.grpbox_chemical.Controls.Add(Me.Label30)
        Me.grpbox_chemical.Controls.Add(Me.Label31)
        Me.grpbox_chemical.Controls.Add(Me.Label32)
        Me.grpbox_chemical.Controls.Add(Me.Label33)
        Me.grpbox_chemical.Controls.Add(Me.Label34)
        Me.grpbox_chemical.Controls.Add(Me.Label35)
        Me.grpbox_chemical.Controls.Add(Me.Label36)
        Me.grpbox_chemical.Controls.Add(Me.Label37)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_9)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_10)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_11)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_12)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_13)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_14)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_15)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_5)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_6)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_7)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_8)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_3)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_4)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_2)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_1)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_name)
        Me.grpbox_chemical.Controls.Add(Me.Combox_dataload)
        Me.grpbox_chemical.Controls.Add(Me.chem_lab_16)
        Me.grpbox_chemical.Location = New System.Drawing.Point(192, 0)
        Me.grpbox_chemical.Name = "grpbox_chemical"
        Me.grpbox_chemical.Size = New System.Drawing.Size(730, 643)
        Me.grpbox_chemical.TabIndex = 22
        Me.grpbox_chemical.TabStop = False
        Me.grpbox_chemical.Visible = False
        Me.Label10.Location = New System.Drawing.Point(587, 261)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 53)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "Adjust Temp. to recalculate Heat. Cap and Viscosity :-"
        Me.Label9.Location = New System.Drawing.Point(597, 409)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 28)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "VP Temp. (Deg. K)"
        Me.Label8.Location = New System.Drawing.Point(589, 337)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 29)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Heat Temp. (Deg. K)"
        Me.btn_apply.Location = New System.Drawing.Point(647, 473)
        Me.btn_apply.Name = "btn_apply"
        Me.btn_apply.Size = New System.Drawing.Size(70, 31)
        Me.btn_apply.TabIndex = 48
        Me.btn_apply.Text = "&Apply"
        Me.vptemp.Location = New System.Drawing.Point(656, 446)
        Me.vptemp.Name = "vptemp"
        Me.vptemp.Size = New System.Drawing.Size(45, 20)
        Me.vptemp.TabIndex = 47
        Me.vptemp.Text = "298"
        Me.ptemp.Location = New System.Drawing.Point(654, 373)
        Me.ptemp.Name = "ptemp"
        Me.ptemp.Size = New System.Drawing.Size(47, 20)
        Me.ptemp.TabIndex = 46
        Me.ptemp.Text = "298"
        Me.cname.Location = New System.Drawing.Point(6, 44)
        Me.cname.Name = "cname"
        Me.cname.Size = New System.Drawing.Size(290, 15)
        Me.cname.TabIndex = 45
        Me.cname.Text = "Label8"
        Me.Label7.Location = New System.Drawing.Point(310, 602)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(355, 25)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Label7"
        Me.Label23.Location = New System.Drawing.Point(310, 570)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(355, 21)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Label23"
        Me.Label24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label24.Location = New System.Drawing.Point(310, 532)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(355, 21)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Label24"
        Me.Label25.Location = New System.Drawing.Point(310, 495)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(355, 21)
        Me.Label25.TabIndex = 29
        Me.Label25.Text = "Label25"
        Me.Label26.Location = New System.Drawing.Point(310, 462)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(355, 21)
        Me.Label26.TabIndex = 28
        Me.Label26.Text = "Label26"
        Me.Label27.Location = New System.Drawing.Point(310, 421)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(355, 21)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Label27"
        Me.Label28.Location = New System.Drawing.Point(310, 388)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(355, 21)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Label28"
        Me.Label29.Location = New System.Drawing.Point(310, 349)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(355, 21)
        Me.Label29.TabIndex = 25
        Me.Label29.Text = "Label29"
        Me.Label30.Location = New System.Drawing.Point(310, 313)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(355, 21)
        Me.Label30.TabIndex = 24
        Me.Label30.Text = "Label30"
        Me.Label31.Location = New System.Drawing.Point(310, 277)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(355, 21)
        Me.Label31.TabIndex = 23
        Me.Label31.Text = "Label31"
        Me.Label32.Location = New System.Drawing.Point(310, 244)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(355, 21)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "Label32"
        Me.Label33.Location = New System.Drawing.Point(310, 208)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(355, 21)
        Me.Label33.TabIndex = 21
        Me.Label33.Text = "Label33"
        Me.Label34.Location = New System.Drawing.Point(310, 172)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(355, 21)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Label34"
        Me.Label35.Location = New System.Drawing.Point(310, 138)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(355, 21)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "Label35"
        Me.Label36.Location = New System.Drawing.Point(310, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(355, 21)
        Me.Label36.TabIndex = 18
        Me.Label36.Text = "Label36"
        Me.Label37.Location = New System.Drawing.Point(310, 72)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(355, 21)
        Me.Label37.TabIndex = 17
        Me.Label37.Text = "Label37"
        Me.chem_lab_9.Location = New System.Drawing.Point(5, 349)
        Me.chem_lab_9.Name = "chem_lab_9"
        Me.chem_lab_9.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_9.TabIndex = 16
        Me.chem_lab_9.Text = "Label16"
        Me.chem_lab_10.Location = New System.Drawing.Point(5, 388)
        Me.chem_lab_10.Name = "chem_lab_10"
        Me.chem_lab_10.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_10.TabIndex = 15
        Me.chem_lab_10.Text = "Label17"
        Me.chem_lab_11.Location = New System.Drawing.Point(4, 421)
        Me.chem_lab_11.Name = "chem_lab_11"
        Me.chem_lab_11.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_11.TabIndex = 14
        Me.chem_lab_11.Text = "Label18"
        Me.chem_lab_12.Location = New System.Drawing.Point(6, 462)
        Me.chem_lab_12.Name = "chem_lab_12"
        Me.chem_lab_12.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_12.TabIndex = 13
        Me.chem_lab_12.Text = "Label19"
        Me.chem_lab_13.Location = New System.Drawing.Point(5, 495)
        Me.chem_lab_13.Name = "chem_lab_13"
        Me.chem_lab_13.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_13.TabIndex = 12
        Me.chem_lab_13.Text = "Label20"
        Me.chem_lab_14.Location = New System.Drawing.Point(4, 532)
        Me.chem_lab_14.Name = "chem_lab_14"
        Me.chem_lab_14.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_14.TabIndex = 11
        Me.chem_lab_14.Text = "Label21"
        Me.chem_lab_15.Location = New System.Drawing.Point(2, 570)
        Me.chem_lab_15.Name = "chem_lab_15"
        Me.chem_lab_15.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_15.TabIndex = 10
        Me.chem_lab_15.Text = "Label22"
        Me.chem_lab_5.Location = New System.Drawing.Point(6, 208)
        Me.chem_lab_5.Name = "chem_lab_5"
        Me.chem_lab_5.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_5.TabIndex = 9
        Me.chem_lab_5.Text = "Label12"
        Me.chem_lab_6.Location = New System.Drawing.Point(4, 244)
        Me.chem_lab_6.Name = "chem_lab_6"
        Me.chem_lab_6.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_6.TabIndex = 8
        Me.chem_lab_6.Text = "Label13"
        Me.chem_lab_7.Location = New System.Drawing.Point(6, 277)
        Me.chem_lab_7.Name = "chem_lab_7"
        Me.chem_lab_7.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_7.TabIndex = 7
        Me.chem_lab_7.Text = "Label14"
        Me.chem_lab_8.Location = New System.Drawing.Point(3, 313)
        Me.chem_lab_8.Name = "chem_lab_8"
        Me.chem_lab_8.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_8.TabIndex = 6
        Me.chem_lab_8.Text = "Label15"
        Me.chem_lab_3.Location = New System.Drawing.Point(7, 138)
        Me.chem_lab_3.Name = "chem_lab_3"
        Me.chem_lab_3.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_3.TabIndex = 5
        Me.chem_lab_3.Text = "Label10"
        Me.chem_lab_4.Location = New System.Drawing.Point(6, 172)
        Me.chem_lab_4.Name = "chem_lab_4"
        Me.chem_lab_4.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_4.TabIndex = 4
        Me.chem_lab_4.Text = "Label11"
        Me.chem_lab_2.Location = New System.Drawing.Point(6, 104)
        Me.chem_lab_2.Name = "chem_lab_2"
        Me.chem_lab_2.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_2.TabIndex = 3
        Me.chem_lab_2.Text = "Label9"
        Me.chem_lab_1.Location = New System.Drawing.Point(6, 72)
        Me.chem_lab_1.Name = "chem_lab_1"
        Me.chem_lab_1.Size = New System.Drawing.Size(290, 21)
        Me.chem_lab_1.TabIndex = 2
        Me.chem_lab_1.Text = "Label8"
        Me.chem_lab_name.Location = New System.Drawing.Point(9, 13)
        Me.chem_lab_name.Name = "chem_lab_name"
        Me.chem_lab_name.Size = New System.Drawing.Size(332, 19)
        Me.chem_lab_name.TabIndex = 1
        Me.chem_lab_name.Text = "Label7"
        Me.Combox_dataload.Location = New System.Drawing.Point(389, 17)
        Me.Combox_dataload.Name = "Combox_dataload"
        Me.Combox_dataload.Size = New System.Drawing.Size(301, 21)
        Me.Combox_dataload.TabIndex = 0
        Me.chem_lab_16.Location = New System.Drawing.Point(4, 602)
        Me.chem_lab_16.Name = "chem_lab_16"
        Me.chem_lab_16.Size = New System.Drawing.Size(290, 24)
        Me.chem_lab_16.TabIndex = 43
        Me.chem_lab_16.Text = "Label7"
        Me.ComboBox1.Items.AddRange(New Object() {"IUJ##CHLOR", "YH#$12GH", "908765342", "AMMONUIM", "STRUCTURE", "89#GHSALT", "NUCLEAR", "CARBON", "GRAPHITE", "11CHEMXYZ3", "SUGAR", "CHEESE", "CHLORINE", "ALCOHOL"})
        Me.ComboBox1.Location = New System.Drawing.Point(637, 554)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox1.TabIndex = 43
        Me.ComboBox1.Text = "ComboBox1"
        Me.ComboBox1.Visible = False
        Me.ComboBox2.Items.AddRange(New Object() {"#12378654", "9876y3423", "testing", "ok", "next item", "good", "234rthok", "GOOD", "9876PO09I", "OKTOGO", "FORGET IT", "NO GOD", "653345ERERFDFGGHH", "NOGOD23", "987612##$", "&HJKGR123455"})
        Me.ComboBox2.Location = New System.Drawing.Point(434, 552)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(168, 21)
        Me.ComboBox2.TabIndex = 44
        Me.ComboBox2.Text = "ComboBox2"
        Me.ComboBox2.Visible = False
        Me.impan.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.impan.AutoScroll = True
        Me.impan.Controls.Add(Me.pb1)
        Me.impan.Location = New System.Drawing.Point(192, 0)
        Me.impan.Name = "impan"
        Me.impan.Size = New System.Drawing.Size(770, 643)
        Me.impan.TabIndex = 45
        Me.impan.Visible = False
        Me.pb1.AccessibleRole = System.Windows.Forms.AccessibleRole.ScrollBar
        Me.pb1.Cursor = System.Windows.Forms.Cursors.NoMove2D
        Me.pb1.Location = New System.Drawing.Point(68, 132)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(316, 23)
        Me.pb1.TabIndex = 0
        Me.pb1.TabStop = False
    End Sub
End Class
