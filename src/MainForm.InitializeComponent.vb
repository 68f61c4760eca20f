Imports system.drawing
Imports Microsoft.Win32
Imports System.Math
Imports system.IO
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private Sub InitializeComponent()
        Me.label3 = New System.Windows.Forms.Label
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.menuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.menuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem47 = New System.Windows.Forms.MenuItem
        Me.menuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.MenuItem34 = New System.Windows.Forms.MenuItem
        Me.MenuItem35 = New System.Windows.Forms.MenuItem
        Me.MenuItem36 = New System.Windows.Forms.MenuItem
        Me.MenuItem37 = New System.Windows.Forms.MenuItem
        Me.MenuItem38 = New System.Windows.Forms.MenuItem
        Me.MenuItem40 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem27 = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.MenuItem30 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem45 = New System.Windows.Forms.MenuItem
        Me.MenuItem24 = New System.Windows.Forms.MenuItem
        Me.MenuItem39 = New System.Windows.Forms.MenuItem
        Me.MenuItem31 = New System.Windows.Forms.MenuItem
        Me.MenuItem41 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem26 = New System.Windows.Forms.MenuItem
        Me.MenuItem28 = New System.Windows.Forms.MenuItem
        Me.MenuItem42 = New System.Windows.Forms.MenuItem
        Me.MenuItem25 = New System.Windows.Forms.MenuItem
        Me.MenuItem32 = New System.Windows.Forms.MenuItem
        Me.MenuItem33 = New System.Windows.Forms.MenuItem
        Me.MenuItem44 = New System.Windows.Forms.MenuItem
        Me.MenuItem46 = New System.Windows.Forms.MenuItem
        Me.MenuItem48 = New System.Windows.Forms.MenuItem
        Me.treeView1 = New System.Windows.Forms.TreeView
        Me.radioButton14 = New System.Windows.Forms.RadioButton
        Me.radioButton15 = New System.Windows.Forms.RadioButton
        Me.radioButton16 = New System.Windows.Forms.RadioButton
        Me.radioButton17 = New System.Windows.Forms.RadioButton
        Me.radioButton10 = New System.Windows.Forms.RadioButton
        Me.radioButton11 = New System.Windows.Forms.RadioButton
        Me.radioButton12 = New System.Windows.Forms.RadioButton
        Me.radioButton13 = New System.Windows.Forms.RadioButton
        Me.txtunitinput = New System.Windows.Forms.TextBox
        Me.labunitresult = New System.Windows.Forms.Label
        Me.label1 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.radioButton8 = New System.Windows.Forms.RadioButton
        Me.radioButton5 = New System.Windows.Forms.RadioButton
        Me.radioButton4 = New System.Windows.Forms.RadioButton
        Me.radioButton7 = New System.Windows.Forms.RadioButton
        Me.radioButton6 = New System.Windows.Forms.RadioButton
        Me.radioButton1 = New System.Windows.Forms.RadioButton
        Me.panel_units = New System.Windows.Forms.Panel
        Me.lab_timetemp = New System.Windows.Forms.Label
        Me.lab_siunit = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.lbinstru_units = New System.Windows.Forms.Label
        Me.ComboBox_units = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.checkBox1 = New System.Windows.Forms.CheckBox
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.radioButton21 = New System.Windows.Forms.RadioButton
        Me.radioButton20 = New System.Windows.Forms.RadioButton
        Me.radioButton19 = New System.Windows.Forms.RadioButton
        Me.radioButton18 = New System.Windows.Forms.RadioButton
        Me.radioButton9 = New System.Windows.Forms.RadioButton
        Me.radioButton3 = New System.Windows.Forms.RadioButton
        Me.radioButton2 = New System.Windows.Forms.RadioButton
        Me.panel_equations = New System.Windows.Forms.Panel
        Me.rtxt_instr = New System.Windows.Forms.RichTextBox
        Me.RichText_instruct = New System.Windows.Forms.RichTextBox
        Me.lbinstr = New System.Windows.Forms.Label
        Me.lab_equname = New System.Windows.Forms.Label
        Me.P_cal = New System.Windows.Forms.Button
        Me.TextBox_equ10 = New System.Windows.Forms.TextBox
        Me.TextBox_equ9 = New System.Windows.Forms.TextBox
        Me.TextBox_equ8 = New System.Windows.Forms.TextBox
        Me.TextBox_equ7 = New System.Windows.Forms.TextBox
        Me.TextBox_equ6 = New System.Windows.Forms.TextBox
        Me.TextBox_equ5 = New System.Windows.Forms.TextBox
        Me.TextBox_equ4 = New System.Windows.Forms.TextBox
        Me.TextBox_equ3 = New System.Windows.Forms.TextBox
        Me.TextBox_equ2 = New System.Windows.Forms.TextBox
        Me.TextBox_equ1 = New System.Windows.Forms.TextBox
        Me.Lab_equs10 = New System.Windows.Forms.Label
        Me.Lab_equs9 = New System.Windows.Forms.Label
        Me.Lab_equs8 = New System.Windows.Forms.Label
        Me.Lab_equs7 = New System.Windows.Forms.Label
        Me.Lab_equs6 = New System.Windows.Forms.Label
        Me.Lab_equs5 = New System.Windows.Forms.Label
        Me.Lab_equs4 = New System.Windows.Forms.Label
        Me.Lab_equs3 = New System.Windows.Forms.Label
        Me.Lab_equs2 = New System.Windows.Forms.Label
        Me.Lab_equs1 = New System.Windows.Forms.Label
        Me.picbox_equations = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.lbinstru_2 = New System.Windows.Forms.Label
        Me.tbox_molw = New System.Windows.Forms.TextBox
        Me.lab_32 = New System.Windows.Forms.Label
        Me.lab_31 = New System.Windows.Forms.Label
        Me.lab_30 = New System.Windows.Forms.Label
        Me.lab_29 = New System.Windows.Forms.Label
        Me.lab_28 = New System.Windows.Forms.Label
        Me.lab_27 = New System.Windows.Forms.Label
        Me.Lab_26 = New System.Windows.Forms.Label
        Me.Lab_25 = New System.Windows.Forms.Label
        Me.Lab_24 = New System.Windows.Forms.Label
        Me.Lab_23 = New System.Windows.Forms.Label
        Me.Lab_22 = New System.Windows.Forms.Label
        Me.Lab_21 = New System.Windows.Forms.Label
        Me.Lab_20 = New System.Windows.Forms.Label
        Me.Lab_19 = New System.Windows.Forms.Label
        Me.Lab_18 = New System.Windows.Forms.Label
        Me.Lab_17 = New System.Windows.Forms.Label
        Me.Lab_16 = New System.Windows.Forms.Label
        Me.Lab_15 = New System.Windows.Forms.Label
        Me.Lab_14 = New System.Windows.Forms.Label
        Me.Lab_13 = New System.Windows.Forms.Label
        Me.Lab_11 = New System.Windows.Forms.Label
        Me.Lab_10 = New System.Windows.Forms.Label
        Me.Lab_8 = New System.Windows.Forms.Label
        Me.Lab_7 = New System.Windows.Forms.Label
        Me.Lab_6 = New System.Windows.Forms.Label
        Me.Lab_5 = New System.Windows.Forms.Label
        Me.Lab_4 = New System.Windows.Forms.Label
        Me.Lab_3 = New System.Windows.Forms.Label
        Me.Lab_2 = New System.Windows.Forms.Label
        Me.Lab_1 = New System.Windows.Forms.Label
        Me.btn_apply1 = New System.Windows.Forms.Button
        Me.tbox_sd = New System.Windows.Forms.TextBox
        Me.tbox_id = New System.Windows.Forms.TextBox
        Me.tbox_24 = New System.Windows.Forms.TextBox
        Me.tbox_23 = New System.Windows.Forms.TextBox
        Me.tbox_22 = New System.Windows.Forms.TextBox
        Me.tbox_21 = New System.Windows.Forms.TextBox
        Me.tbox_20 = New System.Windows.Forms.TextBox
        Me.tbox_19 = New System.Windows.Forms.TextBox
        Me.tbox_18 = New System.Windows.Forms.TextBox
        Me.tbox_17 = New System.Windows.Forms.TextBox
        Me.tbox_16 = New System.Windows.Forms.TextBox
        Me.tbox_15 = New System.Windows.Forms.TextBox
        Me.tbox_14 = New System.Windows.Forms.TextBox
        Me.tbox_13 = New System.Windows.Forms.TextBox
        Me.tbox_12 = New System.Windows.Forms.TextBox
        Me.tbox_11 = New System.Windows.Forms.TextBox
        Me.tbox_10 = New System.Windows.Forms.TextBox
        Me.tbox_9 = New System.Windows.Forms.TextBox
        Me.tbox_8 = New System.Windows.Forms.TextBox
        Me.tbox_7 = New System.Windows.Forms.TextBox
        Me.tbox_6 = New System.Windows.Forms.TextBox
        Me.Tbox_5 = New System.Windows.Forms.TextBox
        Me.TBox_4 = New System.Windows.Forms.TextBox
        Me.tbox_3 = New System.Windows.Forms.TextBox
        Me.tbox_2 = New System.Windows.Forms.TextBox
        Me.tbox_1 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lbpedcap = New System.Windows.Forms.Label
        Me.lbinstru_1 = New System.Windows.Forms.Label
        Me.lab_chem_name_4 = New System.Windows.Forms.Label
        Me.lab_chem_name_3 = New System.Windows.Forms.Label
        Me.txt_chem_4 = New System.Windows.Forms.TextBox
        Me.txt_chem_3 = New System.Windows.Forms.TextBox
        Me.lab_chem_ans_13 = New System.Windows.Forms.Label
        Me.lab_chem_ans_21 = New System.Windows.Forms.Label
        Me.lab_chem_ans_17 = New System.Windows.Forms.Label
        Me.lab_chem_ans_12 = New System.Windows.Forms.Label
        Me.lab_chem_ans_11 = New System.Windows.Forms.Label
        Me.lab_chem_ans_10 = New System.Windows.Forms.Label
        Me.lab_chem_ans_20 = New System.Windows.Forms.Label
        Me.lab_chem_ans_19 = New System.Windows.Forms.Label
        Me.lab_chem_ans_18 = New System.Windows.Forms.Label
        Me.lab_chem_ans_16 = New System.Windows.Forms.Label
        Me.lab_chem_ans_15 = New System.Windows.Forms.Label
        Me.lab_chem_ans_14 = New System.Windows.Forms.Label
        Me.lab_chem_name_2 = New System.Windows.Forms.Label
        Me.lab_chem_name_1 = New System.Windows.Forms.Label
        Me.lab_chem_ans_6 = New System.Windows.Forms.Label
        Me.lab_chem_ans_5 = New System.Windows.Forms.Label
        Me.lab_chem_ans_4 = New System.Windows.Forms.Label
        Me.lab_chem_ans_9 = New System.Windows.Forms.Label
        Me.lab_chem_ans_8 = New System.Windows.Forms.Label
        Me.lab_chem_ans_7 = New System.Windows.Forms.Label
        Me.lab_chem_ans_3 = New System.Windows.Forms.Label
        Me.lab_chem_ans_2 = New System.Windows.Forms.Label
        Me.lab_chem_ans_1 = New System.Windows.Forms.Label
        Me.txt_chem_2 = New System.Windows.Forms.TextBox
        Me.txt_chem_1 = New System.Windows.Forms.TextBox
        Me.btn_chem_8 = New System.Windows.Forms.Button
        Me.btn_chem_7 = New System.Windows.Forms.Button
        Me.btn_chem_6 = New System.Windows.Forms.Button
        Me.btn_chem_5 = New System.Windows.Forms.Button
        Me.btn_chem_4 = New System.Windows.Forms.Button
        Me.btn_chem_3 = New System.Windows.Forms.Button
        Me.btn_chem_2 = New System.Windows.Forms.Button
        Me.btn_chem_1 = New System.Windows.Forms.Button
        Me.grpbox_chemical = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btn_apply = New System.Windows.Forms.Button
        Me.vptemp = New System.Windows.Forms.TextBox
        Me.ptemp = New System.Windows.Forms.TextBox
        Me.cname = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.chem_lab_9 = New System.Windows.Forms.Label
        Me.chem_lab_10 = New System.Windows.Forms.Label
        Me.chem_lab_11 = New System.Windows.Forms.Label
        Me.chem_lab_12 = New System.Windows.Forms.Label
        Me.chem_lab_13 = New System.Windows.Forms.Label
        Me.chem_lab_14 = New System.Windows.Forms.Label
        Me.chem_lab_15 = New System.Windows.Forms.Label
        Me.chem_lab_5 = New System.Windows.Forms.Label
        Me.chem_lab_6 = New System.Windows.Forms.Label
        Me.chem_lab_7 = New System.Windows.Forms.Label
        Me.chem_lab_8 = New System.Windows.Forms.Label
        Me.chem_lab_3 = New System.Windows.Forms.Label
        Me.chem_lab_4 = New System.Windows.Forms.Label
        Me.chem_lab_2 = New System.Windows.Forms.Label
        Me.chem_lab_1 = New System.Windows.Forms.Label
        Me.chem_lab_name = New System.Windows.Forms.Label
        Me.Combox_dataload = New System.Windows.Forms.ComboBox
        Me.chem_lab_16 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.impan = New System.Windows.Forms.Panel
        Me.pb1 = New System.Windows.Forms.PictureBox
        Me.dlgfile = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.truss_pa1 = New System.Windows.Forms.Panel
        Me.pic_truss = New System.Windows.Forms.PictureBox
        Me.Frame2_truss = New System.Windows.Forms.GroupBox
        Me._distr_5 = New System.Windows.Forms.CheckBox
        Me.txt_x6 = New System.Windows.Forms.TextBox
        Me.txt_a6 = New System.Windows.Forms.TextBox
        Me.txt_f6 = New System.Windows.Forms.TextBox
        Me.y1d = New System.Windows.Forms.TextBox
        Me.yd = New System.Windows.Forms.TextBox
        Me.tcal = New System.Windows.Forms.Button
        Me._distr_4 = New System.Windows.Forms.CheckBox
        Me._distr_3 = New System.Windows.Forms.CheckBox
        Me._distr_2 = New System.Windows.Forms.CheckBox
        Me._distr_1 = New System.Windows.Forms.CheckBox
        Me._distr_0 = New System.Windows.Forms.CheckBox
        Me.txt_x5 = New System.Windows.Forms.TextBox
        Me.txt_a5 = New System.Windows.Forms.TextBox
        Me.txt_f5 = New System.Windows.Forms.TextBox
        Me.txt_x4 = New System.Windows.Forms.TextBox
        Me.txt_a4 = New System.Windows.Forms.TextBox
        Me.txt_f4 = New System.Windows.Forms.TextBox
        Me.txt_x3 = New System.Windows.Forms.TextBox
        Me.txt_a3 = New System.Windows.Forms.TextBox
        Me.txt_f3 = New System.Windows.Forms.TextBox
        Me.txt_x2 = New System.Windows.Forms.TextBox
        Me.txt_a2 = New System.Windows.Forms.TextBox
        Me.txt_f2 = New System.Windows.Forms.TextBox
        Me.txt_x1 = New System.Windows.Forms.TextBox
        Me.txt_a1 = New System.Windows.Forms.TextBox
        Me.txt_f1 = New System.Windows.Forms.TextBox
        Me._dis_x_5 = New System.Windows.Forms.Label
        Me._dis_x_4 = New System.Windows.Forms.Label
        Me._dis_x_3 = New System.Windows.Forms.Label
        Me._dis_x_2 = New System.Windows.Forms.Label
        Me._dis_x_1 = New System.Windows.Forms.Label
        Me._dis_x_0 = New System.Windows.Forms.Label
        Me._Lab_an_5 = New System.Windows.Forms.Label
        Me._Lab_an_4 = New System.Windows.Forms.Label
        Me._Lab_an_3 = New System.Windows.Forms.Label
        Me._Lab_an_2 = New System.Windows.Forms.Label
        Me._Lab_an_1 = New System.Windows.Forms.Label
        Me._Lab_an_0 = New System.Windows.Forms.Label
        Me._L7_5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me._L7_4 = New System.Windows.Forms.Label
        Me._L7_3 = New System.Windows.Forms.Label
        Me._L7_2 = New System.Windows.Forms.Label
        Me._L7_1 = New System.Windows.Forms.Label
        Me._L7_0 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20_truss = New System.Windows.Forms.Label
        Me.pan_heat = New System.Windows.Forms.Panel
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.txtreact2 = New System.Windows.Forms.Label
        Me.txtreact4 = New System.Windows.Forms.Label
        Me.txtreact3 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.Option1 = New System.Windows.Forms.RadioButton
        Me.Option2 = New System.Windows.Forms.RadioButton
        Me.Option3 = New System.Windows.Forms.RadioButton
        Me.Option4 = New System.Windows.Forms.RadioButton
        Me.amol = New System.Windows.Forms.TextBox
        Me.ch1 = New System.Windows.Forms.TextBox
        Me.bmol = New System.Windows.Forms.TextBox
        Me.ch2 = New System.Windows.Forms.TextBox
        Me.cmol = New System.Windows.Forms.TextBox
        Me.ch3 = New System.Windows.Forms.TextBox
        Me.dmol = New System.Windows.Forms.TextBox
        Me.ch4 = New System.Windows.Forms.TextBox
        Me.ch1m = New System.Windows.Forms.TextBox
        Me.ch1mw = New System.Windows.Forms.TextBox
        Me.ch2m = New System.Windows.Forms.TextBox
        Me.ch2mw = New System.Windows.Forms.TextBox
        Me.ch3m = New System.Windows.Forms.TextBox
        Me.ch3mw = New System.Windows.Forms.TextBox
        Me.ch4m = New System.Windows.Forms.TextBox
        Me.ch4mw = New System.Windows.Forms.TextBox
        Me.acon = New System.Windows.Forms.TextBox
        Me.bcon = New System.Windows.Forms.TextBox
        Me.ccon = New System.Windows.Forms.TextBox
        Me.mmswap = New System.Windows.Forms.CheckBox
        Me.vch1 = New System.Windows.Forms.TextBox
        Me.vch2 = New System.Windows.Forms.TextBox
        Me.vch3 = New System.Windows.Forms.TextBox
        Me.calch = New System.Windows.Forms.Button
        Me._Label9_5 = New System.Windows.Forms.Label
        Me._Label9_1 = New System.Windows.Forms.Label
        Me._Label9_2 = New System.Windows.Forms.Label
        Me._Label9_3 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me.Line44 = New System.Windows.Forms.Label
        Me.Line43 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me._Label7_5 = New System.Windows.Forms.Label
        Me._Label8_7 = New System.Windows.Forms.Label
        Me._Label10_0 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me._Label8_6 = New System.Windows.Forms.Label
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._Label8_5 = New System.Windows.Forms.Label
        Me._Label7_3 = New System.Windows.Forms.Label
        Me._Label8_3 = New System.Windows.Forms.Label
        Me._Label7_4 = New System.Windows.Forms.Label
        Me._Label8_4 = New System.Windows.Forms.Label
        Me._Label9_4 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Line42 = New System.Windows.Forms.Label
        Me.Line41 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me.txtreact1 = New System.Windows.Forms.Label
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.f_text = New System.Windows.Forms.TextBox
        Me.tops_text = New System.Windows.Forms.TextBox
        Me.Command5 = New System.Windows.Forms.Button
        Me.R_flux = New System.Windows.Forms.TextBox
        Me.bots_text = New System.Windows.Forms.TextBox
        Me.Rel_vol = New System.Windows.Forms.TextBox
        Me.rel_strip = New System.Windows.Forms.TextBox
        Me.Line40 = New System.Windows.Forms.Label
        Me.Line39 = New System.Windows.Forms.Label
        Me.Line38 = New System.Windows.Forms.Label
        Me.Line37 = New System.Windows.Forms.Label
        Me.Line36 = New System.Windows.Forms.Label
        Me.Line35 = New System.Windows.Forms.Label
        Me.Line34 = New System.Windows.Forms.Label
        Me.Line33 = New System.Windows.Forms.Label
        Me.Line32 = New System.Windows.Forms.Label
        Me.Line31 = New System.Windows.Forms.Label
        Me.Line30 = New System.Windows.Forms.Label
        Me.Line29 = New System.Windows.Forms.Label
        Me.Line28 = New System.Windows.Forms.Label
        Me.Line27 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me._Label8_2 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Rect_num = New System.Windows.Forms.Label
        Me.strip_num = New System.Windows.Forms.Label
        Me.txtsmoker = New System.Windows.Forms.Label
        Me._Label8_1 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtdil3 = New System.Windows.Forms.Label
        Me.txtdil2 = New System.Windows.Forms.Label
        Me.AxMSFlexGriddil = New AxMSFlexGridLib.AxMSFlexGrid
        Me.cdilution = New System.Windows.Forms.GroupBox
        Me._stream_info_1 = New System.Windows.Forms.TextBox
        Me.redilutionf = New System.Windows.Forms.GroupBox
        Me._stream_info_5 = New System.Windows.Forms.TextBox
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me._stream_info_0 = New System.Windows.Forms.TextBox
        Me.dresults = New System.Windows.Forms.Button
        Me.massoutf = New System.Windows.Forms.GroupBox
        Me._stream_info_4 = New System.Windows.Forms.TextBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me._stream_info_2 = New System.Windows.Forms.TextBox
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me._stream_info_3 = New System.Windows.Forms.TextBox
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.per_sub_2_str1 = New System.Windows.Forms.TextBox
        Me.per_sub2_str2 = New System.Windows.Forms.TextBox
        Me.per_sub2_str3 = New System.Windows.Forms.TextBox
        Me.Check1 = New System.Windows.Forms.CheckBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.Line26 = New System.Windows.Forms.Label
        Me.Line23 = New System.Windows.Forms.Label
        Me.Line22 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.txtdil1 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.lab_uselect = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.unitf = New System.Windows.Forms.GroupBox
        Me.weights = New System.Windows.Forms.RadioButton
        Me.volume = New System.Windows.Forms.RadioButton
        Me.massv = New System.Windows.Forms.RadioButton
        Me.massmol = New System.Windows.Forms.RadioButton
        Me.Frammol = New System.Windows.Forms.GroupBox
        Me.compn = New System.Windows.Forms.TextBox
        Me.mol_okay = New System.Windows.Forms.Button
        Me.Command4 = New System.Windows.Forms.Button
        Me.ptable = New System.Windows.Forms.Button
        Me.mol_clear = New System.Windows.Forms.Button
        Me.comp_name = New System.Windows.Forms.TextBox
        Me._data_1_0 = New System.Windows.Forms.TextBox
        Me._data_1_1 = New System.Windows.Forms.TextBox
        Me._data_1_2 = New System.Windows.Forms.TextBox
        Me._data_1_3 = New System.Windows.Forms.TextBox
        Me._data_1_4 = New System.Windows.Forms.TextBox
        Me.mol_print = New System.Windows.Forms.Button
        Me.mol_save = New System.Windows.Forms.Button
        Me.molgrid = New AxMSFlexGridLib.AxMSFlexGrid
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me._data_label_0 = New System.Windows.Forms.Label
        Me._data_label_1 = New System.Windows.Forms.Label
        Me._data_label_2 = New System.Windows.Forms.Label
        Me._data_label_3 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.txtheat3 = New System.Windows.Forms.Label
        Me.txtheat2 = New System.Windows.Forms.Label
        Me.AxMSFlexGrid_heat = New AxMSFlexGridLib.AxMSFlexGrid
        Me.fstreams = New System.Windows.Forms.TextBox
        Me.pchange = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me._Text5_1 = New System.Windows.Forms.TextBox
        Me._Text5_2 = New System.Windows.Forms.TextBox
        Me.ncomp = New System.Windows.Forms.TextBox
        Me._Text5_3 = New System.Windows.Forms.TextBox
        Me._Text5_4 = New System.Windows.Forms.TextBox
        Me._Text5_5 = New System.Windows.Forms.TextBox
        Me._Text5_6 = New System.Windows.Forms.TextBox
        Me._Text5_7 = New System.Windows.Forms.TextBox
        Me._Text5_8 = New System.Windows.Forms.TextBox
        Me._Text5_9 = New System.Windows.Forms.TextBox
        Me._Text5_10 = New System.Windows.Forms.TextBox
        Me._Text5_11 = New System.Windows.Forms.TextBox
        Me.next_comp = New System.Windows.Forms.Button
        Me.prod_comp = New System.Windows.Forms.Button
        Me.h_change = New System.Windows.Forms.Button
        Me.en_okay = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me.Temp_change = New System.Windows.Forms.TextBox
        Me.pstreams = New System.Windows.Forms.TextBox
        Me.en_print = New System.Windows.Forms.Button
        Me.Command2 = New System.Windows.Forms.Button
        Me.com_name = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me._Label7_0 = New System.Windows.Forms.Label
        Me._Label8_0 = New System.Windows.Forms.Label
        Me.nstream = New System.Windows.Forms.Label
        Me._Label10_1 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Line2_0 = New System.Windows.Forms.Label
        Me._Line3_0 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me._Line8_0 = New System.Windows.Forms.Label
        Me._Label9_0 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtheat1 = New System.Windows.Forms.Label
        Me.Line18 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.n_num_lab = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.pan_instruct = New System.Windows.Forms.Panel
        Me.txt_instruct = New System.Windows.Forms.Label
        Me.panel_units.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.panel_equations.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.grpbox_chemical.SuspendLayout()
        Me.impan.SuspendLayout()
        Me.truss_pa1.SuspendLayout()
        Me.Frame2_truss.SuspendLayout()
        Me.pan_heat.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.AxMSFlexGriddil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cdilution.SuspendLayout()
        Me.redilutionf.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.massoutf.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.unitf.SuspendLayout()
        Me.Frammol.SuspendLayout()
        CType(Me.molgrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        CType(Me.AxMSFlexGrid_heat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pan_instruct.SuspendLayout()
        Me.SuspendLayout()
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(193, 540)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(144, 32)
        Me.label3.TabIndex = 5
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.menuItem1, Me.menuItem2, Me.menuItem3, Me.MenuItem42, Me.MenuItem25})
        '
        'menuItem1
        '
        Me.menuItem1.Index = 0
        Me.menuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem6, Me.MenuItem8})
        Me.menuItem1.Text = "&Options"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 0
        Me.MenuItem5.Text = "&Unitset"
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = False
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "&Print"
        Me.MenuItem6.Visible = False
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 2
        Me.MenuItem8.Text = "&Exit"
        '
        'menuItem2
        '
        Me.menuItem2.Index = 1
        Me.menuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem47})
        Me.menuItem2.Text = "&Calc"
        '
        'MenuItem47
        '
        Me.MenuItem47.Index = 0
        Me.MenuItem47.Text = "&CALCULATOR"
        '
        'menuItem3
        '
        Me.menuItem3.Index = 2
        Me.menuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem43, Me.MenuItem34, Me.MenuItem9, Me.MenuItem19, Me.MenuItem45, Me.MenuItem24, Me.MenuItem39, Me.MenuItem31, Me.MenuItem41, Me.MenuItem4, Me.MenuItem26, Me.MenuItem28})
        Me.menuItem3.Text = "&Tools"
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 0
        Me.MenuItem43.Text = "Chemical Data"
        '
        'MenuItem34
        '
        Me.MenuItem34.Enabled = False
        Me.MenuItem34.Index = 1
        Me.MenuItem34.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem35, Me.MenuItem36, Me.MenuItem37, Me.MenuItem38, Me.MenuItem40})
        Me.MenuItem34.Text = "Chemical Calculations"
        Me.MenuItem34.Visible = False
        '
        'MenuItem35
        '
        Me.MenuItem35.Index = 0
        Me.MenuItem35.Text = "Chemical stoic."
        '
        'MenuItem36
        '
        Me.MenuItem36.Index = 1
        Me.MenuItem36.Text = "Dilutions"
        '
        'MenuItem37
        '
        Me.MenuItem37.Index = 2
        Me.MenuItem37.Text = "Distillation - smoker"
        '
        'MenuItem38
        '
        Me.MenuItem38.Index = 3
        Me.MenuItem38.Text = "Heat calculations"
        '
        'MenuItem40
        '
        Me.MenuItem40.Index = 4
        Me.MenuItem40.Text = "Mole calculations"
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = False
        Me.MenuItem9.Index = 2
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem27})
        Me.MenuItem9.Text = "Chemequations"
        Me.MenuItem9.Visible = False
        '
        'MenuItem27
        '
        Me.MenuItem27.Enabled = False
        Me.MenuItem27.Index = 0
        Me.MenuItem27.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem29, Me.MenuItem30, Me.MenuItem10, Me.MenuItem11, Me.MenuItem12, Me.MenuItem13, Me.MenuItem14, Me.MenuItem15, Me.MenuItem16, Me.MenuItem17, Me.MenuItem18})
        Me.MenuItem27.Text = "Maths Solvers"
        Me.MenuItem27.Visible = False
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 0
        Me.MenuItem29.Text = "Area/Surface/Volume"
        '
        'MenuItem30
        '
        Me.MenuItem30.Index = 1
        Me.MenuItem30.Text = "Anti/Derivatives"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "Fractions"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 3
        Me.MenuItem11.Text = "Geometry"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 4
        Me.MenuItem12.Text = "Interest"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 5
        Me.MenuItem13.Text = "Laplace"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 6
        Me.MenuItem14.Text = "Lengths"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 7
        Me.MenuItem15.Text = "NMA"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 8
        Me.MenuItem16.Text = "Series"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 9
        Me.MenuItem17.Text = "Statistics"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 10
        Me.MenuItem18.Text = "Triangles"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 3
        Me.MenuItem19.Text = "Chemical Designer"
        '
        'MenuItem45
        '
        Me.MenuItem45.Index = 4
        Me.MenuItem45.Text = "Equations"
        '
        'MenuItem24
        '
        Me.MenuItem24.Index = 5
        Me.MenuItem24.Text = "Graphs"
        '
        'MenuItem39
        '
        Me.MenuItem39.Index = 6
        Me.MenuItem39.Text = "Situation solvers"
        '
        'MenuItem31
        '
        Me.MenuItem31.Index = 7
        Me.MenuItem31.Text = "&Units"
        '
        'MenuItem41
        '
        Me.MenuItem41.Index = 8
        Me.MenuItem41.Text = "Prosim - simulator"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 9
        Me.MenuItem4.Text = "Informational Charts"
        '
        'MenuItem26
        '
        Me.MenuItem26.Enabled = False
        Me.MenuItem26.Index = 10
        Me.MenuItem26.Text = "Force Diagram Solvers"
        Me.MenuItem26.Visible = False
        '
        'MenuItem28
        '
        Me.MenuItem28.Index = 11
        Me.MenuItem28.Text = "Matrics"
        '
        'MenuItem42
        '
        Me.MenuItem42.Index = 3
        Me.MenuItem42.Text = "&Help"
        '
        'MenuItem25
        '
        Me.MenuItem25.Index = 4
        Me.MenuItem25.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem32, Me.MenuItem46, Me.MenuItem48})
        Me.MenuItem25.Text = "&About"
        '
        'MenuItem32
        '
        Me.MenuItem32.Enabled = False
        Me.MenuItem32.Index = 0
        Me.MenuItem32.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem33, Me.MenuItem44})
        Me.MenuItem32.Text = "Web site"
        Me.MenuItem32.Visible = False
        '
        'MenuItem33
        '
        Me.MenuItem33.Index = 0
        Me.MenuItem33.Text = "&EVREREL"
        Me.MenuItem33.Visible = False
        '
        'MenuItem44
        '
        Me.MenuItem44.Index = 1
        Me.MenuItem44.Text = "&Purchase"
        Me.MenuItem44.Visible = False
        '
        'MenuItem46
        '
        Me.MenuItem46.Index = 1
        Me.MenuItem46.Text = "&Unlock"
        '
        'MenuItem48
        '
        Me.MenuItem48.Index = 2
        Me.MenuItem48.Text = "a&Bout ChemMaths"
        '
        'treeView1
        '
        Me.treeView1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.treeView1.ImageIndex = -1
        Me.treeView1.Location = New System.Drawing.Point(6, 3)
        Me.treeView1.Name = "treeView1"
        Me.treeView1.SelectedImageIndex = -1
        Me.treeView1.Size = New System.Drawing.Size(183, 643)
        Me.treeView1.TabIndex = 0
        Me.treeView1.Visible = False
        '
        'radioButton14
        '
        Me.radioButton14.Location = New System.Drawing.Point(224, 298)
        Me.radioButton14.Name = "radioButton14"
        Me.radioButton14.Size = New System.Drawing.Size(144, 27)
        Me.radioButton14.TabIndex = 13
        Me.radioButton14.Text = "radioButton14"
        '
        'radioButton15
        '
        Me.radioButton15.Location = New System.Drawing.Point(447, 25)
        Me.radioButton15.Name = "radioButton15"
        Me.radioButton15.Size = New System.Drawing.Size(136, 28)
        Me.radioButton15.TabIndex = 14
        Me.radioButton15.Text = "radioButton15"
        '
        'radioButton16
        '
        Me.radioButton16.Location = New System.Drawing.Point(447, 65)
        Me.radioButton16.Name = "radioButton16"
        Me.radioButton16.Size = New System.Drawing.Size(136, 28)
        Me.radioButton16.TabIndex = 15
        Me.radioButton16.Text = "radioButton16"
        '
        'radioButton17
        '
        Me.radioButton17.Location = New System.Drawing.Point(447, 121)
        Me.radioButton17.Name = "radioButton17"
        Me.radioButton17.Size = New System.Drawing.Size(136, 23)
        Me.radioButton17.TabIndex = 16
        Me.radioButton17.Text = "radioButton17"
        '
        'radioButton10
        '
        Me.radioButton10.Location = New System.Drawing.Point(224, 116)
        Me.radioButton10.Name = "radioButton10"
        Me.radioButton10.Size = New System.Drawing.Size(144, 25)
        Me.radioButton10.TabIndex = 9
        Me.radioButton10.Text = "radioButton10"
        '
        'radioButton11
        '
        Me.radioButton11.Location = New System.Drawing.Point(224, 158)
        Me.radioButton11.Name = "radioButton11"
        Me.radioButton11.Size = New System.Drawing.Size(144, 27)
        Me.radioButton11.TabIndex = 10
        Me.radioButton11.Text = "radioButton11"
        '
        'radioButton12
        '
        Me.radioButton12.Location = New System.Drawing.Point(224, 205)
        Me.radioButton12.Name = "radioButton12"
        Me.radioButton12.Size = New System.Drawing.Size(144, 28)
        Me.radioButton12.TabIndex = 11
        Me.radioButton12.Text = "radioButton12"
        '
        'radioButton13
        '
        Me.radioButton13.Location = New System.Drawing.Point(224, 251)
        Me.radioButton13.Name = "radioButton13"
        Me.radioButton13.Size = New System.Drawing.Size(144, 27)
        Me.radioButton13.TabIndex = 12
        Me.radioButton13.Text = "radioButton13"
        '
        'txtunitinput
        '
        Me.txtunitinput.Location = New System.Drawing.Point(181, 49)
        Me.txtunitinput.Name = "txtunitinput"
        Me.txtunitinput.Size = New System.Drawing.Size(65, 20)
        Me.txtunitinput.TabIndex = 1
        Me.txtunitinput.Text = ""
        '
        'labunitresult
        '
        Me.labunitresult.Location = New System.Drawing.Point(18, 578)
        Me.labunitresult.Name = "labunitresult"
        Me.labunitresult.Size = New System.Drawing.Size(139, 20)
        Me.labunitresult.TabIndex = 6
        Me.labunitresult.Text = "Conversion value ="
        Me.labunitresult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label1
        '
        Me.label1.Location = New System.Drawing.Point(7, 42)
        Me.label1.Name = "label1"
        Me.label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label1.Size = New System.Drawing.Size(153, 34)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Enter unit value to Convert ="
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(19, 534)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(142, 35)
        Me.label2.TabIndex = 3
        Me.label2.Text = "Conversion result ="
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'radioButton8
        '
        Me.radioButton8.Location = New System.Drawing.Point(224, 26)
        Me.radioButton8.Name = "radioButton8"
        Me.radioButton8.Size = New System.Drawing.Size(144, 25)
        Me.radioButton8.TabIndex = 7
        Me.radioButton8.Text = "radioButton8"
        '
        'radioButton5
        '
        Me.radioButton5.Location = New System.Drawing.Point(6, 210)
        Me.radioButton5.Name = "radioButton5"
        Me.radioButton5.Size = New System.Drawing.Size(158, 21)
        Me.radioButton5.TabIndex = 4
        Me.radioButton5.Text = "radioButton5"
        '
        'radioButton4
        '
        Me.radioButton4.Location = New System.Drawing.Point(7, 160)
        Me.radioButton4.Name = "radioButton4"
        Me.radioButton4.Size = New System.Drawing.Size(158, 25)
        Me.radioButton4.TabIndex = 3
        Me.radioButton4.Text = "radioButton4"
        '
        'radioButton7
        '
        Me.radioButton7.Location = New System.Drawing.Point(7, 295)
        Me.radioButton7.Name = "radioButton7"
        Me.radioButton7.Size = New System.Drawing.Size(158, 29)
        Me.radioButton7.TabIndex = 6
        Me.radioButton7.Text = "radioButton7"
        '
        'radioButton6
        '
        Me.radioButton6.Location = New System.Drawing.Point(7, 251)
        Me.radioButton6.Name = "radioButton6"
        Me.radioButton6.Size = New System.Drawing.Size(158, 29)
        Me.radioButton6.TabIndex = 5
        Me.radioButton6.Text = "radioButton6"
        '
        'radioButton1
        '
        Me.radioButton1.Location = New System.Drawing.Point(8, 27)
        Me.radioButton1.Name = "radioButton1"
        Me.radioButton1.Size = New System.Drawing.Size(158, 25)
        Me.radioButton1.TabIndex = 0
        Me.radioButton1.Text = "radioButton1"
        '
        'panel_units
        '
        Me.panel_units.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.panel_units.AutoScroll = True
        Me.panel_units.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.panel_units.Controls.Add(Me.lab_timetemp)
        Me.panel_units.Controls.Add(Me.lab_siunit)
        Me.panel_units.Controls.Add(Me.Label78)
        Me.panel_units.Controls.Add(Me.Label77)
        Me.panel_units.Controls.Add(Me.lbinstru_units)
        Me.panel_units.Controls.Add(Me.ComboBox_units)
        Me.panel_units.Controls.Add(Me.Label6)
        Me.panel_units.Controls.Add(Me.Label5)
        Me.panel_units.Controls.Add(Me.Label4)
        Me.panel_units.Controls.Add(Me.checkBox1)
        Me.panel_units.Controls.Add(Me.labunitresult)
        Me.panel_units.Controls.Add(Me.label3)
        Me.panel_units.Controls.Add(Me.label2)
        Me.panel_units.Controls.Add(Me.groupBox1)
        Me.panel_units.Controls.Add(Me.txtunitinput)
        Me.panel_units.Controls.Add(Me.label1)
        Me.panel_units.Location = New System.Drawing.Point(192, 0)
        Me.panel_units.Name = "panel_units"
        Me.panel_units.Size = New System.Drawing.Size(770, 643)
        Me.panel_units.TabIndex = 1
        Me.panel_units.Visible = False
        '
        'lab_timetemp
        '
        Me.lab_timetemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_timetemp.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lab_timetemp.Location = New System.Drawing.Point(514, 45)
        Me.lab_timetemp.Name = "lab_timetemp"
        Me.lab_timetemp.Size = New System.Drawing.Size(222, 39)
        Me.lab_timetemp.TabIndex = 17
        Me.lab_timetemp.Text = "Select the current unit measurment from the drop down list box."
        '
        'lab_siunit
        '
        Me.lab_siunit.Location = New System.Drawing.Point(560, 587)
        Me.lab_siunit.Name = "lab_siunit"
        Me.lab_siunit.Size = New System.Drawing.Size(72, 16)
        Me.lab_siunit.TabIndex = 16
        Me.lab_siunit.Text = "Label79"
        Me.lab_siunit.Visible = False
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label78.Location = New System.Drawing.Point(14, 490)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(648, 48)
        Me.Label78.TabIndex = 15
        Me.Label78.Text = "The conversion result will be displayed below, along with the conversion value use" & _
        "d to calculate the conversion result. The Reverse Direction option enables the S" & _
        "I unit to be converted to another slected unit option."
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label77.Location = New System.Drawing.Point(14, 94)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(652, 39)
        Me.Label77.TabIndex = 14
        Me.Label77.Text = "Step 2. Select the units current unit of measure. from 1 of the options below. On" & _
        "ce selected the units SI equilvant will be displayed below."
        '
        'lbinstru_units
        '
        Me.lbinstru_units.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinstru_units.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lbinstru_units.Location = New System.Drawing.Point(10, 11)
        Me.lbinstru_units.Name = "lbinstru_units"
        Me.lbinstru_units.Size = New System.Drawing.Size(715, 24)
        Me.lbinstru_units.TabIndex = 13
        Me.lbinstru_units.Text = "METHOD of USE : Step  1.  Enter a numeric number into the ""Enter Unit Value to C" & _
        "onvert"" box."
        '
        'ComboBox_units
        '
        Me.ComboBox_units.Location = New System.Drawing.Point(408, 48)
        Me.ComboBox_units.Name = "ComboBox_units"
        Me.ComboBox_units.Size = New System.Drawing.Size(105, 21)
        Me.ComboBox_units.TabIndex = 12
        Me.ComboBox_units.Text = "ComboBox1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(368, 543)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 29)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(257, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 31)
        Me.Label5.TabIndex = 10
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
#End Region

End Class
