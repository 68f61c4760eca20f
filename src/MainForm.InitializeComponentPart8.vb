Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	Private Sub InitializeComponentPart8()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
		Me.Label81.ForeColor = System.Drawing.Color.Blue
		Me.Label81.Location = New System.Drawing.Point(16, 456)
		Me.Label81.Name = "Label81"
		Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label81.Size = New System.Drawing.Size(712, 24)
		Me.Label81.TabIndex = 119
		Me.Label81.Text = "After the last compoents/elemts details have been entered the results will appear" & " in the Grid below."
		Me.Label80.BackColor = System.Drawing.SystemColors.Control
		Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label80.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label80.ForeColor = System.Drawing.Color.Blue
		Me.Label80.Location = New System.Drawing.Point(8, 224)
		Me.Label80.Name = "Label80"
		Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label80.Size = New System.Drawing.Size(720, 32)
		Me.Label80.TabIndex = 118
		Me.Label80.Text = "3. Enter details of each component, Click the Next Component button for each comp" & "onent."
		Me.Label79.BackColor = System.Drawing.SystemColors.Control
		Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label79.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label79.ForeColor = System.Drawing.Color.Blue
		Me.Label79.Location = New System.Drawing.Point(8, 24)
		Me.Label79.Name = "Label79"
		Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label79.Size = New System.Drawing.Size(616, 24)
		Me.Label79.TabIndex = 117
		Me.Label79.Text = "1. Enter the number of components/elements within the compound and click the OK bu" & "tton."
		Me.unitf.BackColor = System.Drawing.SystemColors.Control
		Me.unitf.Controls.Add(Me.weights)
		Me.unitf.Controls.Add(Me.volume)
		Me.unitf.Controls.Add(Me.massv)
		Me.unitf.Controls.Add(Me.massmol)
		Me.unitf.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.unitf.ForeColor = System.Drawing.SystemColors.ControlText
		Me.unitf.Location = New System.Drawing.Point(8, 152)
		Me.unitf.Name = "unitf"
		Me.unitf.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.unitf.Size = New System.Drawing.Size(404, 56)
		Me.unitf.TabIndex = 109
		Me.unitf.TabStop = False
		Me.unitf.Text = "Select units to convert to mol fractions"
		Me.weights.BackColor = System.Drawing.SystemColors.Control
		Me.weights.Cursor = System.Windows.Forms.Cursors.Default
		Me.weights.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.weights.ForeColor = System.Drawing.SystemColors.ControlText
		Me.weights.Location = New System.Drawing.Point(8, 24)
		Me.weights.Name = "weights"
		Me.weights.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.weights.Size = New System.Drawing.Size(81, 17)
		Me.weights.TabIndex = 54
		Me.weights.TabStop = True
		Me.weights.Text = "% w/w"
		Me.volume.BackColor = System.Drawing.SystemColors.Control
		Me.volume.Cursor = System.Windows.Forms.Cursors.Default
		Me.volume.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.volume.ForeColor = System.Drawing.SystemColors.ControlText
		Me.volume.Location = New System.Drawing.Point(216, 24)
		Me.volume.Name = "volume"
		Me.volume.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.volume.Size = New System.Drawing.Size(89, 18)
		Me.volume.TabIndex = 56
		Me.volume.TabStop = True
		Me.volume.Text = "% v/v"
		Me.massv.BackColor = System.Drawing.SystemColors.Control
		Me.massv.Cursor = System.Windows.Forms.Cursors.Default
		Me.massv.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.massv.ForeColor = System.Drawing.SystemColors.ControlText
		Me.massv.Location = New System.Drawing.Point(104, 24)
		Me.massv.Name = "massv"
		Me.massv.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.massv.Size = New System.Drawing.Size(94, 20)
		Me.massv.TabIndex = 55
		Me.massv.TabStop = True
		Me.massv.Text = "% m/v"
		Me.massmol.BackColor = System.Drawing.SystemColors.Control
		Me.massmol.Cursor = System.Windows.Forms.Cursors.Default
		Me.massmol.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.massmol.ForeColor = System.Drawing.SystemColors.ControlText
		Me.massmol.Location = New System.Drawing.Point(328, 24)
		Me.massmol.Name = "massmol"
		Me.massmol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.massmol.Size = New System.Drawing.Size(66, 16)
		Me.massmol.TabIndex = 57
		Me.massmol.TabStop = True
		Me.massmol.Text = "Mol"
		Me.massmol.Visible = False
		Me.Frammol.BackColor = System.Drawing.SystemColors.Control
		Me.Frammol.Controls.Add(Me.compn)
		Me.Frammol.Controls.Add(Me.mol_okay)
		Me.Frammol.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frammol.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frammol.Location = New System.Drawing.Point(8, 56)
		Me.Frammol.Name = "Frammol"
		Me.Frammol.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frammol.Size = New System.Drawing.Size(288, 51)
		Me.Frammol.TabIndex = 107
		Me.Frammol.TabStop = False
		Me.Frammol.Text = "Enter number of components"
		Me.compn.AcceptsReturn = True
		Me.compn.AutoSize = False
		Me.compn.BackColor = System.Drawing.SystemColors.Window
		Me.compn.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.compn.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.compn.ForeColor = System.Drawing.SystemColors.WindowText
		Me.compn.Location = New System.Drawing.Point(56, 24)
		Me.compn.MaxLength = 0
		Me.compn.Name = "compn"
		Me.compn.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.compn.Size = New System.Drawing.Size(32, 19)
		Me.compn.TabIndex = 58
		Me.compn.Text = "1"
		Me.mol_okay.BackColor = System.Drawing.SystemColors.Control
		Me.mol_okay.Cursor = System.Windows.Forms.Cursors.Default
		Me.mol_okay.Enabled = False
		Me.mol_okay.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mol_okay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mol_okay.Location = New System.Drawing.Point(192, 24)
		Me.mol_okay.Name = "mol_okay"
		Me.mol_okay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mol_okay.Size = New System.Drawing.Size(32, 16)
		Me.mol_okay.TabIndex = 59
		Me.mol_okay.Text = "&Ok"
		Me.mol_okay.Visible = False
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.Location = New System.Drawing.Point(504, 416)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(129, 31)
		Me.Command4.TabIndex = 65
		Me.Command4.Text = "&Next component"
		Me.ptable.BackColor = System.Drawing.SystemColors.Control
		Me.ptable.Cursor = System.Windows.Forms.Cursors.Default
		Me.ptable.Enabled = False
		Me.ptable.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ptable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ptable.Location = New System.Drawing.Point(656, 128)
		Me.ptable.Name = "ptable"
		Me.ptable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ptable.Size = New System.Drawing.Size(68, 28)
		Me.ptable.TabIndex = 68
		Me.ptable.Text = "&P. table"
		Me.ptable.Visible = False
		Me.mol_clear.BackColor = System.Drawing.SystemColors.Control
		Me.mol_clear.Cursor = System.Windows.Forms.Cursors.Default
		Me.mol_clear.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mol_clear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mol_clear.Location = New System.Drawing.Point(648, 416)
		Me.mol_clear.Name = "mol_clear"
		Me.mol_clear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mol_clear.Size = New System.Drawing.Size(96, 30)
		Me.mol_clear.TabIndex = 70
		Me.mol_clear.Text = "&Clear grid"
		Me.comp_name.AcceptsReturn = True
		Me.comp_name.AutoSize = False
		Me.comp_name.BackColor = System.Drawing.SystemColors.Window
		Me.comp_name.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.comp_name.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.comp_name.ForeColor = System.Drawing.SystemColors.WindowText
		Me.comp_name.Location = New System.Drawing.Point(416, 264)
		Me.comp_name.MaxLength = 0
		Me.comp_name.Name = "comp_name"
		Me.comp_name.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.comp_name.Size = New System.Drawing.Size(200, 23)
		Me.comp_name.TabIndex = 60
		Me.comp_name.Text = ""
		Me._data_1_0.AcceptsReturn = True
		Me._data_1_0.AutoSize = False
		Me._data_1_0.BackColor = System.Drawing.SystemColors.Window
		Me._data_1_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._data_1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_1_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._data_1_0.Location = New System.Drawing.Point(416, 304)
		Me._data_1_0.MaxLength = 0
		Me._data_1_0.Name = "_data_1_0"
		Me._data_1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_1_0.Size = New System.Drawing.Size(57, 23)
		Me._data_1_0.TabIndex = 61
		Me._data_1_0.Text = ""
		Me._data_1_1.AcceptsReturn = True
		Me._data_1_1.AutoSize = False
		Me._data_1_1.BackColor = System.Drawing.SystemColors.Window
		Me._data_1_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._data_1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_1_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._data_1_1.Location = New System.Drawing.Point(416, 344)
		Me._data_1_1.MaxLength = 0
		Me._data_1_1.Name = "_data_1_1"
		Me._data_1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_1_1.Size = New System.Drawing.Size(57, 22)
		Me._data_1_1.TabIndex = 62
		Me._data_1_1.Text = ""
		Me._data_1_2.AcceptsReturn = True
		Me._data_1_2.AutoSize = False
		Me._data_1_2.BackColor = System.Drawing.SystemColors.Window
		Me._data_1_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._data_1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_1_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._data_1_2.Location = New System.Drawing.Point(416, 384)
		Me._data_1_2.MaxLength = 0
		Me._data_1_2.Name = "_data_1_2"
		Me._data_1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_1_2.Size = New System.Drawing.Size(57, 23)
		Me._data_1_2.TabIndex = 63
		Me._data_1_2.Text = ""
		Me._data_1_3.AcceptsReturn = True
		Me._data_1_3.AutoSize = False
		Me._data_1_3.BackColor = System.Drawing.SystemColors.Window
		Me._data_1_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._data_1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_1_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._data_1_3.Location = New System.Drawing.Point(416, 424)
		Me._data_1_3.MaxLength = 0
		Me._data_1_3.Name = "_data_1_3"
		Me._data_1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_1_3.Size = New System.Drawing.Size(57, 23)
		Me._data_1_3.TabIndex = 64
		Me._data_1_3.Text = ""
		Me._data_1_3.Visible = False
		Me._data_1_4.AcceptsReturn = True
		Me._data_1_4.AutoSize = False
		Me._data_1_4.BackColor = System.Drawing.SystemColors.Window
		Me._data_1_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._data_1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_1_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._data_1_4.Location = New System.Drawing.Point(656, 32)
		Me._data_1_4.MaxLength = 0
		Me._data_1_4.Name = "_data_1_4"
		Me._data_1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_1_4.Size = New System.Drawing.Size(57, 19)
		Me._data_1_4.TabIndex = 105
		Me._data_1_4.Text = ""
		Me._data_1_4.Visible = False
		Me.mol_print.BackColor = System.Drawing.SystemColors.Control
		Me.mol_print.Cursor = System.Windows.Forms.Cursors.Default
		Me.mol_print.Enabled = False
		Me.mol_print.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mol_print.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mol_print.Location = New System.Drawing.Point(656, 80)
		Me.mol_print.Name = "mol_print"
		Me.mol_print.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mol_print.Size = New System.Drawing.Size(71, 28)
		Me.mol_print.TabIndex = 67
		Me.mol_print.Text = "p&Rint"
		Me.mol_print.Visible = False
		Me.mol_save.BackColor = System.Drawing.SystemColors.Control
		Me.mol_save.Cursor = System.Windows.Forms.Cursors.Default
		Me.mol_save.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.mol_save.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mol_save.Location = New System.Drawing.Point(648, 336)
		Me.mol_save.Name = "mol_save"
		Me.mol_save.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mol_save.Size = New System.Drawing.Size(72, 27)
		Me.mol_save.TabIndex = 66
		Me.mol_save.Text = "&Save"
		Me.molgrid.ContainingControl = Me
		Me.molgrid.Location = New System.Drawing.Point(8, 512)
		Me.molgrid.Name = "molgrid"
		Me.molgrid.OcxState = CType(resources.GetObject("molgrid.OcxState"), System.Windows.Forms.AxHost.State)
		Me.molgrid.Size = New System.Drawing.Size(728, 104)
		Me.molgrid.TabIndex = 106
		Me.Label44.BackColor = System.Drawing.SystemColors.Control
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(528, 296)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(81, 25)
		Me.Label44.TabIndex = 116
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(16, 264)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(292, 32)
		Me.Label45.TabIndex = 115
		Me.Label45.Text = "Component Name"
		Me._data_label_0.BackColor = System.Drawing.SystemColors.Control
		Me._data_label_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._data_label_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_label_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._data_label_0.Location = New System.Drawing.Point(16, 304)
		Me._data_label_0.Name = "_data_label_0"
		Me._data_label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_label_0.Size = New System.Drawing.Size(292, 24)
		Me._data_label_0.TabIndex = 114
		Me._data_label_0.Text = "Total Mass of Compound"
		Me._data_label_1.BackColor = System.Drawing.SystemColors.Control
		Me._data_label_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._data_label_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_label_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._data_label_1.Location = New System.Drawing.Point(16, 344)
		Me._data_label_1.Name = "_data_label_1"
		Me._data_label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_label_1.Size = New System.Drawing.Size(292, 24)
		Me._data_label_1.TabIndex = 113
		Me._data_label_1.Text = "Molecular Weight of component"
		Me._data_label_2.BackColor = System.Drawing.SystemColors.Control
		Me._data_label_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._data_label_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_label_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._data_label_2.Location = New System.Drawing.Point(16, 384)
		Me._data_label_2.Name = "_data_label_2"
		Me._data_label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_label_2.Size = New System.Drawing.Size(292, 25)
		Me._data_label_2.TabIndex = 112
		Me._data_label_2.Text = "Percentage (%) of component"
		Me._data_label_3.BackColor = System.Drawing.SystemColors.Control
		Me._data_label_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._data_label_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._data_label_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._data_label_3.Location = New System.Drawing.Point(16, 424)
		Me._data_label_3.Name = "_data_label_3"
		Me._data_label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._data_label_3.Size = New System.Drawing.Size(296, 23)
		Me._data_label_3.TabIndex = 111
		Me.Label46.BackColor = System.Drawing.SystemColors.Control
		Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label46.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label46.ForeColor = System.Drawing.Color.Blue
		Me.Label46.Location = New System.Drawing.Point(8, 112)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(630, 32)
		Me.Label46.TabIndex = 110
		Me.Label46.Text = "2. Select the current units representing the data."
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.txtheat3)
		Me.Frame1.Controls.Add(Me.txtheat2)
		Me.Frame1.Controls.Add(Me.AxMSFlexGrid_heat)
		Me.Frame1.Controls.Add(Me.fstreams)
		Me.Frame1.Controls.Add(Me.pchange)
		Me.Frame1.Controls.Add(Me.Text4)
		Me.Frame1.Controls.Add(Me._Text5_1)
		Me.Frame1.Controls.Add(Me._Text5_2)
		Me.Frame1.Controls.Add(Me.ncomp)
		Me.Frame1.Controls.Add(Me._Text5_3)
		Me.Frame1.Controls.Add(Me._Text5_4)
		Me.Frame1.Controls.Add(Me._Text5_5)
		Me.Frame1.Controls.Add(Me._Text5_6)
		Me.Frame1.Controls.Add(Me._Text5_7)
		Me.Frame1.Controls.Add(Me._Text5_8)
		Me.Frame1.Controls.Add(Me._Text5_9)
		Me.Frame1.Controls.Add(Me._Text5_10)
		Me.Frame1.Controls.Add(Me._Text5_11)
		Me.Frame1.Controls.Add(Me.next_comp)
		Me.Frame1.Controls.Add(Me.prod_comp)
		Me.Frame1.Controls.Add(Me.h_change)
		Me.Frame1.Controls.Add(Me.en_okay)
		Me.Frame1.Controls.Add(Me.Command1)
		Me.Frame1.Controls.Add(Me.Temp_change)
		Me.Frame1.Controls.Add(Me.pstreams)
		Me.Frame1.Controls.Add(Me.en_print)
		Me.Frame1.Controls.Add(Me.Command2)
		Me.Frame1.Controls.Add(Me.com_name)
		Me.Frame1.Controls.Add(Me.Label20)
		Me.Frame1.Controls.Add(Me._Label2_0)
		Me.Frame1.Controls.Add(Me._Label3_0)
		Me.Frame1.Controls.Add(Me.Label21)
		Me.Frame1.Controls.Add(Me.Label22)
		Me.Frame1.Controls.Add(Me.Label38)
		Me.Frame1.Controls.Add(Me._Label7_0)
		Me.Frame1.Controls.Add(Me._Label8_0)
		Me.Frame1.Controls.Add(Me.nstream)
		Me.Frame1.Controls.Add(Me._Label10_1)
		Me.Frame1.Controls.Add(Me.Label39)
		Me.Frame1.Controls.Add(Me._Line1_0)
		Me.Frame1.Controls.Add(Me._Line2_0)
		Me.Frame1.Controls.Add(Me._Line3_0)
		Me.Frame1.Controls.Add(Me.Line4)
		Me.Frame1.Controls.Add(Me.Line5)
		Me.Frame1.Controls.Add(Me.Line6)
		Me.Frame1.Controls.Add(Me.Line7)
		Me.Frame1.Controls.Add(Me._Line8_0)
		Me.Frame1.Controls.Add(Me._Label9_0)
		Me.Frame1.Controls.Add(Me.Label40)
		Me.Frame1.Controls.Add(Me.Label41)
		Me.Frame1.Controls.Add(Me.txtheat1)
		Me.Frame1.Controls.Add(Me.Line18)
		Me.Frame1.Controls.Add(Me.Label43)
		Me.Frame1.Controls.Add(Me.n_num_lab)
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.Color.Red
		Me.Frame1.Location = New System.Drawing.Point(0, 0)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(743, 596)
		Me.Frame1.TabIndex = 72
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Heat Balance"
		Me.Frame1.Visible = False
		Me.txtheat3.BackColor = System.Drawing.SystemColors.Control
		Me.txtheat3.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtheat3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtheat3.ForeColor = System.Drawing.Color.Red
		Me.txtheat3.Location = New System.Drawing.Point(4, 375)
		Me.txtheat3.Name = "txtheat3"
		Me.txtheat3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtheat3.Size = New System.Drawing.Size(730, 40)
		Me.txtheat3.TabIndex = 123
		Me.txtheat2.BackColor = System.Drawing.SystemColors.Control
		Me.txtheat2.Cursor = System.Windows.Forms.Cursors.Default
		Me.txtheat2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtheat2.ForeColor = System.Drawing.Color.Red
		Me.txtheat2.Location = New System.Drawing.Point(10, 115)
		Me.txtheat2.Name = "txtheat2"
		Me.txtheat2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtheat2.Size = New System.Drawing.Size(730, 62)
		Me.txtheat2.TabIndex = 122
		Me.AxMSFlexGrid_heat.ContainingControl = Me
		Me.AxMSFlexGrid_heat.Location = New System.Drawing.Point(4, 467)
		Me.AxMSFlexGrid_heat.Name = "AxMSFlexGrid_heat"
		Me.AxMSFlexGrid_heat.OcxState = CType(resources.GetObject("AxMSFlexGrid_heat.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxMSFlexGrid_heat.Size = New System.Drawing.Size(739, 129)
		Me.AxMSFlexGrid_heat.TabIndex = 121
		Me.AxMSFlexGrid_heat.Visible = True
		Me.fstreams.AcceptsReturn = True
		Me.fstreams.AutoSize = False
		Me.fstreams.BackColor = System.Drawing.SystemColors.Window
		Me.fstreams.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.fstreams.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fstreams.ForeColor = System.Drawing.SystemColors.WindowText
		Me.fstreams.Location = New System.Drawing.Point(117, 67)
		Me.fstreams.MaxLength = 0
		Me.fstreams.Name = "fstreams"
		Me.fstreams.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fstreams.Size = New System.Drawing.Size(34, 19)
		Me.fstreams.TabIndex = 36
		Me.fstreams.Text = ""
		Me.pchange.AcceptsReturn = True
		Me.pchange.AutoSize = False
		Me.pchange.BackColor = System.Drawing.SystemColors.Window
		Me.pchange.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.pchange.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.pchange.ForeColor = System.Drawing.SystemColors.WindowText
		Me.pchange.Location = New System.Drawing.Point(522, 67)
		Me.pchange.MaxLength = 0
		Me.pchange.Name = "pchange"
		Me.pchange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.pchange.Size = New System.Drawing.Size(32, 19)
		Me.pchange.TabIndex = 39
		Me.pchange.Text = ""
		Me.Text4.AcceptsReturn = True
		Me.Text4.AutoSize = False
		Me.Text4.BackColor = System.Drawing.SystemColors.Window
		Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text4.Location = New System.Drawing.Point(213, 244)
		Me.Text4.MaxLength = 0
		Me.Text4.Name = "Text4"
		Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text4.Size = New System.Drawing.Size(33, 19)
		Me.Text4.TabIndex = 42
		Me.Text4.Text = "1"
		Me._Text5_1.AcceptsReturn = True
		Me._Text5_1.AutoSize = False
		Me._Text5_1.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_1.Location = New System.Drawing.Point(213, 292)
		Me._Text5_1.MaxLength = 0
		Me._Text5_1.Name = "_Text5_1"
		Me._Text5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_1.Size = New System.Drawing.Size(33, 20)
		Me._Text5_1.TabIndex = 44
		Me._Text5_1.Text = "1"
		Me._Text5_2.AcceptsReturn = True
		Me._Text5_2.AutoSize = False
		Me._Text5_2.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_2.Location = New System.Drawing.Point(213, 316)
		Me._Text5_2.MaxLength = 0
		Me._Text5_2.Name = "_Text5_2"
		Me._Text5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_2.Size = New System.Drawing.Size(33, 20)
		Me._Text5_2.TabIndex = 45
		Me._Text5_2.Text = "1"
		Me.ncomp.AcceptsReturn = True
		Me.ncomp.AutoSize = False
		Me.ncomp.BackColor = System.Drawing.SystemColors.Window
		Me.ncomp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ncomp.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ncomp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ncomp.Location = New System.Drawing.Point(213, 220)
		Me.ncomp.MaxLength = 0
		Me.ncomp.Name = "ncomp"
		Me.ncomp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ncomp.Size = New System.Drawing.Size(34, 19)
		Me.ncomp.TabIndex = 41
		Me.ncomp.Text = ""
		Me._Text5_3.AcceptsReturn = True
		Me._Text5_3.AutoSize = False
		Me._Text5_3.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_3.Location = New System.Drawing.Point(719, 273)
		Me._Text5_3.MaxLength = 0
		Me._Text5_3.Name = "_Text5_3"
		Me._Text5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_3.Size = New System.Drawing.Size(17, 20)
		Me._Text5_3.TabIndex = 86
		Me._Text5_3.Text = "0"
		Me._Text5_3.Visible = False
		Me._Text5_4.AcceptsReturn = True
		Me._Text5_4.AutoSize = False
		Me._Text5_4.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_4.Location = New System.Drawing.Point(714, 274)
		Me._Text5_4.MaxLength = 0
		Me._Text5_4.Name = "_Text5_4"
		Me._Text5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_4.Size = New System.Drawing.Size(25, 20)
		Me._Text5_4.TabIndex = 85
		Me._Text5_4.Text = "0"
		Me._Text5_4.Visible = False
		Me._Text5_5.AcceptsReturn = True
		Me._Text5_5.AutoSize = False
		Me._Text5_5.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_5.Location = New System.Drawing.Point(708, 273)
		Me._Text5_5.MaxLength = 0
		Me._Text5_5.Name = "_Text5_5"
		Me._Text5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_5.Size = New System.Drawing.Size(25, 20)
		Me._Text5_5.TabIndex = 84
		Me._Text5_5.Text = "0"
		Me._Text5_5.Visible = False
		Me._Text5_6.AcceptsReturn = True
		Me._Text5_6.AutoSize = False
		Me._Text5_6.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_6.Location = New System.Drawing.Point(711, 271)
		Me._Text5_6.MaxLength = 0
		Me._Text5_6.Name = "_Text5_6"
		Me._Text5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_6.Size = New System.Drawing.Size(25, 20)
		Me._Text5_6.TabIndex = 83
		Me._Text5_6.Text = "0"
		Me._Text5_6.Visible = False
		Me._Text5_7.AcceptsReturn = True
		Me._Text5_7.AutoSize = False
		Me._Text5_7.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_7.Location = New System.Drawing.Point(717, 273)
		Me._Text5_7.MaxLength = 0
		Me._Text5_7.Name = "_Text5_7"
		Me._Text5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_7.Size = New System.Drawing.Size(17, 20)
		Me._Text5_7.TabIndex = 82
		Me._Text5_7.Text = "0"
		Me._Text5_7.Visible = False
		Me._Text5_8.AcceptsReturn = True
		Me._Text5_8.AutoSize = False
		Me._Text5_8.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_8.Location = New System.Drawing.Point(714, 274)
		Me._Text5_8.MaxLength = 0
		Me._Text5_8.Name = "_Text5_8"
		Me._Text5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_8.Size = New System.Drawing.Size(17, 20)
		Me._Text5_8.TabIndex = 81
		Me._Text5_8.Text = "0"
		Me._Text5_8.Visible = False
		Me._Text5_9.AcceptsReturn = True
		Me._Text5_9.AutoSize = False
		Me._Text5_9.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Text5_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Text5_9.Location = New System.Drawing.Point(714, 271)
		Me._Text5_9.MaxLength = 0
		Me._Text5_9.Name = "_Text5_9"
		Me._Text5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Text5_9.Size = New System.Drawing.Size(17, 20)
		Me._Text5_9.TabIndex = 80
		Me._Text5_9.Text = "0"
		Me._Text5_9.Visible = False
		Me._Text5_10.AcceptsReturn = True
		Me._Text5_10.AutoSize = False
		Me._Text5_10.BackColor = System.Drawing.SystemColors.Window
		Me._Text5_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._Text5_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
End Class
