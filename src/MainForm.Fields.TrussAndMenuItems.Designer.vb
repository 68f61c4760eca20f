Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents Tbox_5 As System.Windows.Forms.TextBox
    Friend WithEvents TBox_4 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_3 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_2 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_1 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem25 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem32 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem44 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem46 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem48 As System.Windows.Forms.MenuItem
    Friend WithEvents lab_equname As System.Windows.Forms.Label
    Friend WithEvents lbinstr As System.Windows.Forms.Label
    Friend WithEvents lbinstru_1 As System.Windows.Forms.Label
    Friend WithEvents lbinstru_units As System.Windows.Forms.Label
    Friend WithEvents lbinstru_2 As System.Windows.Forms.Label
    Friend WithEvents lbpedcap As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents impan As System.Windows.Forms.Panel
    Friend WithEvents dlgfile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents truss_pa1 As System.Windows.Forms.Panel
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _distr_5 As System.Windows.Forms.CheckBox
    Public WithEvents y1d As System.Windows.Forms.TextBox
    Public WithEvents yd As System.Windows.Forms.TextBox
    Public WithEvents tcal As System.Windows.Forms.Button
    Public WithEvents _distr_4 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_3 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_2 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_1 As System.Windows.Forms.CheckBox
    Public WithEvents _distr_0 As System.Windows.Forms.CheckBox
    Public WithEvents _dis_x_5 As System.Windows.Forms.Label
    Public WithEvents _dis_x_4 As System.Windows.Forms.Label
    Public WithEvents _dis_x_3 As System.Windows.Forms.Label
    Public WithEvents _dis_x_2 As System.Windows.Forms.Label
    Public WithEvents _dis_x_1 As System.Windows.Forms.Label
    Public WithEvents _dis_x_0 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_5 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_4 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_3 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_2 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_1 As System.Windows.Forms.Label
    Public WithEvents _Lab_an_0 As System.Windows.Forms.Label
    Public WithEvents _L7_5 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents _L7_4 As System.Windows.Forms.Label
    Public WithEvents _L7_3 As System.Windows.Forms.Label
    Public WithEvents _L7_2 As System.Windows.Forms.Label
    Public WithEvents _L7_1 As System.Windows.Forms.Label
    Public WithEvents _L7_0 As System.Windows.Forms.Label
#End Region

End Class
