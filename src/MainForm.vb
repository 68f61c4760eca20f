' Declares the fields of the main window class: every control it places on screen, plus a small
' amount of form-level state. Every control field is declared WithEvents, so a method in the class
' can attach to that control's events with a Handles clause that names the field. Beside the
' controls, the class keeps two menu-selection strings, a drawing flag with an off-screen Bitmap
' and Graphics pair, four integer coordinates named for a picture box, and two Shared fields for
' one default instance of the form shared by the whole program.
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Line* fields, and Shape1 further down, are typed as Label rather than as a line or shape
    ''' control. Any line or outline they show therefore comes from a Label's size, border and back
    ''' colour. Code that changes such a "line" must move or resize the Label.
    ''' </summary>
    Friend WithEvents Line26 As System.Windows.Forms.Label
    Friend WithEvents Line27 As System.Windows.Forms.Label
    Friend WithEvents Line28 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' Names with a leading underscore and trailing indices, such as _Line1_2 and the _Label7_n to
    ''' _Label10_n groups, are still separate scalar fields. Nothing in these declarations gathers
    ''' them into an array. Code that treats a group as a set has to reference each field by name.
    ''' </summary>
    Friend WithEvents _Line1_2 As System.Windows.Forms.Label
    Friend WithEvents Shape1 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' ShowDialog on a SaveFileDialog blocks until the user closes it and returns DialogResult.OK
    ''' only when a file name was accepted. Callers should check that result before reading
    ''' FileName.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' AxMSFlexGrid is the AxHost interop wrapper around an ActiveX grid control. The underlying
    ''' COM control must be registered on the machine at run time, or creating the form fails when
    ''' the control is initialised. Cells are addressed through the ActiveX object's own row and
    ''' column members, not through DataGridView-style APIs.
    ''' </summary>
    Friend WithEvents AxMSFlexGriddil As AxMSFlexGridLib.AxMSFlexGrid
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The TextBox fields in this group and the ones below hold user-entered values as text. Any
    ''' arithmetic on them needs an explicit numeric conversion, which throws or misparses on empty
    ''' or non-numeric input unless the caller checks first.
    ''' </summary>
    Friend WithEvents f_text As System.Windows.Forms.TextBox
    Friend WithEvents tops_text As System.Windows.Forms.TextBox
    Friend WithEvents Command5 As System.Windows.Forms.Button
    Friend WithEvents R_flux As System.Windows.Forms.TextBox
    Friend WithEvents bots_text As System.Windows.Forms.TextBox
    Friend WithEvents Rel_vol As System.Windows.Forms.TextBox
    Friend WithEvents rel_strip As System.Windows.Forms.TextBox
    Friend WithEvents Line40 As System.Windows.Forms.Label
    Friend WithEvents Line39 As System.Windows.Forms.Label
    Friend WithEvents Line38 As System.Windows.Forms.Label
    Friend WithEvents Line37 As System.Windows.Forms.Label
    Friend WithEvents Line36 As System.Windows.Forms.Label
    Friend WithEvents Line35 As System.Windows.Forms.Label
    Friend WithEvents Line34 As System.Windows.Forms.Label
    Friend WithEvents Line33 As System.Windows.Forms.Label
    Friend WithEvents Line32 As System.Windows.Forms.Label
    Friend WithEvents Line31 As System.Windows.Forms.Label
    Friend WithEvents Line30 As System.Windows.Forms.Label
    Friend WithEvents Line29 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents _Label8_2 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Rect_num As System.Windows.Forms.Label
    Friend WithEvents strip_num As System.Windows.Forms.Label
    Friend WithEvents _Label8_1 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents _Label8_6 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Frame8, Frame9, Frame10 and GroupBox3 are GroupBox containers. Controls placed inside one
    ''' move, hide and disable together with it.
    ''' </summary>
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Option1 to Option4 are RadioButtons. WinForms makes radio buttons that share a parent
    ''' container mutually exclusive automatically, so checking one clears any others in that same
    ''' container. Radio buttons in different containers do not affect each other.
    ''' </summary>
    Friend WithEvents Option1 As System.Windows.Forms.RadioButton
    Friend WithEvents Option2 As System.Windows.Forms.RadioButton
    Friend WithEvents Option3 As System.Windows.Forms.RadioButton
    Friend WithEvents Option4 As System.Windows.Forms.RadioButton
    Friend WithEvents amol As System.Windows.Forms.TextBox
    Friend WithEvents ch1 As System.Windows.Forms.TextBox
    Friend WithEvents bmol As System.Windows.Forms.TextBox
    Friend WithEvents ch2 As System.Windows.Forms.TextBox
    Friend WithEvents cmol As System.Windows.Forms.TextBox
    Friend WithEvents ch3 As System.Windows.Forms.TextBox
    Friend WithEvents dmol As System.Windows.Forms.TextBox
    Friend WithEvents ch4 As System.Windows.Forms.TextBox
    Friend WithEvents ch1m As System.Windows.Forms.TextBox
    Friend WithEvents ch1mw As System.Windows.Forms.TextBox
    Friend WithEvents ch2m As System.Windows.Forms.TextBox
    Friend WithEvents ch2mw As System.Windows.Forms.TextBox
    Friend WithEvents ch3m As System.Windows.Forms.TextBox
    Friend WithEvents ch3mw As System.Windows.Forms.TextBox
    Friend WithEvents ch4m As System.Windows.Forms.TextBox
    Friend WithEvents ch4mw As System.Windows.Forms.TextBox
    Friend WithEvents acon As System.Windows.Forms.TextBox
    Friend WithEvents bcon As System.Windows.Forms.TextBox
    Friend WithEvents ccon As System.Windows.Forms.TextBox
    ''' <summary>
    ''' mmswap is the only CheckBox among these fields. Its Checked value is independent of the
    ''' radio-button groups, and CheckedChanged fires on both user clicks and programmatic changes.
    ''' </summary>
    Friend WithEvents mmswap As System.Windows.Forms.CheckBox
    Friend WithEvents vch1 As System.Windows.Forms.TextBox
    Friend WithEvents vch2 As System.Windows.Forms.TextBox
    Friend WithEvents vch3 As System.Windows.Forms.TextBox
    Friend WithEvents calch As System.Windows.Forms.Button
    Friend WithEvents _Label9_5 As System.Windows.Forms.Label
    Friend WithEvents _Label9_1 As System.Windows.Forms.Label
    Friend WithEvents _Label9_2 As System.Windows.Forms.Label
    Friend WithEvents _Label9_3 As System.Windows.Forms.Label
    Friend WithEvents _Label2_4 As System.Windows.Forms.Label
    Friend WithEvents _Label3_4 As System.Windows.Forms.Label
    Friend WithEvents _Label2_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' pan_heat is a Panel and pic_truss a PictureBox. Drawing done directly on either with
    ''' CreateGraphics is lost when the control repaints, unless it is redrawn in a Paint handler or
    ''' shown through an Image.
    ''' </summary>
    Friend WithEvents pan_heat As System.Windows.Forms.Panel
    Friend WithEvents pic_truss As System.Windows.Forms.PictureBox
    Friend WithEvents _Label3_1 As System.Windows.Forms.Label
    Friend WithEvents _Label2_2 As System.Windows.Forms.Label
    Friend WithEvents _Label3_2 As System.Windows.Forms.Label
    Friend WithEvents _Label2_3 As System.Windows.Forms.Label
    Friend WithEvents _Label3_3 As System.Windows.Forms.Label
    Friend WithEvents Line44 As System.Windows.Forms.Label
    Friend WithEvents Line43 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents _Label7_5 As System.Windows.Forms.Label
    Friend WithEvents _Label8_7 As System.Windows.Forms.Label
    Friend WithEvents _Label10_0 As System.Windows.Forms.Label
    Friend WithEvents _Label7_1 As System.Windows.Forms.Label
    Friend WithEvents _Label7_2 As System.Windows.Forms.Label
    Friend WithEvents _Label8_5 As System.Windows.Forms.Label
    Friend WithEvents _Label7_3 As System.Windows.Forms.Label
    Friend WithEvents _Label8_3 As System.Windows.Forms.Label
    Friend WithEvents _Label7_4 As System.Windows.Forms.Label
    Friend WithEvents _Label8_4 As System.Windows.Forms.Label
    Friend WithEvents _Label9_4 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Line42 As System.Windows.Forms.Label
    Friend WithEvents Line41 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents lab_siunit As System.Windows.Forms.Label
    Friend WithEvents lab_timetemp As System.Windows.Forms.Label
    ''' <summary>
    ''' The two RichTextBox fields can hold formatted text. Setting their Text property replaces any
    ''' existing formatting, whereas loading Rtf keeps it.
    ''' </summary>
    Friend WithEvents RichText_instruct As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxt_instr As System.Windows.Forms.RichTextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents lab_uselect As System.Windows.Forms.Label
    Friend WithEvents txtheat1 As System.Windows.Forms.Label
    Friend WithEvents txtheat2 As System.Windows.Forms.Label
    Friend WithEvents txtheat3 As System.Windows.Forms.Label
    Friend WithEvents txtsmoker As System.Windows.Forms.Label
    Friend WithEvents txtreact1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtreact3 As System.Windows.Forms.Label
    Friend WithEvents txtreact4 As System.Windows.Forms.Label
    Friend WithEvents txtreact2 As System.Windows.Forms.Label
    Friend WithEvents txtdil1 As System.Windows.Forms.Label
    Friend WithEvents txtdil2 As System.Windows.Forms.Label
    Friend WithEvents txtdil3 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are MenuItem objects from the classic MainMenu model rather than ToolStripMenuItem.
    ''' Each raises Click when chosen, and checkmarks or enabling are set per item through Checked
    ''' and Enabled.
    ''' </summary>
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem24 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem26 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem27 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem28 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem30 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem31 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem34 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem38 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem39 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem40 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem41 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem42 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ComboBox_units raises SelectedIndexChanged when its selection changes, including when code
    ''' assigns SelectedIndex. While the list has no selection, SelectedIndex is -1 and SelectedItem
    ''' is Nothing.
    ''' </summary>
    Friend WithEvents ComboBox_units As System.Windows.Forms.ComboBox
    Friend WithEvents picbox_equations As System.Windows.Forms.PictureBox
    Friend WithEvents Lab_equs2 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs3 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs4 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs5 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs6 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs7 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs8 As System.Windows.Forms.Label
    Friend WithEvents Lab_equs9 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_19 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_18 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_16 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_15 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_14 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_13 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_21 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_ans_17 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_2 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_1 As System.Windows.Forms.Label
    Friend WithEvents lab_chem_name_3 As System.Windows.Forms.Label
    Friend WithEvents txt_chem_4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_chem_3 As System.Windows.Forms.TextBox
    Friend WithEvents lab_chem_name_4 As System.Windows.Forms.Label
    Friend WithEvents chem_lab_16 As System.Windows.Forms.Label
    Friend WithEvents cname As System.Windows.Forms.Label
    Friend WithEvents ptemp As System.Windows.Forms.TextBox
    Friend WithEvents vptemp As System.Windows.Forms.TextBox
    ''' <summary>
    ''' btn_apply and btn_apply1 are separate Buttons, each with its own Click event. A handler
    ''' bound to one does not run for the other unless both are listed in its Handles clause.
    ''' </summary>
    Friend WithEvents btn_apply As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents tbox_molw As System.Windows.Forms.TextBox
    Friend WithEvents lab_32 As System.Windows.Forms.Label
    Friend WithEvents lab_31 As System.Windows.Forms.Label
    Friend WithEvents lab_30 As System.Windows.Forms.Label
    Friend WithEvents lab_29 As System.Windows.Forms.Label
    Friend WithEvents lab_28 As System.Windows.Forms.Label
    Friend WithEvents lab_27 As System.Windows.Forms.Label
    Friend WithEvents Lab_26 As System.Windows.Forms.Label
    Friend WithEvents Lab_25 As System.Windows.Forms.Label
    Friend WithEvents Lab_24 As System.Windows.Forms.Label
    Friend WithEvents Lab_23 As System.Windows.Forms.Label
    Friend WithEvents Lab_22 As System.Windows.Forms.Label
    Friend WithEvents Lab_21 As System.Windows.Forms.Label
    Friend WithEvents Lab_20 As System.Windows.Forms.Label
    Friend WithEvents Lab_19 As System.Windows.Forms.Label
    Friend WithEvents Lab_18 As System.Windows.Forms.Label
    Friend WithEvents Lab_17 As System.Windows.Forms.Label
    Friend WithEvents Lab_16 As System.Windows.Forms.Label
    Friend WithEvents Lab_15 As System.Windows.Forms.Label
    Friend WithEvents Lab_14 As System.Windows.Forms.Label
    Friend WithEvents Lab_13 As System.Windows.Forms.Label
    Friend WithEvents Lab_11 As System.Windows.Forms.Label
    Friend WithEvents Line23 As System.Windows.Forms.Label
    Friend WithEvents Lab_10 As System.Windows.Forms.Label
    Friend WithEvents Lab_8 As System.Windows.Forms.Label
    Friend WithEvents Line22 As System.Windows.Forms.Label
    Friend WithEvents Lab_7 As System.Windows.Forms.Label
    Friend WithEvents Lab_6 As System.Windows.Forms.Label
    Friend WithEvents Lab_5 As System.Windows.Forms.Label
    Friend WithEvents Lab_4 As System.Windows.Forms.Label
    Friend WithEvents Lab_3 As System.Windows.Forms.Label
    Friend WithEvents _Line1_1 As System.Windows.Forms.Label
    Friend WithEvents Lab_2 As System.Windows.Forms.Label
    Friend WithEvents Lab_1 As System.Windows.Forms.Label
    Friend WithEvents btn_apply1 As System.Windows.Forms.Button
    Friend WithEvents tbox_sd As System.Windows.Forms.TextBox
    Friend WithEvents tbox_id As System.Windows.Forms.TextBox
    Friend WithEvents tbox_24 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_23 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_22 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_21 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_20 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_19 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_18 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_17 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_16 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_15 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_14 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_13 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_12 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_11 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_10 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_9 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_8 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_7 As System.Windows.Forms.TextBox
    Friend WithEvents tbox_6 As System.Windows.Forms.TextBox
#End Region

    ''' <summary>
    ''' Both selection strings start as Nothing. VB's = operator treats Nothing as equal to "", but
    ''' calling members such as Length on either field before it is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private mnuselect As String
    ''' <summary>
    ''' Keeping the previous value in its own field lets the current and prior selections be
    ''' compared. That only works if the previous value is copied over before mnuselect is
    ''' overwritten.
    ''' </summary>
    Private mnuselect_previous As String

    ''' <summary>
    ''' Defaults to False until set.
    ''' </summary>
    Private m_Drawing As Boolean ' whether we are drawing or not
    ''' <summary>
    ''' A class-level Dim is Private in VB, so this field and the next are as private as m_Drawing
    ''' even though they are declared differently. Both start as Nothing, so code must create them
    ''' before use.
    ''' </summary>
    Dim m_BufferBitmap As Bitmap ' buffer for Bitmap
    ''' <summary>
    ''' Bitmap and Graphics both hold GDI+ resources. When the buffer is replaced, the old Graphics
    ''' should be disposed before the Bitmap it draws on, and the old Bitmap disposed after that;
    ''' otherwise handles are held until garbage collection.
    ''' </summary>
    Dim m_BufferGraphics As Graphics ' buffer for graphics

    ''' <summary>
    ''' In a VB.NET declaration list the trailing As Integer applies to every name before it, so all
    ''' four are Integer and start at 0. The order picbox_x, picbox_y, picbox_yh, picbox_xh is only
    ''' declaration order and implies no pairing.
    ''' </summary>
    Private picbox_x, picbox_y, picbox_yh, picbox_xh As Integer

#Region "The Vb6FormDefInstance part"
    ''' <summary>
    ''' Shared means one field for the MainForm type as a whole, not one per form object. Every
    ''' instance and every thread sees the same reference, which stays Nothing until code assigns
    ''' it.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As MainForm
    ''' <summary>
    ''' Also Shared and False by default. Because it is a single flag for the type, overlapping
    ''' initialisations from different threads would see and overwrite each other's value.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
#End Region
End Class
