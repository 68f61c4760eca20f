Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Private Sub InitializeComponentPart7()
        Dim resources As New System.Resources.ResourceManager(GetType(MainForm))
        Me._Label8_2.Text = "Relative Volativity, Rectifying Section ="
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(275, 490)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(159, 30)
        Me.Label64.TabIndex = 149
        Me.Label64.Text = "Rectifying Section"
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(276, 538)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(161, 32)
        Me.Label65.TabIndex = 148
        Me.Label65.Text = "Stripping Section"
        Me.Rect_num.BackColor = System.Drawing.SystemColors.Control
        Me.Rect_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.Rect_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rect_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Rect_num.Location = New System.Drawing.Point(444, 498)
        Me.Rect_num.Name = "Rect_num"
        Me.Rect_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rect_num.Size = New System.Drawing.Size(140, 17)
        Me.Rect_num.TabIndex = 147
        Me.strip_num.BackColor = System.Drawing.SystemColors.Control
        Me.strip_num.Cursor = System.Windows.Forms.Cursors.Default
        Me.strip_num.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strip_num.ForeColor = System.Drawing.SystemColors.ControlText
        Me.strip_num.Location = New System.Drawing.Point(446, 540)
        Me.strip_num.Name = "strip_num"
        Me.strip_num.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.strip_num.Size = New System.Drawing.Size(138, 17)
        Me.strip_num.TabIndex = 146
        Me.txtsmoker.BackColor = System.Drawing.SystemColors.Control
        Me.txtsmoker.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtsmoker.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsmoker.ForeColor = System.Drawing.Color.Blue
        Me.txtsmoker.Location = New System.Drawing.Point(11, 33)
        Me.txtsmoker.Name = "txtsmoker"
        Me.txtsmoker.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtsmoker.Size = New System.Drawing.Size(698, 38)
        Me.txtsmoker.TabIndex = 145
        Me.txtsmoker.Text = "Calculation of stages using Stoker equations/method. Enter all data then press th" & _
            "e Calculate button."
        Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label8_1.ForeColor = System.Drawing.Color.Blue
        Me._Label8_1.Location = New System.Drawing.Point(3, 222)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(244, 35)
        Me._Label8_1.TabIndex = 144
        Me._Label8_1.Text = "Relative Volativity, Stripping Section ="
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Red
        Me.Label67.Location = New System.Drawing.Point(276, 452)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(220, 30)
        Me.Label67.TabIndex = 143
        Me.Label67.Text = "Number of Stages for Section :"
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Button1)
        Me.Frame3.Controls.Add(Me.txtdil3)
        Me.Frame3.Controls.Add(Me.txtdil2)
        Me.Frame3.Controls.Add(Me.AxMSFlexGriddil)
        Me.Frame3.Controls.Add(Me.cdilution)
        Me.Frame3.Controls.Add(Me.redilutionf)
        Me.Frame3.Controls.Add(Me.Frame7)
        Me.Frame3.Controls.Add(Me.dresults)
        Me.Frame3.Controls.Add(Me.massoutf)
        Me.Frame3.Controls.Add(Me.Frame6)
        Me.Frame3.Controls.Add(Me.Frame5)
        Me.Frame3.Controls.Add(Me.Frame4)
        Me.Frame3.Controls.Add(Me.Label50)
        Me.Frame3.Controls.Add(Me.Label51)
        Me.Frame3.Controls.Add(Me.Label52)
        Me.Frame3.Controls.Add(Me.Label53)
        Me.Frame3.Controls.Add(Me.Label54)
        Me.Frame3.Controls.Add(Me.Shape1)
        Me.Frame3.Controls.Add(Me.Line26)
        Me.Frame3.Controls.Add(Me.Line23)
        Me.Frame3.Controls.Add(Me.Line22)
        Me.Frame3.Controls.Add(Me.Label55)
        Me.Frame3.Controls.Add(Me.Label56)
        Me.Frame3.Controls.Add(Me.Label57)
        Me.Frame3.Controls.Add(Me.Label58)
        Me.Frame3.Controls.Add(Me.txtdil1)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.Red
        Me.Frame3.Location = New System.Drawing.Point(0, 0)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(736, 600)
        Me.Frame3.TabIndex = 118
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Stream Calculations"
        Me.Frame3.Visible = False
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(488, 440)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 32)
        Me.Button1.TabIndex = 155
        Me.Button1.Text = "&Save"
        Me.txtdil3.BackColor = System.Drawing.SystemColors.Control
        Me.txtdil3.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtdil3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdil3.ForeColor = System.Drawing.Color.Blue
        Me.txtdil3.Location = New System.Drawing.Point(8, 112)
        Me.txtdil3.Name = "txtdil3"
        Me.txtdil3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdil3.Size = New System.Drawing.Size(724, 40)
        Me.txtdil3.TabIndex = 154
        Me.txtdil3.Text = "1. Enter the Known amounts of information for each particular stream.                            2. Enter a Quetion Mark (?) for any unknown amounts, Only two unknowns can be solved for.                                                                                                                           3. Click the Calculate Button to process the results."
        Me.txtdil2.BackColor = System.Drawing.SystemColors.Control
        Me.txtdil2.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtdil2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdil2.ForeColor = System.Drawing.Color.Blue
        Me.txtdil2.Location = New System.Drawing.Point(8, 72)
        Me.txtdil2.Name = "txtdil2"
        Me.txtdil2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdil2.Size = New System.Drawing.Size(724, 24)
        Me.txtdil2.TabIndex = 153
        Me.txtdil2.Text = "1. Enter the Known amounts of information for each particular stream.                            2. Enter a Quetion Mark (?) for any unknown amounts, Only two unknowns can be solved for.                                                                                                                           3. Click the Calculate Button to process the results."
        Me.AxMSFlexGriddil.ContainingControl = Me
        Me.AxMSFlexGriddil.Location = New System.Drawing.Point(8, 480)
        Me.AxMSFlexGriddil.Name = "AxMSFlexGriddil"
        Me.AxMSFlexGriddil.OcxState = CType(resources.GetObject("AxMSFlexGriddil.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSFlexGriddil.Size = New System.Drawing.Size(728, 120)
        Me.AxMSFlexGriddil.TabIndex = 152
        Me.cdilution.BackColor = System.Drawing.SystemColors.Control
        Me.cdilution.Controls.Add(Me._stream_info_1)
        Me.cdilution.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cdilution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cdilution.Location = New System.Drawing.Point(16, 360)
        Me.cdilution.Name = "cdilution"
        Me.cdilution.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cdilution.Size = New System.Drawing.Size(288, 56)
        Me.cdilution.TabIndex = 131
        Me.cdilution.TabStop = False
        Me.cdilution.Text = "Percentage of substance 1 in stream 1"
        Me._stream_info_1.AcceptsReturn = True
        Me._stream_info_1.AutoSize = False
        Me._stream_info_1.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_1.Location = New System.Drawing.Point(9, 24)
        Me._stream_info_1.MaxLength = 0
        Me._stream_info_1.Name = "_stream_info_1"
        Me._stream_info_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_1.Size = New System.Drawing.Size(73, 22)
        Me._stream_info_1.TabIndex = 1
        Me._stream_info_1.Text = ""
        Me.redilutionf.BackColor = System.Drawing.SystemColors.Control
        Me.redilutionf.Controls.Add(Me._stream_info_5)
        Me.redilutionf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redilutionf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.redilutionf.Location = New System.Drawing.Point(440, 344)
        Me.redilutionf.Name = "redilutionf"
        Me.redilutionf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.redilutionf.Size = New System.Drawing.Size(280, 52)
        Me.redilutionf.TabIndex = 130
        Me.redilutionf.TabStop = False
        Me.redilutionf.Text = "Percentage of substance 1 in stream 3"
        Me._stream_info_5.AcceptsReturn = True
        Me._stream_info_5.AutoSize = False
        Me._stream_info_5.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_5.Location = New System.Drawing.Point(9, 22)
        Me._stream_info_5.MaxLength = 0
        Me._stream_info_5.Name = "_stream_info_5"
        Me._stream_info_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_5.Size = New System.Drawing.Size(73, 24)
        Me._stream_info_5.TabIndex = 5
        Me._stream_info_5.Text = ""
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me._stream_info_0)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(16, 288)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(192, 56)
        Me.Frame7.TabIndex = 129
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Total mass of stream 1"
        Me._stream_info_0.AcceptsReturn = True
        Me._stream_info_0.AutoSize = False
        Me._stream_info_0.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_0.Location = New System.Drawing.Point(8, 22)
        Me._stream_info_0.MaxLength = 0
        Me._stream_info_0.Name = "_stream_info_0"
        Me._stream_info_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_0.Size = New System.Drawing.Size(73, 22)
        Me._stream_info_0.TabIndex = 0
        Me._stream_info_0.Text = ""
        Me.dresults.BackColor = System.Drawing.SystemColors.Control
        Me.dresults.Cursor = System.Windows.Forms.Cursors.Default
        Me.dresults.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dresults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.dresults.Location = New System.Drawing.Point(248, 440)
        Me.dresults.Name = "dresults"
        Me.dresults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dresults.Size = New System.Drawing.Size(136, 32)
        Me.dresults.TabIndex = 6
        Me.dresults.Text = "&Calculate"
        Me.massoutf.BackColor = System.Drawing.SystemColors.Control
        Me.massoutf.Controls.Add(Me._stream_info_4)
        Me.massoutf.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.massoutf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.massoutf.Location = New System.Drawing.Point(544, 288)
        Me.massoutf.Name = "massoutf"
        Me.massoutf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.massoutf.Size = New System.Drawing.Size(176, 50)
        Me.massoutf.TabIndex = 128
        Me.massoutf.TabStop = False
        Me.massoutf.Text = "Total mass of stream 3"
        Me._stream_info_4.AcceptsReturn = True
        Me._stream_info_4.AutoSize = False
        Me._stream_info_4.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_4.Location = New System.Drawing.Point(8, 20)
        Me._stream_info_4.MaxLength = 0
        Me._stream_info_4.Name = "_stream_info_4"
        Me._stream_info_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_4.Size = New System.Drawing.Size(73, 23)
        Me._stream_info_4.TabIndex = 4
        Me._stream_info_4.Text = ""
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me._stream_info_2)
        Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(360, 152)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(175, 52)
        Me.Frame6.TabIndex = 127
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Total Mass Stream 2"
        Me._stream_info_2.AcceptsReturn = True
        Me._stream_info_2.AutoSize = False
        Me._stream_info_2.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_2.Location = New System.Drawing.Point(8, 20)
        Me._stream_info_2.MaxLength = 0
        Me._stream_info_2.Name = "_stream_info_2"
        Me._stream_info_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_2.Size = New System.Drawing.Size(73, 22)
        Me._stream_info_2.TabIndex = 2
        Me._stream_info_2.Text = ""
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me._stream_info_3)
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(360, 208)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(360, 53)
        Me.Frame5.TabIndex = 126
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Percentage of substance 1 in stream 2"
        Me._stream_info_3.AcceptsReturn = True
        Me._stream_info_3.AutoSize = False
        Me._stream_info_3.BackColor = System.Drawing.SystemColors.Window
        Me._stream_info_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._stream_info_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._stream_info_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._stream_info_3.Location = New System.Drawing.Point(9, 24)
        Me._stream_info_3.MaxLength = 0
        Me._stream_info_3.Name = "_stream_info_3"
        Me._stream_info_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._stream_info_3.Size = New System.Drawing.Size(73, 24)
        Me._stream_info_3.TabIndex = 3
        Me._stream_info_3.Text = ""
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.per_sub_2_str1)
        Me.Frame4.Controls.Add(Me.per_sub2_str2)
        Me.Frame4.Controls.Add(Me.per_sub2_str3)
        Me.Frame4.Controls.Add(Me.Check1)
        Me.Frame4.Controls.Add(Me.Label47)
        Me.Frame4.Controls.Add(Me.Label48)
        Me.Frame4.Controls.Add(Me.Label49)
        Me.Frame4.Enabled = False
        Me.Frame4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(104, 200)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(120, 32)
        Me.Frame4.TabIndex = 118
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Percentage of Substance 2"
        Me.Frame4.Visible = False
        Me.per_sub_2_str1.AcceptsReturn = True
        Me.per_sub_2_str1.AutoSize = False
        Me.per_sub_2_str1.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub_2_str1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub_2_str1.Enabled = False
        Me.per_sub_2_str1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub_2_str1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub_2_str1.Location = New System.Drawing.Point(112, 64)
        Me.per_sub_2_str1.MaxLength = 0
        Me.per_sub_2_str1.Name = "per_sub_2_str1"
        Me.per_sub_2_str1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub_2_str1.Size = New System.Drawing.Size(33, 20)
        Me.per_sub_2_str1.TabIndex = 122
        Me.per_sub_2_str1.Text = "50"
        Me.per_sub2_str2.AcceptsReturn = True
        Me.per_sub2_str2.AutoSize = False
        Me.per_sub2_str2.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str2.Enabled = False
        Me.per_sub2_str2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str2.Location = New System.Drawing.Point(112, 104)
        Me.per_sub2_str2.MaxLength = 0
        Me.per_sub2_str2.Name = "per_sub2_str2"
        Me.per_sub2_str2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str2.Size = New System.Drawing.Size(33, 20)
        Me.per_sub2_str2.TabIndex = 121
        Me.per_sub2_str2.Text = "50"
        Me.per_sub2_str3.AcceptsReturn = True
        Me.per_sub2_str3.AutoSize = False
        Me.per_sub2_str3.BackColor = System.Drawing.SystemColors.Window
        Me.per_sub2_str3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.per_sub2_str3.Enabled = False
        Me.per_sub2_str3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.per_sub2_str3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.per_sub2_str3.Location = New System.Drawing.Point(112, 136)
        Me.per_sub2_str3.MaxLength = 0
        Me.per_sub2_str3.Name = "per_sub2_str3"
        Me.per_sub2_str3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.per_sub2_str3.Size = New System.Drawing.Size(33, 20)
        Me.per_sub2_str3.TabIndex = 120
        Me.per_sub2_str3.Text = "50"
        Me.Check1.BackColor = System.Drawing.SystemColors.Control
        Me.Check1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Check1.Checked = True
        Me.Check1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Check1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check1.Location = New System.Drawing.Point(8, 24)
        Me.Check1.Name = "Check1"
        Me.Check1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check1.Size = New System.Drawing.Size(153, 25)
        Me.Check1.TabIndex = 119
        Me.Check1.Text = "InFlow = OutFlow"
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(8, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(81, 17)
        Me.Label47.TabIndex = 125
        Me.Label47.Text = "Stream 1"
        Me.Label48.BackColor = System.Drawing.SystemColors.Control
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(8, 104)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(73, 25)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "Stream 2"
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(8, 136)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(73, 25)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "Stream 3"
        Me.Label50.BackColor = System.Drawing.SystemColors.Control
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Enabled = False
        Me.Label50.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(240, 152)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(97, 15)
        Me.Label50.TabIndex = 141
        Me.Label50.Text = "check total mass"
        Me.Label50.Visible = False
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(432, 408)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(0, 16)
        Me.Label51.TabIndex = 140
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Control
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(552, 448)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(0, 16)
        Me.Label52.TabIndex = 139
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(552, 416)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(0, 16)
        Me.Label53.TabIndex = 138
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Enabled = False
        Me.Label54.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(208, 232)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(112, 17)
        Me.Label54.TabIndex = 137
        Me.Label54.Text = "Total mass stream 1 required"
        Me.Label54.Visible = False
        Me.Shape1.BackColor = System.Drawing.Color.Transparent
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(288, 288)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(81, 46)
        Me.Shape1.TabIndex = 142
        Me.Line26.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line26.Location = New System.Drawing.Point(216, 312)
        Me.Line26.Name = "Line26"
        Me.Line26.Size = New System.Drawing.Size(68, 1)
        Me.Line26.TabIndex = 143
        Me.Line23.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line23.Location = New System.Drawing.Point(328, 240)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(1, 55)
        Me.Line23.TabIndex = 146
        Me.Line22.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line22.Location = New System.Drawing.Point(368, 312)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(52, 1)
        Me.Line22.TabIndex = 147
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(168, 256)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(102, 24)
        Me.Label55.TabIndex = 136
        Me.Label55.Text = "Stream 1"
        Me.Label56.BackColor = System.Drawing.SystemColors.Control
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(248, 192)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(73, 24)
        Me.Label56.TabIndex = 135
        Me.Label56.Text = "Stream 2"
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Enabled = False
        Me.Label57.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(112, 160)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(112, 15)
        Me.Label57.TabIndex = 134
        Me.Label57.Text = "Total mass stream 2 required"
        Me.Label57.Visible = False
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(432, 288)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(97, 26)
        Me.Label58.TabIndex = 133
        Me.Label58.Text = "Stream 3"
        Me.txtdil1.BackColor = System.Drawing.SystemColors.Control
        Me.txtdil1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtdil1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdil1.ForeColor = System.Drawing.Color.Blue
        Me.txtdil1.Location = New System.Drawing.Point(8, 24)
        Me.txtdil1.Name = "txtdil1"
        Me.txtdil1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtdil1.Size = New System.Drawing.Size(724, 40)
        Me.txtdil1.TabIndex = 132
        Me.txtdil1.Text = "1. Enter the Known amounts of information for each particular stream.                            2. Enter a Quetion Mark (?) for any unknown amounts, Only two unknowns can be solved for.                                                                                                                           3. Click the Calculate Button to process the results."
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.lab_uselect)
        Me.Frame2.Controls.Add(Me.Label81)
        Me.Frame2.Controls.Add(Me.Label80)
        Me.Frame2.Controls.Add(Me.Label79)
        Me.Frame2.Controls.Add(Me.unitf)
        Me.Frame2.Controls.Add(Me.Frammol)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.ptable)
        Me.Frame2.Controls.Add(Me.mol_clear)
        Me.Frame2.Controls.Add(Me.comp_name)
        Me.Frame2.Controls.Add(Me._data_1_0)
        Me.Frame2.Controls.Add(Me._data_1_1)
        Me.Frame2.Controls.Add(Me._data_1_2)
        Me.Frame2.Controls.Add(Me._data_1_3)
        Me.Frame2.Controls.Add(Me._data_1_4)
        Me.Frame2.Controls.Add(Me.mol_print)
        Me.Frame2.Controls.Add(Me.mol_save)
        Me.Frame2.Controls.Add(Me.molgrid)
        Me.Frame2.Controls.Add(Me.Label44)
        Me.Frame2.Controls.Add(Me.Label45)
        Me.Frame2.Controls.Add(Me._data_label_0)
        Me.Frame2.Controls.Add(Me._data_label_1)
        Me.Frame2.Controls.Add(Me._data_label_2)
        Me.Frame2.Controls.Add(Me._data_label_3)
        Me.Frame2.Controls.Add(Me.Label46)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.Color.Red
        Me.Frame2.Location = New System.Drawing.Point(0, 0)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(744, 616)
        Me.Frame2.TabIndex = 105
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Mole Calculations"
        Me.Frame2.Visible = False
        Me.lab_uselect.BackColor = System.Drawing.SystemColors.Control
        Me.lab_uselect.Cursor = System.Windows.Forms.Cursors.Default
        Me.lab_uselect.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_uselect.ForeColor = System.Drawing.Color.Red
        Me.lab_uselect.Location = New System.Drawing.Point(8, 480)
        Me.lab_uselect.Name = "lab_uselect"
        Me.lab_uselect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lab_uselect.Size = New System.Drawing.Size(712, 24)
        Me.lab_uselect.TabIndex = 120
        Me.lab_uselect.Text = "After the last compoents/elemts details have been entered the results will appear" & _
            " in the Grid below."
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region 
End Class
