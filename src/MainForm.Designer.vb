Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Friend WithEvents Lab_equs10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_equ2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_equ10 As System.Windows.Forms.TextBox
    Friend WithEvents P_cal As System.Windows.Forms.Button
    Friend WithEvents Lab_equs1 As System.Windows.Forms.Label
    Public WithEvents panel_equations As System.Windows.Forms.Panel
    Public WithEvents labunitresult As System.Windows.Forms.Label
    Friend WithEvents TextBox_equ1 As System.Windows.Forms.TextBox
    Friend WithEvents grpbox_chemical As System.Windows.Forms.GroupBox
    Public WithEvents Combox_dataload As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem45 As System.Windows.Forms.MenuItem
    Friend WithEvents chem_lab_9 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_10 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_11 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_5 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_6 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_7 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_8 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_3 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_4 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_2 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_1 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_name As System.Windows.Forms.Label
    Friend WithEvents chem_lab_12 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_13 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_14 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_chem_2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_chem_1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_chem_8 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_7 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_6 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_5 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_4 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_3 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_2 As System.Windows.Forms.Button
    Friend WithEvents btn_chem_1 As System.Windows.Forms.Button
    Friend WithEvents lab_chem_ans_1 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_2 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem47 As System.Windows.Forms.MenuItem
    Friend WithEvents lab_chem_ans_9 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_8 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_7 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_6 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_5 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_4 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_12 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_11 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_10 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_20 As System.Windows.Forms.Label
End Class
