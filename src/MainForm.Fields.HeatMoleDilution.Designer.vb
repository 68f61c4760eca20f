Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents _Label7_0 As System.Windows.Forms.Label
    Public WithEvents _Label8_0 As System.Windows.Forms.Label
    Public WithEvents nstream As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Line2_0 As System.Windows.Forms.Label
    Public WithEvents _Line3_0 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line6 As System.Windows.Forms.Label
    Public WithEvents Line7 As System.Windows.Forms.Label
    Public WithEvents _Line8_0 As System.Windows.Forms.Label
    Public WithEvents _Label9_0 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Line18 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents n_num_lab As System.Windows.Forms.Label
    Friend WithEvents AxMSFlexGrid_heat As AxMSFlexGridLib.AxMSFlexGrid
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents unitf As System.Windows.Forms.GroupBox
    Public WithEvents weights As System.Windows.Forms.RadioButton
    Public WithEvents volume As System.Windows.Forms.RadioButton
    Public WithEvents massv As System.Windows.Forms.RadioButton
    Public WithEvents massmol As System.Windows.Forms.RadioButton
    Public WithEvents Frammol As System.Windows.Forms.GroupBox
    Public WithEvents compn As System.Windows.Forms.TextBox
    Public WithEvents mol_okay As System.Windows.Forms.Button
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents ptable As System.Windows.Forms.Button
    Public WithEvents mol_clear As System.Windows.Forms.Button
    Public WithEvents comp_name As System.Windows.Forms.TextBox
    Public WithEvents _data_1_0 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_1 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_2 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_3 As System.Windows.Forms.TextBox
    Public WithEvents _data_1_4 As System.Windows.Forms.TextBox
    Public WithEvents mol_print As System.Windows.Forms.Button
    Public WithEvents mol_save As System.Windows.Forms.Button
    Public WithEvents molgrid As AxMSFlexGridLib.AxMSFlexGrid
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents _data_label_0 As System.Windows.Forms.Label
    Public WithEvents _data_label_1 As System.Windows.Forms.Label
    Public WithEvents _data_label_2 As System.Windows.Forms.Label
    Public WithEvents _data_label_3 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents cdilution As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_1 As System.Windows.Forms.TextBox
    Public WithEvents redilutionf As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_5 As System.Windows.Forms.TextBox
    Public WithEvents Frame7 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_0 As System.Windows.Forms.TextBox
    Public WithEvents dresults As System.Windows.Forms.Button
    Public WithEvents massoutf As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_4 As System.Windows.Forms.TextBox
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_2 As System.Windows.Forms.TextBox
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents _stream_info_3 As System.Windows.Forms.TextBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents per_sub_2_str1 As System.Windows.Forms.TextBox
    Public WithEvents per_sub2_str2 As System.Windows.Forms.TextBox
    Public WithEvents per_sub2_str3 As System.Windows.Forms.TextBox
    Public WithEvents Check1 As System.Windows.Forms.CheckBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
#End Region 
End Class
