Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Every control field here is declared WithEvents so that handlers in this partial class can
	''' bind with Handles clauses. Assigning a different control to a field moves those handlers to
	''' the new instance.
	''' </summary>
	Public WithEvents Label15 As System.Windows.Forms.Label
	''' <summary>
	''' Label15 through Label19 and Label11 are separate fields, not an array. Each one is Nothing
	''' until a Label is assigned to it, so using any of its members before then throws a
	''' NullReferenceException.
	''' </summary>
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	''' <summary>
	''' The txt_ boxes form six numbered sets of three, declared from set 6 down to set 1, and
	''' declaration order has no effect on layout or tab order. With Option Strict Off, arithmetic
	''' on their Text converts the string at run time, so non-numeric text raises an
	''' InvalidCastException then rather than a compile error.
	''' </summary>
	Public WithEvents txt_x6 As System.Windows.Forms.TextBox
	Public WithEvents txt_a6 As System.Windows.Forms.TextBox
	Public WithEvents txt_f6 As System.Windows.Forms.TextBox
	Public WithEvents txt_x5 As System.Windows.Forms.TextBox
	Public WithEvents txt_a5 As System.Windows.Forms.TextBox
	Public WithEvents txt_f5 As System.Windows.Forms.TextBox
	Public WithEvents txt_x4 As System.Windows.Forms.TextBox
	Public WithEvents txt_a4 As System.Windows.Forms.TextBox
	Public WithEvents txt_f4 As System.Windows.Forms.TextBox
	Public WithEvents txt_x3 As System.Windows.Forms.TextBox
	Public WithEvents txt_a3 As System.Windows.Forms.TextBox
	Public WithEvents txt_f3 As System.Windows.Forms.TextBox
	Public WithEvents txt_x2 As System.Windows.Forms.TextBox
	Public WithEvents txt_a2 As System.Windows.Forms.TextBox
	Public WithEvents txt_f2 As System.Windows.Forms.TextBox
	Public WithEvents txt_x1 As System.Windows.Forms.TextBox
	Public WithEvents txt_a1 As System.Windows.Forms.TextBox
	Public WithEvents txt_f1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label20_truss and Frame2_truss are fields distinct from Label20 and Frame1, so replacing one
    ''' leaves the other untouched.
    ''' </summary>
    Public WithEvents Label20_truss As System.Windows.Forms.Label
    Public WithEvents Frame2_truss As System.Windows.Forms.GroupBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents fstreams As System.Windows.Forms.TextBox
	Public WithEvents pchange As System.Windows.Forms.TextBox
	Public WithEvents Text4 As System.Windows.Forms.TextBox
	''' <summary>
	''' Renaming any of these fields breaks, at compile time, every Handles clause and reference
	''' that still uses the old name.
	''' </summary>
	Public WithEvents _Text5_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' _Text5_1 to _Text5_11 are eleven individual fields, not an indexed collection. Code that
	''' walks them must name each one, and ncomp, declared among them, is not part of that sequence.
	''' </summary>
	Public WithEvents _Text5_2 As System.Windows.Forms.TextBox
	Public WithEvents ncomp As System.Windows.Forms.TextBox
	Public WithEvents _Text5_3 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_4 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_5 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_6 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_7 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_8 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_9 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_10 As System.Windows.Forms.TextBox
	Public WithEvents _Text5_11 As System.Windows.Forms.TextBox
	''' <summary>
	''' A Handles clause on one of these buttons stops firing once its field is set to Nothing.
	''' </summary>
	Public WithEvents next_comp As System.Windows.Forms.Button
	Public WithEvents prod_comp As System.Windows.Forms.Button
	Public WithEvents h_change As System.Windows.Forms.Button
	Public WithEvents en_okay As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Temp_change As System.Windows.Forms.TextBox
	Public WithEvents pstreams As System.Windows.Forms.TextBox
	Public WithEvents en_print As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents com_name As System.Windows.Forms.TextBox
	''' <summary>
	''' Because these fields are Public, any code holding a MainForm reference can read or replace
	''' them.
	''' </summary>
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
End Class
