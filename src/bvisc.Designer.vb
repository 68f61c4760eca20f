Option Strict Off
Option Explicit On
Partial Class bvisc
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _md_6 As System.Windows.Forms.TextBox
	Public WithEvents _md_5 As System.Windows.Forms.TextBox
	Public WithEvents bvexit As System.Windows.Forms.Button
	Public WithEvents _md_4 As System.Windows.Forms.TextBox
	Public WithEvents _md_3 As System.Windows.Forms.TextBox
	Public WithEvents bvcal As System.Windows.Forms.Button
	Public WithEvents _md_2 As System.Windows.Forms.TextBox
	Public WithEvents _md_1 As System.Windows.Forms.TextBox
	Public WithEvents _md_0 As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _bvans_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(bvisc))
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me._md_6 = New System.Windows.Forms.TextBox
		Me._md_5 = New System.Windows.Forms.TextBox
		Me.bvexit = New System.Windows.Forms.Button
		Me._md_4 = New System.Windows.Forms.TextBox
		Me._md_3 = New System.Windows.Forms.TextBox
		Me.bvcal = New System.Windows.Forms.Button
		Me._md_2 = New System.Windows.Forms.TextBox
		Me._md_1 = New System.Windows.Forms.TextBox
		Me._md_0 = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._bvans_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Text = "Binary Mixtures"
		Me.ClientSize = New System.Drawing.Size(819, 493)
		Me.Location = New System.Drawing.Point(89, 150)
		Me.Icon = CType(resources.GetObject("bvisc.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "bvisc"
		Me._md_6.AutoSize = False
		Me._md_6.Size = New System.Drawing.Size(49, 28)
		Me._md_6.Location = New System.Drawing.Point(767, 64)
		Me._md_6.TabIndex = 1
		Me._md_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_6.AcceptsReturn = True
		Me._md_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_6.BackColor = System.Drawing.SystemColors.Window
		Me._md_6.CausesValidation = True
		Me._md_6.Enabled = True
		Me._md_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_6.HideSelection = True
		Me._md_6.ReadOnly = False
		Me._md_6.Maxlength = 0
		Me._md_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_6.MultiLine = False
		Me._md_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_6.TabStop = True
		Me._md_6.Visible = True
		Me._md_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_6.Name = "_md_6"
		Me._md_5.AutoSize = False
		Me._md_5.Size = New System.Drawing.Size(49, 29)
		Me._md_5.Location = New System.Drawing.Point(767, 19)
		Me._md_5.TabIndex = 0
		Me._md_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_5.AcceptsReturn = True
		Me._md_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_5.BackColor = System.Drawing.SystemColors.Window
		Me._md_5.CausesValidation = True
		Me._md_5.Enabled = True
		Me._md_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_5.HideSelection = True
		Me._md_5.ReadOnly = False
		Me._md_5.Maxlength = 0
		Me._md_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_5.MultiLine = False
		Me._md_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_5.TabStop = True
		Me._md_5.Visible = True
		Me._md_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_5.Name = "_md_5"
		Me.bvexit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.bvexit.Text = "e&xit"
		Me.bvexit.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bvexit.Size = New System.Drawing.Size(84, 39)
		Me.bvexit.Location = New System.Drawing.Point(730, 454)
		Me.bvexit.TabIndex = 8
		Me.bvexit.BackColor = System.Drawing.SystemColors.Control
		Me.bvexit.CausesValidation = True
		Me.bvexit.Enabled = True
		Me.bvexit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bvexit.Cursor = System.Windows.Forms.Cursors.Default
		Me.bvexit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bvexit.TabStop = True
		Me.bvexit.Name = "bvexit"
		Me._md_4.AutoSize = False
		Me._md_4.Size = New System.Drawing.Size(49, 29)
		Me._md_4.Location = New System.Drawing.Point(767, 302)
		Me._md_4.TabIndex = 6
		Me._md_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_4.AcceptsReturn = True
		Me._md_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_4.BackColor = System.Drawing.SystemColors.Window
		Me._md_4.CausesValidation = True
		Me._md_4.Enabled = True
		Me._md_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_4.HideSelection = True
		Me._md_4.ReadOnly = False
		Me._md_4.Maxlength = 0
		Me._md_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_4.MultiLine = False
		Me._md_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_4.TabStop = True
		Me._md_4.Visible = True
		Me._md_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_4.Name = "_md_4"
		Me._md_3.AutoSize = False
		Me._md_3.Size = New System.Drawing.Size(47, 28)
		Me._md_3.Location = New System.Drawing.Point(767, 255)
		Me._md_3.TabIndex = 5
		Me._md_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_3.AcceptsReturn = True
		Me._md_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_3.BackColor = System.Drawing.SystemColors.Window
		Me._md_3.CausesValidation = True
		Me._md_3.Enabled = True
		Me._md_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_3.HideSelection = True
		Me._md_3.ReadOnly = False
		Me._md_3.Maxlength = 0
		Me._md_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_3.MultiLine = False
		Me._md_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_3.TabStop = True
		Me._md_3.Visible = True
		Me._md_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_3.Name = "_md_3"
		Me.bvcal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.bvcal.Text = "&Calculate"
		Me.bvcal.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bvcal.Size = New System.Drawing.Size(127, 39)
		Me.bvcal.Location = New System.Drawing.Point(427, 354)
		Me.bvcal.TabIndex = 7
		Me.bvcal.BackColor = System.Drawing.SystemColors.Control
		Me.bvcal.CausesValidation = True
		Me.bvcal.Enabled = True
		Me.bvcal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.bvcal.Cursor = System.Windows.Forms.Cursors.Default
		Me.bvcal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.bvcal.TabStop = True
		Me.bvcal.Name = "bvcal"
		Me._md_2.AutoSize = False
		Me._md_2.Size = New System.Drawing.Size(47, 32)
		Me._md_2.Location = New System.Drawing.Point(767, 203)
		Me._md_2.TabIndex = 4
		Me._md_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_2.AcceptsReturn = True
		Me._md_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_2.BackColor = System.Drawing.SystemColors.Window
		Me._md_2.CausesValidation = True
		Me._md_2.Enabled = True
		Me._md_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_2.HideSelection = True
		Me._md_2.ReadOnly = False
		Me._md_2.Maxlength = 0
		Me._md_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_2.MultiLine = False
		Me._md_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_2.TabStop = True
		Me._md_2.Visible = True
		Me._md_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_2.Name = "_md_2"
		Me._md_1.AutoSize = False
		Me._md_1.Size = New System.Drawing.Size(49, 28)
		Me._md_1.Location = New System.Drawing.Point(767, 158)
		Me._md_1.TabIndex = 3
		Me._md_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_1.AcceptsReturn = True
		Me._md_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_1.BackColor = System.Drawing.SystemColors.Window
		Me._md_1.CausesValidation = True
		Me._md_1.Enabled = True
		Me._md_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_1.HideSelection = True
		Me._md_1.ReadOnly = False
		Me._md_1.Maxlength = 0
		Me._md_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_1.MultiLine = False
		Me._md_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_1.TabStop = True
		Me._md_1.Visible = True
		Me._md_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_1.Name = "_md_1"
		Me._md_0.AutoSize = False
		Me._md_0.Size = New System.Drawing.Size(49, 29)
		Me._md_0.Location = New System.Drawing.Point(767, 114)
		Me._md_0.TabIndex = 2
		Me._md_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._md_0.AcceptsReturn = True
		Me._md_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._md_0.BackColor = System.Drawing.SystemColors.Window
		Me._md_0.CausesValidation = True
		Me._md_0.Enabled = True
		Me._md_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._md_0.HideSelection = True
		Me._md_0.ReadOnly = False
		Me._md_0.Maxlength = 0
		Me._md_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._md_0.MultiLine = False
		Me._md_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._md_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._md_0.TabStop = True
		Me._md_0.Visible = True
		Me._md_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._md_0.Name = "_md_0"
		Me.Label4.Text = "3. Click the Calculate button to calculate the Mixture Viscosity."
		Me.Label4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Red
		Me.Label4.Size = New System.Drawing.Size(415, 123)
		Me.Label4.Location = New System.Drawing.Point(3, 354)
		Me.Label4.TabIndex = 20
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label3.Text = "2.  Enter the Contribution values, Calculated from the Viscosity program, of ea" & _
		"ch component."
		Me.Label3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Red
		Me.Label3.Size = New System.Drawing.Size(417, 74)
		Me.Label3.Location = New System.Drawing.Point(3, 257)
		Me.Label3.TabIndex = 19
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label2.Text = "1.   Enter the Mole Fraction, Molecular Weight of each component in the mixture." & _
		" Enter the Mixture Density."
		Me.Label2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Red
		Me.Label2.Size = New System.Drawing.Size(407, 123)
		Me.Label2.Location = New System.Drawing.Point(7, 25)
		Me.Label2.TabIndex = 18
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me._Label1_8.Text = "Mol. Fraction component  2"
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.Size = New System.Drawing.Size(302, 28)
		Me._Label1_8.Location = New System.Drawing.Point(422, 65)
		Me._Label1_8.TabIndex = 17
		Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Enabled = True
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.UseMnemonic = True
		Me._Label1_8.Visible = True
		Me._Label1_8.AutoSize = False
		Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_7.Text = "Mol. Fraction component  1"
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.Size = New System.Drawing.Size(302, 28)
		Me._Label1_7.Location = New System.Drawing.Point(423, 18)
		Me._Label1_7.TabIndex = 16
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Enabled = True
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.UseMnemonic = True
		Me._Label1_7.Visible = True
		Me._Label1_7.AutoSize = False
		Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_7.Name = "_Label1_7"
		Me._bvans_6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._bvans_6.Size = New System.Drawing.Size(214, 28)
		Me._bvans_6.Location = New System.Drawing.Point(594, 415)
		Me._bvans_6.TabIndex = 15
		Me._bvans_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._bvans_6.BackColor = System.Drawing.SystemColors.Control
		Me._bvans_6.Enabled = True
		Me._bvans_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._bvans_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._bvans_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._bvans_6.UseMnemonic = True
		Me._bvans_6.Visible = True
		Me._bvans_6.AutoSize = False
		Me._bvans_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._bvans_6.Name = "_bvans_6"
		Me._Label1_5.Text = "Mixture Viscosity :-"
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.Size = New System.Drawing.Size(165, 34)
		Me._Label1_5.Location = New System.Drawing.Point(425, 415)
		Me._Label1_5.TabIndex = 14
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Enabled = True
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.UseMnemonic = True
		Me._Label1_5.Visible = True
		Me._Label1_5.AutoSize = False
		Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_4.Text = "Contribution value,component 2"
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.Size = New System.Drawing.Size(319, 38)
		Me._Label1_4.Location = New System.Drawing.Point(424, 300)
		Me._Label1_4.TabIndex = 13
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Enabled = True
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.UseMnemonic = True
		Me._Label1_4.Visible = True
		Me._Label1_4.AutoSize = False
		Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_3.Text = "Contribution value, component 1"
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.Size = New System.Drawing.Size(319, 38)
		Me._Label1_3.Location = New System.Drawing.Point(424, 252)
		Me._Label1_3.TabIndex = 12
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Enabled = True
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.UseMnemonic = True
		Me._Label1_3.Visible = True
		Me._Label1_3.AutoSize = False
		Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_2.Text = "Mixture Density"
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.Size = New System.Drawing.Size(313, 32)
		Me._Label1_2.Location = New System.Drawing.Point(424, 205)
		Me._Label1_2.TabIndex = 11
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Enabled = True
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.UseMnemonic = True
		Me._Label1_2.Visible = True
		Me._Label1_2.AutoSize = False
		Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_1.Text = "Molecular Weight Component 2"
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.Size = New System.Drawing.Size(312, 34)
		Me._Label1_1.Location = New System.Drawing.Point(423, 153)
		Me._Label1_1.TabIndex = 10
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Enabled = True
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.UseMnemonic = True
		Me._Label1_1.Visible = True
		Me._Label1_1.AutoSize = False
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_0.Text = "Molecular Weight Component 1"
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.Size = New System.Drawing.Size(312, 32)
		Me._Label1_0.Location = New System.Drawing.Point(420, 113)
		Me._Label1_0.TabIndex = 9
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Enabled = True
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.UseMnemonic = True
		Me._Label1_0.Visible = True
		Me._Label1_0.AutoSize = False
		Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_0.Name = "_Label1_0"
		Me.Controls.Add(_md_6)
		Me.Controls.Add(_md_5)
		Me.Controls.Add(bvexit)
		Me.Controls.Add(_md_4)
		Me.Controls.Add(_md_3)
		Me.Controls.Add(bvcal)
		Me.Controls.Add(_md_2)
		Me.Controls.Add(_md_1)
		Me.Controls.Add(_md_0)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(_Label1_8)
		Me.Controls.Add(_Label1_7)
		Me.Controls.Add(_bvans_6)
		Me.Controls.Add(_Label1_5)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_Label1_0)
	End Sub
#End Region 
End Class
