Partial Class viscal
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		Me.InitializeComponent()
	End Sub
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
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _st1_9 As System.Windows.Forms.TextBox
	Public WithEvents _st1_8 As System.Windows.Forms.TextBox
	Public WithEvents _st1_7 As System.Windows.Forms.TextBox
	Public WithEvents _st1_6 As System.Windows.Forms.TextBox
	Public WithEvents _st1_5 As System.Windows.Forms.TextBox
	Public WithEvents _st1_4 As System.Windows.Forms.TextBox
	Public WithEvents _st1_3 As System.Windows.Forms.TextBox
	Public WithEvents _st1_2 As System.Windows.Forms.TextBox
	Public WithEvents _st1_1 As System.Windows.Forms.TextBox
	Public WithEvents _st1_0 As System.Windows.Forms.TextBox
	Public WithEvents _db_6 As System.Windows.Forms.TextBox
	Public WithEvents _db_5 As System.Windows.Forms.TextBox
	Public WithEvents _db_4 As System.Windows.Forms.TextBox
	Public WithEvents _db_3 As System.Windows.Forms.TextBox
	Public WithEvents _db_2 As System.Windows.Forms.TextBox
	Public WithEvents _db_1 As System.Windows.Forms.TextBox
	Public WithEvents _db_0 As System.Windows.Forms.TextBox
	Public WithEvents _am_6 As System.Windows.Forms.TextBox
	Public WithEvents _am_5 As System.Windows.Forms.TextBox
	Public WithEvents _am_4 As System.Windows.Forms.TextBox
	Public WithEvents _am_3 As System.Windows.Forms.TextBox
	Public WithEvents _am_2 As System.Windows.Forms.TextBox
	Public WithEvents _am_1 As System.Windows.Forms.TextBox
	Public WithEvents _am_0 As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Line24 As System.Windows.Forms.Label
	Public WithEvents Line23 As System.Windows.Forms.Label
	Public WithEvents _st_29 As System.Windows.Forms.Label
	Public WithEvents _st_28 As System.Windows.Forms.Label
	Public WithEvents Line22 As System.Windows.Forms.Label
	Public WithEvents Line21 As System.Windows.Forms.Label
	Public WithEvents Line20 As System.Windows.Forms.Label
	Public WithEvents Line19 As System.Windows.Forms.Label
	Public WithEvents Line18 As System.Windows.Forms.Label
	Public WithEvents Line17 As System.Windows.Forms.Label
	Public WithEvents Line16 As System.Windows.Forms.Label
	Public WithEvents Line15 As System.Windows.Forms.Label
	Public WithEvents Line14 As System.Windows.Forms.Label
	Public WithEvents Line13 As System.Windows.Forms.Label
	Public WithEvents Line12 As System.Windows.Forms.Label
	Public WithEvents Line11 As System.Windows.Forms.Label
	Public WithEvents _st_27 As System.Windows.Forms.Label
	Public WithEvents _st_26 As System.Windows.Forms.Label
	Public WithEvents _st_25 As System.Windows.Forms.Label
	Public WithEvents _st_24 As System.Windows.Forms.Label
	Public WithEvents _st_23 As System.Windows.Forms.Label
	Public WithEvents _st_22 As System.Windows.Forms.Label
	Public WithEvents _st_21 As System.Windows.Forms.Label
	Public WithEvents _st_20 As System.Windows.Forms.Label
	Public WithEvents _st_19 As System.Windows.Forms.Label
	Public WithEvents _st_18 As System.Windows.Forms.Label
	Public WithEvents _st_17 As System.Windows.Forms.Label
	Public WithEvents _st_16 As System.Windows.Forms.Label
	Public WithEvents _st_15 As System.Windows.Forms.Label
	Public WithEvents _st_14 As System.Windows.Forms.Label
	Public WithEvents _st_13 As System.Windows.Forms.Label
	Public WithEvents _st_12 As System.Windows.Forms.Label
	Public WithEvents Line10 As System.Windows.Forms.Label
	Public WithEvents Line9 As System.Windows.Forms.Label
	Public WithEvents _st_11 As System.Windows.Forms.Label
	Public WithEvents _st_10 As System.Windows.Forms.Label
	Public WithEvents Line8 As System.Windows.Forms.Label
	Public WithEvents Line7 As System.Windows.Forms.Label
	Public WithEvents Line6 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents _st_9 As System.Windows.Forms.Label
	Public WithEvents _st_8 As System.Windows.Forms.Label
	Public WithEvents _st_7 As System.Windows.Forms.Label
	Public WithEvents _st_6 As System.Windows.Forms.Label
	Public WithEvents _st_5 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents _st_4 As System.Windows.Forms.Label
	Public WithEvents _st_3 As System.Windows.Forms.Label
	Public WithEvents _st_2 As System.Windows.Forms.Label
	Public WithEvents _st_1 As System.Windows.Forms.Label
	Public WithEvents _st_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_6 As System.Windows.Forms.Label
	Public WithEvents _Label3_5 As System.Windows.Forms.Label
	Public WithEvents _Label3_4 As System.Windows.Forms.Label
	Public WithEvents _Label3_3 As System.Windows.Forms.Label
	Public WithEvents _Label3_2 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _al_6 As System.Windows.Forms.Label
	Public WithEvents _al_5 As System.Windows.Forms.Label
	Public WithEvents _al_4 As System.Windows.Forms.Label
	Public WithEvents _al_3 As System.Windows.Forms.Label
	Public WithEvents _al_2 As System.Windows.Forms.Label
	Public WithEvents _al_1 As System.Windows.Forms.Label
	Public WithEvents _al_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(viscal))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me._st1_9 = New System.Windows.Forms.TextBox
        Me._st1_8 = New System.Windows.Forms.TextBox
        Me._st1_7 = New System.Windows.Forms.TextBox
        Me._st1_6 = New System.Windows.Forms.TextBox
        Me._st1_5 = New System.Windows.Forms.TextBox
        Me._st1_4 = New System.Windows.Forms.TextBox
        Me._st1_3 = New System.Windows.Forms.TextBox
        Me._st1_2 = New System.Windows.Forms.TextBox
        Me._st1_1 = New System.Windows.Forms.TextBox
        Me._st1_0 = New System.Windows.Forms.TextBox
        Me._db_6 = New System.Windows.Forms.TextBox
        Me._db_5 = New System.Windows.Forms.TextBox
        Me._db_4 = New System.Windows.Forms.TextBox
        Me._db_3 = New System.Windows.Forms.TextBox
        Me._db_2 = New System.Windows.Forms.TextBox
        Me._db_1 = New System.Windows.Forms.TextBox
        Me._db_0 = New System.Windows.Forms.TextBox
        Me._am_6 = New System.Windows.Forms.TextBox
        Me._am_5 = New System.Windows.Forms.TextBox
        Me._am_4 = New System.Windows.Forms.TextBox
        Me._am_3 = New System.Windows.Forms.TextBox
        Me._am_2 = New System.Windows.Forms.TextBox
        Me._am_1 = New System.Windows.Forms.TextBox
        Me._am_0 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Line24 = New System.Windows.Forms.Label
        Me.Line23 = New System.Windows.Forms.Label
        Me._st_29 = New System.Windows.Forms.Label
        Me._st_28 = New System.Windows.Forms.Label
        Me.Line22 = New System.Windows.Forms.Label
        Me.Line21 = New System.Windows.Forms.Label
        Me.Line20 = New System.Windows.Forms.Label
        Me.Line19 = New System.Windows.Forms.Label
        Me.Line18 = New System.Windows.Forms.Label
        Me.Line17 = New System.Windows.Forms.Label
        Me.Line16 = New System.Windows.Forms.Label
        Me.Line15 = New System.Windows.Forms.Label
        Me.Line14 = New System.Windows.Forms.Label
        Me.Line13 = New System.Windows.Forms.Label
        Me.Line12 = New System.Windows.Forms.Label
        Me.Line11 = New System.Windows.Forms.Label
        Me._st_27 = New System.Windows.Forms.Label
        Me._st_26 = New System.Windows.Forms.Label
        Me._st_25 = New System.Windows.Forms.Label
        Me._st_24 = New System.Windows.Forms.Label
        Me._st_23 = New System.Windows.Forms.Label
        Me._st_22 = New System.Windows.Forms.Label
        Me._st_21 = New System.Windows.Forms.Label
        Me._st_20 = New System.Windows.Forms.Label
        Me._st_19 = New System.Windows.Forms.Label
        Me._st_18 = New System.Windows.Forms.Label
        Me._st_17 = New System.Windows.Forms.Label
        Me._st_16 = New System.Windows.Forms.Label
        Me._st_15 = New System.Windows.Forms.Label
        Me._st_14 = New System.Windows.Forms.Label
        Me._st_13 = New System.Windows.Forms.Label
        Me._st_12 = New System.Windows.Forms.Label
        Me.Line10 = New System.Windows.Forms.Label
        Me.Line9 = New System.Windows.Forms.Label
        Me._st_11 = New System.Windows.Forms.Label
        Me._st_10 = New System.Windows.Forms.Label
        Me.Line8 = New System.Windows.Forms.Label
        Me.Line7 = New System.Windows.Forms.Label
        Me.Line6 = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me._st_9 = New System.Windows.Forms.Label
        Me._st_8 = New System.Windows.Forms.Label
        Me._st_7 = New System.Windows.Forms.Label
        Me._st_6 = New System.Windows.Forms.Label
        Me._st_5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._st_4 = New System.Windows.Forms.Label
        Me._st_3 = New System.Windows.Forms.Label
        Me._st_2 = New System.Windows.Forms.Label
        Me._st_1 = New System.Windows.Forms.Label
        Me._st_0 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._al_6 = New System.Windows.Forms.Label
        Me._al_5 = New System.Windows.Forms.Label
        Me._al_4 = New System.Windows.Forms.Label
        Me._al_3 = New System.Windows.Forms.Label
        Me._al_2 = New System.Windows.Forms.Label
        Me._al_1 = New System.Windows.Forms.Label
        Me._al_0 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(404, 480)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(93, 30)
        Me.Command1.TabIndex = 69
        Me.Command1.Text = "&Okay"
        '
        '_st1_9
        '
        Me._st1_9.AcceptsReturn = True
        Me._st1_9.AutoSize = False
        Me._st1_9.BackColor = System.Drawing.SystemColors.Window
        Me._st1_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_9.Location = New System.Drawing.Point(457, 256)
        Me._st1_9.MaxLength = 0
        Me._st1_9.Name = "_st1_9"
        Me._st1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_9.Size = New System.Drawing.Size(31, 20)
        Me._st1_9.TabIndex = 68
        Me._st1_9.Text = ""
        '
        '_st1_8
        '
        Me._st1_8.AcceptsReturn = True
        Me._st1_8.AutoSize = False
        Me._st1_8.BackColor = System.Drawing.SystemColors.Window
        Me._st1_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_8.Location = New System.Drawing.Point(457, 232)
        Me._st1_8.MaxLength = 0
        Me._st1_8.Name = "_st1_8"
        Me._st1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_8.Size = New System.Drawing.Size(31, 21)
        Me._st1_8.TabIndex = 67
        Me._st1_8.Text = ""
        '
        '_st1_7
        '
        Me._st1_7.AcceptsReturn = True
        Me._st1_7.AutoSize = False
        Me._st1_7.BackColor = System.Drawing.SystemColors.Window
        Me._st1_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_7.Location = New System.Drawing.Point(457, 208)
        Me._st1_7.MaxLength = 0
        Me._st1_7.Name = "_st1_7"
        Me._st1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_7.Size = New System.Drawing.Size(31, 21)
        Me._st1_7.TabIndex = 66
        Me._st1_7.Text = ""
        '
        '_st1_6
        '
        Me._st1_6.AcceptsReturn = True
        Me._st1_6.AutoSize = False
        Me._st1_6.BackColor = System.Drawing.SystemColors.Window
        Me._st1_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_6.Location = New System.Drawing.Point(457, 185)
        Me._st1_6.MaxLength = 0
        Me._st1_6.Name = "_st1_6"
        Me._st1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_6.Size = New System.Drawing.Size(31, 20)
        Me._st1_6.TabIndex = 65
        Me._st1_6.Text = ""
        '
        '_st1_5
        '
        Me._st1_5.AcceptsReturn = True
        Me._st1_5.AutoSize = False
        Me._st1_5.BackColor = System.Drawing.SystemColors.Window
        Me._st1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_5.Location = New System.Drawing.Point(457, 388)
        Me._st1_5.MaxLength = 0
        Me._st1_5.Name = "_st1_5"
        Me._st1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_5.Size = New System.Drawing.Size(31, 21)
        Me._st1_5.TabIndex = 64
        Me._st1_5.Text = ""
        '
        '_st1_4
        '
        Me._st1_4.AcceptsReturn = True
        Me._st1_4.AutoSize = False
        Me._st1_4.BackColor = System.Drawing.SystemColors.Window
        Me._st1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_4.Location = New System.Drawing.Point(457, 350)
        Me._st1_4.MaxLength = 0
        Me._st1_4.Name = "_st1_4"
        Me._st1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_4.Size = New System.Drawing.Size(31, 21)
        Me._st1_4.TabIndex = 63
        Me._st1_4.Text = ""
        '
        '_st1_3
        '
        Me._st1_3.AcceptsReturn = True
        Me._st1_3.AutoSize = False
        Me._st1_3.BackColor = System.Drawing.SystemColors.Window
        Me._st1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_3.Location = New System.Drawing.Point(457, 295)
        Me._st1_3.MaxLength = 0
        Me._st1_3.Name = "_st1_3"
        Me._st1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_3.Size = New System.Drawing.Size(31, 20)
        Me._st1_3.TabIndex = 62
        Me._st1_3.Text = ""
        '
        '_st1_2
        '
        Me._st1_2.AcceptsReturn = True
        Me._st1_2.AutoSize = False
        Me._st1_2.BackColor = System.Drawing.SystemColors.Window
        Me._st1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_2.Location = New System.Drawing.Point(457, 427)
        Me._st1_2.MaxLength = 0
        Me._st1_2.Name = "_st1_2"
        Me._st1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_2.Size = New System.Drawing.Size(30, 21)
        Me._st1_2.TabIndex = 61
        Me._st1_2.Text = ""
        '
        '_st1_1
        '
        Me._st1_1.AcceptsReturn = True
        Me._st1_1.AutoSize = False
        Me._st1_1.BackColor = System.Drawing.SystemColors.Window
        Me._st1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_1.Location = New System.Drawing.Point(157, 381)
        Me._st1_1.MaxLength = 0
        Me._st1_1.Name = "_st1_1"
        Me._st1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_1.Size = New System.Drawing.Size(31, 21)
        Me._st1_1.TabIndex = 60
        Me._st1_1.Text = ""
        '
        '_st1_0
        '
        Me._st1_0.AcceptsReturn = True
        Me._st1_0.AutoSize = False
        Me._st1_0.BackColor = System.Drawing.SystemColors.Window
        Me._st1_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._st1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st1_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st1_0.Location = New System.Drawing.Point(157, 315)
        Me._st1_0.MaxLength = 0
        Me._st1_0.Name = "_st1_0"
        Me._st1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st1_0.Size = New System.Drawing.Size(31, 21)
        Me._st1_0.TabIndex = 59
        Me._st1_0.Text = ""
        '
        '_db_6
        '
        Me._db_6.AcceptsReturn = True
        Me._db_6.AutoSize = False
        Me._db_6.BackColor = System.Drawing.SystemColors.Window
        Me._db_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_6.Location = New System.Drawing.Point(127, 263)
        Me._db_6.MaxLength = 0
        Me._db_6.Name = "_db_6"
        Me._db_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_6.Size = New System.Drawing.Size(31, 21)
        Me._db_6.TabIndex = 28
        Me._db_6.Text = ""
        '
        '_db_5
        '
        Me._db_5.AcceptsReturn = True
        Me._db_5.AutoSize = False
        Me._db_5.BackColor = System.Drawing.SystemColors.Window
        Me._db_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_5.Location = New System.Drawing.Point(361, 256)
        Me._db_5.MaxLength = 0
        Me._db_5.Name = "_db_5"
        Me._db_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_5.Size = New System.Drawing.Size(31, 20)
        Me._db_5.TabIndex = 26
        Me._db_5.Text = ""
        '
        '_db_4
        '
        Me._db_4.AcceptsReturn = True
        Me._db_4.AutoSize = False
        Me._db_4.BackColor = System.Drawing.SystemColors.Window
        Me._db_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_4.Location = New System.Drawing.Point(361, 186)
        Me._db_4.MaxLength = 0
        Me._db_4.Name = "_db_4"
        Me._db_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_4.Size = New System.Drawing.Size(31, 21)
        Me._db_4.TabIndex = 24
        Me._db_4.Text = ""
        '
        '_db_3
        '
        Me._db_3.AcceptsReturn = True
        Me._db_3.AutoSize = False
        Me._db_3.BackColor = System.Drawing.SystemColors.Window
        Me._db_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_3.Location = New System.Drawing.Point(361, 221)
        Me._db_3.MaxLength = 0
        Me._db_3.Name = "_db_3"
        Me._db_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_3.Size = New System.Drawing.Size(31, 21)
        Me._db_3.TabIndex = 22
        Me._db_3.Text = ""
        '
        '_db_2
        '
        Me._db_2.AcceptsReturn = True
        Me._db_2.AutoSize = False
        Me._db_2.BackColor = System.Drawing.SystemColors.Window
        Me._db_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_2.Location = New System.Drawing.Point(127, 238)
        Me._db_2.MaxLength = 0
        Me._db_2.Name = "_db_2"
        Me._db_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_2.Size = New System.Drawing.Size(31, 21)
        Me._db_2.TabIndex = 20
        Me._db_2.Text = ""
        '
        '_db_1
        '
        Me._db_1.AcceptsReturn = True
        Me._db_1.AutoSize = False
        Me._db_1.BackColor = System.Drawing.SystemColors.Window
        Me._db_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_1.Location = New System.Drawing.Point(127, 215)
        Me._db_1.MaxLength = 0
        Me._db_1.Name = "_db_1"
        Me._db_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_1.Size = New System.Drawing.Size(31, 21)
        Me._db_1.TabIndex = 18
        Me._db_1.Text = ""
        '
        '_db_0
        '
        Me._db_0.AcceptsReturn = True
        Me._db_0.AutoSize = False
        Me._db_0.BackColor = System.Drawing.SystemColors.Window
        Me._db_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._db_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._db_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._db_0.Location = New System.Drawing.Point(127, 191)
        Me._db_0.MaxLength = 0
        Me._db_0.Name = "_db_0"
        Me._db_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._db_0.Size = New System.Drawing.Size(31, 20)
        Me._db_0.TabIndex = 16
        Me._db_0.Text = ""
        '
        '_am_6
        '
        Me._am_6.AcceptsReturn = True
        Me._am_6.AutoSize = False
        Me._am_6.BackColor = System.Drawing.SystemColors.Window
        Me._am_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_6.Location = New System.Drawing.Point(348, 114)
        Me._am_6.MaxLength = 0
        Me._am_6.Name = "_am_6"
        Me._am_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_6.Size = New System.Drawing.Size(28, 21)
        Me._am_6.TabIndex = 14
        Me._am_6.Text = ""
        '
        '_am_5
        '
        Me._am_5.AcceptsReturn = True
        Me._am_5.AutoSize = False
        Me._am_5.BackColor = System.Drawing.SystemColors.Window
        Me._am_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_5.Location = New System.Drawing.Point(315, 114)
        Me._am_5.MaxLength = 0
        Me._am_5.Name = "_am_5"
        Me._am_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_5.Size = New System.Drawing.Size(27, 21)
        Me._am_5.TabIndex = 13
        Me._am_5.Text = ""
        '
        '_am_4
        '
        Me._am_4.AcceptsReturn = True
        Me._am_4.AutoSize = False
        Me._am_4.BackColor = System.Drawing.SystemColors.Window
        Me._am_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_4.Location = New System.Drawing.Point(282, 114)
        Me._am_4.MaxLength = 0
        Me._am_4.Name = "_am_4"
        Me._am_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_4.Size = New System.Drawing.Size(27, 21)
        Me._am_4.TabIndex = 12
        Me._am_4.Text = ""
        '
        '_am_3
        '
        Me._am_3.AcceptsReturn = True
        Me._am_3.AutoSize = False
        Me._am_3.BackColor = System.Drawing.SystemColors.Window
        Me._am_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_3.Location = New System.Drawing.Point(248, 114)
        Me._am_3.MaxLength = 0
        Me._am_3.Name = "_am_3"
        Me._am_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_3.Size = New System.Drawing.Size(28, 21)
        Me._am_3.TabIndex = 11
        Me._am_3.Text = ""
        '
        '_am_2
        '
        Me._am_2.AcceptsReturn = True
        Me._am_2.AutoSize = False
        Me._am_2.BackColor = System.Drawing.SystemColors.Window
        Me._am_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_2.Location = New System.Drawing.Point(215, 114)
        Me._am_2.MaxLength = 0
        Me._am_2.Name = "_am_2"
        Me._am_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_2.Size = New System.Drawing.Size(27, 21)
        Me._am_2.TabIndex = 10
        Me._am_2.Text = ""
        '
        '_am_1
        '
        Me._am_1.AcceptsReturn = True
        Me._am_1.AutoSize = False
        Me._am_1.BackColor = System.Drawing.SystemColors.Window
        Me._am_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_1.Location = New System.Drawing.Point(182, 114)
        Me._am_1.MaxLength = 0
        Me._am_1.Name = "_am_1"
        Me._am_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_1.Size = New System.Drawing.Size(27, 21)
        Me._am_1.TabIndex = 4
        Me._am_1.Text = ""
        '
        '_am_0
        '
        Me._am_0.AcceptsReturn = True
        Me._am_0.AutoSize = False
        Me._am_0.BackColor = System.Drawing.SystemColors.Window
        Me._am_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._am_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._am_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._am_0.Location = New System.Drawing.Point(148, 114)
        Me._am_0.MaxLength = 0
        Me._am_0.Name = "_am_0"
        Me._am_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._am_0.Size = New System.Drawing.Size(28, 21)
        Me._am_0.TabIndex = 2
        Me._am_0.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(8, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(482, 70)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Enter number of  atom and/or group(s) which represent the compound.  Click the Ok" & _
            "ay Button when completed. See Viscosity in the Help Section for furtherinformati" & _
            "on and an example."
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(15, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(156, 30)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Structures :"
        '
        'Line24
        '
        Me.Line24.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line24.Location = New System.Drawing.Point(7, 467)
        Me.Line24.Name = "Line24"
        Me.Line24.Size = New System.Drawing.Size(495, 1)
        Me.Line24.TabIndex = 72
        '
        'Line23
        '
        Me.Line23.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line23.Location = New System.Drawing.Point(7, 143)
        Me.Line23.Name = "Line23"
        Me.Line23.Size = New System.Drawing.Size(492, 1)
        Me.Line23.TabIndex = 73
        '
        '_st_29
        '
        Me._st_29.BackColor = System.Drawing.SystemColors.Window
        Me._st_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_29.Location = New System.Drawing.Point(402, 360)
        Me._st_29.Name = "_st_29"
        Me._st_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_29.Size = New System.Drawing.Size(11, 15)
        Me._st_29.TabIndex = 58
        Me._st_29.Text = "2"
        Me._st_29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_28
        '
        Me._st_28.BackColor = System.Drawing.SystemColors.Window
        Me._st_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_28.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_28.Location = New System.Drawing.Point(437, 263)
        Me._st_28.Name = "_st_28"
        Me._st_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_28.Size = New System.Drawing.Size(11, 16)
        Me._st_28.TabIndex = 57
        Me._st_28.Text = "2"
        Me._st_28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line22
        '
        Me.Line22.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line22.Location = New System.Drawing.Point(357, 399)
        Me.Line22.Name = "Line22"
        Me.Line22.Size = New System.Drawing.Size(27, 1)
        Me.Line22.TabIndex = 74
        '
        'Line21
        '
        Me.Line21.BackColor = System.Drawing.Color.Red
        Me.Line21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line21.ForeColor = System.Drawing.Color.Black
        Me.Line21.Location = New System.Drawing.Point(304, 406)
        Me.Line21.Name = "Line21"
        Me.Line21.Size = New System.Drawing.Size(30, 10)
        Me.Line21.TabIndex = 75
        Me.Line21.Text = "Line21"
        '
        'Line20
        '
        Me.Line20.BackColor = System.Drawing.Color.Red
        Me.Line20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line20.ForeColor = System.Drawing.Color.Black
        Me.Line20.Location = New System.Drawing.Point(302, 385)
        Me.Line20.Name = "Line20"
        Me.Line20.Size = New System.Drawing.Size(34, 7)
        Me.Line20.TabIndex = 76
        Me.Line20.Text = "Line20"
        '
        'Line19
        '
        Me.Line19.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line19.Location = New System.Drawing.Point(407, 358)
        Me.Line19.Name = "Line19"
        Me.Line19.Size = New System.Drawing.Size(17, 1)
        Me.Line19.TabIndex = 77
        '
        'Line18
        '
        Me.Line18.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line18.Location = New System.Drawing.Point(361, 358)
        Me.Line18.Name = "Line18"
        Me.Line18.Size = New System.Drawing.Size(20, 1)
        Me.Line18.TabIndex = 78
        '
        'Line17
        '
        Me.Line17.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line17.Location = New System.Drawing.Point(307, 360)
        Me.Line17.Name = "Line17"
        Me.Line17.Size = New System.Drawing.Size(27, 1)
        Me.Line17.TabIndex = 79
        '
        'Line16
        '
        Me.Line16.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line16.Location = New System.Drawing.Point(307, 354)
        Me.Line16.Name = "Line16"
        Me.Line16.Size = New System.Drawing.Size(27, 1)
        Me.Line16.TabIndex = 80
        '
        'Line15
        '
        Me.Line15.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line15.Location = New System.Drawing.Point(257, 355)
        Me.Line15.Name = "Line15"
        Me.Line15.Size = New System.Drawing.Size(20, 1)
        Me.Line15.TabIndex = 81
        '
        'Line14
        '
        Me.Line14.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line14.Location = New System.Drawing.Point(341, 306)
        Me.Line14.Name = "Line14"
        Me.Line14.Size = New System.Drawing.Size(1, 14)
        Me.Line14.TabIndex = 82
        '
        'Line13
        '
        Me.Line13.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line13.Location = New System.Drawing.Point(337, 306)
        Me.Line13.Name = "Line13"
        Me.Line13.Size = New System.Drawing.Size(1, 14)
        Me.Line13.TabIndex = 83
        '
        'Line12
        '
        Me.Line12.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line12.Location = New System.Drawing.Point(348, 295)
        Me.Line12.Name = "Line12"
        Me.Line12.Size = New System.Drawing.Size(24, 1)
        Me.Line12.TabIndex = 84
        '
        'Line11
        '
        Me.Line11.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line11.Location = New System.Drawing.Point(311, 295)
        Me.Line11.Name = "Line11"
        Me.Line11.Size = New System.Drawing.Size(16, 1)
        Me.Line11.TabIndex = 85
        '
        '_st_27
        '
        Me._st_27.BackColor = System.Drawing.SystemColors.Window
        Me._st_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_27.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_27.Location = New System.Drawing.Point(407, 256)
        Me._st_27.Name = "_st_27"
        Me._st_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_27.Size = New System.Drawing.Size(40, 15)
        Me._st_27.TabIndex = 56
        Me._st_27.Text = "NO"
        Me._st_27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_26
        '
        Me._st_26.BackColor = System.Drawing.SystemColors.Window
        Me._st_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_26.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_26.Location = New System.Drawing.Point(407, 232)
        Me._st_26.Name = "_st_26"
        Me._st_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_26.Size = New System.Drawing.Size(40, 16)
        Me._st_26.TabIndex = 55
        Me._st_26.Text = "COOH"
        Me._st_26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_25
        '
        Me._st_25.BackColor = System.Drawing.SystemColors.Window
        Me._st_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_25.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_25.Location = New System.Drawing.Point(407, 211)
        Me._st_25.Name = "_st_25"
        Me._st_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_25.Size = New System.Drawing.Size(35, 16)
        Me._st_25.TabIndex = 54
        Me._st_25.Text = "COO"
        Me._st_25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_24
        '
        Me._st_24.BackColor = System.Drawing.SystemColors.Window
        Me._st_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_24.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_24.Location = New System.Drawing.Point(407, 186)
        Me._st_24.Name = "_st_24"
        Me._st_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_24.Size = New System.Drawing.Size(35, 16)
        Me._st_24.TabIndex = 53
        Me._st_24.Text = "OH"
        Me._st_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_23
        '
        Me._st_23.BackColor = System.Drawing.SystemColors.Window
        Me._st_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_23.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_23.Location = New System.Drawing.Point(387, 393)
        Me._st_23.Name = "_st_23"
        Me._st_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_23.Size = New System.Drawing.Size(19, 15)
        Me._st_23.TabIndex = 52
        Me._st_23.Text = "X"
        Me._st_23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_22
        '
        Me._st_22.BackColor = System.Drawing.SystemColors.Window
        Me._st_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_22.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_22.Location = New System.Drawing.Point(337, 393)
        Me._st_22.Name = "_st_22"
        Me._st_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_22.Size = New System.Drawing.Size(19, 15)
        Me._st_22.TabIndex = 51
        Me._st_22.Text = "CH"
        Me._st_22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_21
        '
        Me._st_21.BackColor = System.Drawing.SystemColors.Window
        Me._st_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_21.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_21.Location = New System.Drawing.Point(286, 410)
        Me._st_21.Name = "_st_21"
        Me._st_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_21.Size = New System.Drawing.Size(18, 16)
        Me._st_21.TabIndex = 50
        Me._st_21.Text = "R"
        Me._st_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_20
        '
        Me._st_20.BackColor = System.Drawing.SystemColors.Window
        Me._st_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_20.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_20.Location = New System.Drawing.Point(286, 377)
        Me._st_20.Name = "_st_20"
        Me._st_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_20.Size = New System.Drawing.Size(18, 16)
        Me._st_20.TabIndex = 49
        Me._st_20.Text = "R"
        Me._st_20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_19
        '
        Me._st_19.BackColor = System.Drawing.SystemColors.Window
        Me._st_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_19.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_19.Location = New System.Drawing.Point(427, 350)
        Me._st_19.Name = "_st_19"
        Me._st_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_19.Size = New System.Drawing.Size(19, 16)
        Me._st_19.TabIndex = 48
        Me._st_19.Text = "X"
        Me._st_19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_18
        '
        Me._st_18.BackColor = System.Drawing.SystemColors.Window
        Me._st_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_18.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_18.Location = New System.Drawing.Point(386, 350)
        Me._st_18.Name = "_st_18"
        Me._st_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_18.Size = New System.Drawing.Size(21, 16)
        Me._st_18.TabIndex = 47
        Me._st_18.Text = "CH"
        Me._st_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_17
        '
        Me._st_17.BackColor = System.Drawing.SystemColors.Window
        Me._st_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_17.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_17.Location = New System.Drawing.Point(337, 350)
        Me._st_17.Name = "_st_17"
        Me._st_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_17.Size = New System.Drawing.Size(21, 16)
        Me._st_17.TabIndex = 46
        Me._st_17.Text = "CH"
        Me._st_17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_16
        '
        Me._st_16.BackColor = System.Drawing.SystemColors.Window
        Me._st_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_16.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_16.Location = New System.Drawing.Point(282, 350)
        Me._st_16.Name = "_st_16"
        Me._st_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_16.Size = New System.Drawing.Size(24, 16)
        Me._st_16.TabIndex = 45
        Me._st_16.Text = "CH"
        Me._st_16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_15
        '
        Me._st_15.BackColor = System.Drawing.SystemColors.Window
        Me._st_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_15.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_15.Location = New System.Drawing.Point(332, 319)
        Me._st_15.Name = "_st_15"
        Me._st_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_15.Size = New System.Drawing.Size(18, 16)
        Me._st_15.TabIndex = 44
        Me._st_15.Text = "O"
        Me._st_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_14
        '
        Me._st_14.BackColor = System.Drawing.SystemColors.Window
        Me._st_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_14.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_14.Location = New System.Drawing.Point(374, 289)
        Me._st_14.Name = "_st_14"
        Me._st_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_14.Size = New System.Drawing.Size(18, 15)
        Me._st_14.TabIndex = 43
        Me._st_14.Text = "R"
        Me._st_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_13
        '
        Me._st_13.BackColor = System.Drawing.SystemColors.Window
        Me._st_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_13.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_13.Location = New System.Drawing.Point(332, 289)
        Me._st_13.Name = "_st_13"
        Me._st_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_13.Size = New System.Drawing.Size(18, 15)
        Me._st_13.TabIndex = 42
        Me._st_13.Text = "C"
        Me._st_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_12
        '
        Me._st_12.BackColor = System.Drawing.SystemColors.Window
        Me._st_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_12.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_12.Location = New System.Drawing.Point(291, 289)
        Me._st_12.Name = "_st_12"
        Me._st_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_12.Size = New System.Drawing.Size(18, 15)
        Me._st_12.TabIndex = 41
        Me._st_12.Text = "H"
        Me._st_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line10
        '
        Me.Line10.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line10.Location = New System.Drawing.Point(311, 437)
        Me.Line10.Name = "Line10"
        Me.Line10.Size = New System.Drawing.Size(10, 1)
        Me.Line10.TabIndex = 86
        '
        'Line9
        '
        Me.Line9.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line9.Location = New System.Drawing.Point(271, 437)
        Me.Line9.Name = "Line9"
        Me.Line9.Size = New System.Drawing.Size(10, 1)
        Me.Line9.TabIndex = 87
        '
        '_st_11
        '
        Me._st_11.BackColor = System.Drawing.SystemColors.Window
        Me._st_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_11.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_11.Location = New System.Drawing.Point(304, 437)
        Me._st_11.Name = "_st_11"
        Me._st_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_11.Size = New System.Drawing.Size(11, 15)
        Me._st_11.TabIndex = 40
        Me._st_11.Text = "2"
        Me._st_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_10
        '
        Me._st_10.BackColor = System.Drawing.SystemColors.Window
        Me._st_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_10.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_10.Location = New System.Drawing.Point(286, 429)
        Me._st_10.Name = "_st_10"
        Me._st_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_10.Size = New System.Drawing.Size(24, 16)
        Me._st_10.TabIndex = 39
        Me._st_10.Text = "CH"
        Me._st_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line8
        '
        Me.Line8.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line8.Location = New System.Drawing.Point(77, 402)
        Me.Line8.Name = "Line8"
        Me.Line8.Size = New System.Drawing.Size(1, 17)
        Me.Line8.TabIndex = 88
        '
        'Line7
        '
        Me.Line7.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line7.Location = New System.Drawing.Point(86, 393)
        Me.Line7.Name = "Line7"
        Me.Line7.Size = New System.Drawing.Size(23, 1)
        Me.Line7.TabIndex = 89
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line6.Location = New System.Drawing.Point(77, 364)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(1, 17)
        Me.Line6.TabIndex = 90
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line5.Location = New System.Drawing.Point(52, 393)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(14, 1)
        Me.Line5.TabIndex = 91
        '
        '_st_9
        '
        Me._st_9.BackColor = System.Drawing.SystemColors.Window
        Me._st_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_9.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_9.Location = New System.Drawing.Point(69, 419)
        Me._st_9.Name = "_st_9"
        Me._st_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_9.Size = New System.Drawing.Size(18, 16)
        Me._st_9.TabIndex = 38
        Me._st_9.Text = "R"
        Me._st_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_8
        '
        Me._st_8.BackColor = System.Drawing.SystemColors.Window
        Me._st_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_8.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_8.Location = New System.Drawing.Point(107, 385)
        Me._st_8.Name = "_st_8"
        Me._st_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_8.Size = New System.Drawing.Size(19, 15)
        Me._st_8.TabIndex = 37
        Me._st_8.Text = "R"
        Me._st_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_7
        '
        Me._st_7.BackColor = System.Drawing.SystemColors.Window
        Me._st_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_7.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_7.Location = New System.Drawing.Point(32, 385)
        Me._st_7.Name = "_st_7"
        Me._st_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_7.Size = New System.Drawing.Size(18, 15)
        Me._st_7.TabIndex = 36
        Me._st_7.Text = "R"
        Me._st_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_6
        '
        Me._st_6.BackColor = System.Drawing.SystemColors.Window
        Me._st_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_6.Location = New System.Drawing.Point(69, 385)
        Me._st_6.Name = "_st_6"
        Me._st_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_6.Size = New System.Drawing.Size(18, 15)
        Me._st_6.TabIndex = 35
        Me._st_6.Text = "C"
        Me._st_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_5
        '
        Me._st_5.BackColor = System.Drawing.SystemColors.Window
        Me._st_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_5.Location = New System.Drawing.Point(69, 350)
        Me._st_5.Name = "_st_5"
        Me._st_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_5.Size = New System.Drawing.Size(18, 16)
        Me._st_5.TabIndex = 34
        Me._st_5.Text = "R"
        Me._st_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.Color.Red
        Me.Line4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.Location = New System.Drawing.Point(111, 329)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(13, 7)
        Me.Line4.TabIndex = 92
        Me.Line4.Text = "Line4"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.Color.Red
        Me.Line3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.Location = New System.Drawing.Point(111, 308)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(13, 7)
        Me.Line3.TabIndex = 93
        Me.Line3.Text = "Line3"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Red
        Me.Line2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.Location = New System.Drawing.Point(37, 329)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(14, 7)
        Me.Line2.TabIndex = 94
        Me.Line2.Text = "Line2"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.Color.Red
        Me.Line1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.Location = New System.Drawing.Point(37, 308)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(14, 7)
        Me.Line1.TabIndex = 95
        Me.Line1.Text = "Line1"
        '
        '_st_4
        '
        Me._st_4.BackColor = System.Drawing.SystemColors.Window
        Me._st_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_4.Location = New System.Drawing.Point(52, 315)
        Me._st_4.Name = "_st_4"
        Me._st_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_4.Size = New System.Drawing.Size(61, 16)
        Me._st_4.TabIndex = 33
        Me._st_4.Text = "CH - CH"
        Me._st_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_3
        '
        Me._st_3.BackColor = System.Drawing.SystemColors.Window
        Me._st_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_3.Location = New System.Drawing.Point(127, 336)
        Me._st_3.Name = "_st_3"
        Me._st_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_3.Size = New System.Drawing.Size(19, 16)
        Me._st_3.TabIndex = 32
        Me._st_3.Text = "R"
        Me._st_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_2
        '
        Me._st_2.BackColor = System.Drawing.SystemColors.Window
        Me._st_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_2.Location = New System.Drawing.Point(127, 295)
        Me._st_2.Name = "_st_2"
        Me._st_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_2.Size = New System.Drawing.Size(19, 15)
        Me._st_2.TabIndex = 31
        Me._st_2.Text = "R"
        Me._st_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_1
        '
        Me._st_1.BackColor = System.Drawing.SystemColors.Window
        Me._st_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_1.Location = New System.Drawing.Point(19, 333)
        Me._st_1.Name = "_st_1"
        Me._st_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_1.Size = New System.Drawing.Size(18, 15)
        Me._st_1.TabIndex = 30
        Me._st_1.Text = "R"
        Me._st_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_st_0
        '
        Me._st_0.BackColor = System.Drawing.SystemColors.Window
        Me._st_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._st_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._st_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._st_0.Location = New System.Drawing.Point(19, 295)
        Me._st_0.Name = "_st_0"
        Me._st_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._st_0.Size = New System.Drawing.Size(18, 15)
        Me._st_0.TabIndex = 29
        Me._st_0.Text = "R"
        Me._st_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.Color.Blue
        Me._Label3_6.Location = New System.Drawing.Point(15, 263)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(112, 21)
        Me._Label3_6.TabIndex = 27
        Me._Label3_6.Text = "Meta position"
        Me._Label3_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.Color.Blue
        Me._Label3_5.Location = New System.Drawing.Point(169, 254)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(191, 29)
        Me._Label3_5.TabIndex = 25
        Me._Label3_5.Text = "Otho or Para position of side group"
        Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.Color.Blue
        Me._Label3_4.Location = New System.Drawing.Point(169, 186)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(190, 29)
        Me._Label3_4.TabIndex = 23
        Me._Label3_4.Text = "Molecular weight >16 of side group"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.Color.Blue
        Me._Label3_3.Location = New System.Drawing.Point(169, 219)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(191, 29)
        Me._Label3_3.TabIndex = 21
        Me._Label3_3.Text = "Molecular weight <17 of side group"
        Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.Color.Blue
        Me._Label3_2.Location = New System.Drawing.Point(15, 241)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(112, 21)
        Me._Label3_2.TabIndex = 19
        Me._Label3_2.Text = "Six-member ring"
        Me._Label3_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.Color.Blue
        Me._Label3_1.Location = New System.Drawing.Point(15, 219)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(112, 19)
        Me._Label3_1.TabIndex = 17
        Me._Label3_1.Text = "Five-member ring"
        Me._Label3_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.SystemColors.Window
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Blue
        Me._Label3_0.Location = New System.Drawing.Point(15, 191)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(112, 21)
        Me._Label3_0.TabIndex = 15
        Me._Label3_0.Text = "Double Bond :"
        Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_6
        '
        Me._al_6.BackColor = System.Drawing.SystemColors.Window
        Me._al_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_6.Location = New System.Drawing.Point(348, 94)
        Me._al_6.Name = "_al_6"
        Me._al_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_6.Size = New System.Drawing.Size(28, 15)
        Me._al_6.TabIndex = 9
        Me._al_6.Text = "I"
        Me._al_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_5
        '
        Me._al_5.BackColor = System.Drawing.SystemColors.Window
        Me._al_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_5.Location = New System.Drawing.Point(316, 94)
        Me._al_5.Name = "_al_5"
        Me._al_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_5.Size = New System.Drawing.Size(27, 15)
        Me._al_5.TabIndex = 8
        Me._al_5.Text = "Br"
        Me._al_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_4
        '
        Me._al_4.BackColor = System.Drawing.SystemColors.Window
        Me._al_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_4.Location = New System.Drawing.Point(282, 94)
        Me._al_4.Name = "_al_4"
        Me._al_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_4.Size = New System.Drawing.Size(27, 15)
        Me._al_4.TabIndex = 7
        Me._al_4.Text = "CI"
        Me._al_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_3
        '
        Me._al_3.BackColor = System.Drawing.SystemColors.Window
        Me._al_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_3.Location = New System.Drawing.Point(248, 94)
        Me._al_3.Name = "_al_3"
        Me._al_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_3.Size = New System.Drawing.Size(28, 15)
        Me._al_3.TabIndex = 6
        Me._al_3.Text = "N"
        Me._al_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_2
        '
        Me._al_2.BackColor = System.Drawing.SystemColors.Window
        Me._al_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_2.Location = New System.Drawing.Point(215, 94)
        Me._al_2.Name = "_al_2"
        Me._al_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_2.Size = New System.Drawing.Size(27, 15)
        Me._al_2.TabIndex = 5
        Me._al_2.Text = "C"
        Me._al_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_1
        '
        Me._al_1.BackColor = System.Drawing.SystemColors.Window
        Me._al_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_1.Location = New System.Drawing.Point(182, 94)
        Me._al_1.Name = "_al_1"
        Me._al_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_1.Size = New System.Drawing.Size(27, 15)
        Me._al_1.TabIndex = 3
        Me._al_1.Text = "O"
        Me._al_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_al_0
        '
        Me._al_0.BackColor = System.Drawing.SystemColors.Window
        Me._al_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._al_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._al_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._al_0.Location = New System.Drawing.Point(147, 94)
        Me._al_0.Name = "_al_0"
        Me._al_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._al_0.Size = New System.Drawing.Size(28, 16)
        Me._al_0.TabIndex = 1
        Me._al_0.Text = "H"
        Me._al_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(23, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(95, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Atoms :"
        '
        'viscal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(506, 511)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._st1_9)
        Me.Controls.Add(Me._st1_8)
        Me.Controls.Add(Me._st1_7)
        Me.Controls.Add(Me._st1_6)
        Me.Controls.Add(Me._st1_5)
        Me.Controls.Add(Me._st1_4)
        Me.Controls.Add(Me._st1_3)
        Me.Controls.Add(Me._st1_2)
        Me.Controls.Add(Me._st1_1)
        Me.Controls.Add(Me._st1_0)
        Me.Controls.Add(Me._db_6)
        Me.Controls.Add(Me._db_5)
        Me.Controls.Add(Me._db_4)
        Me.Controls.Add(Me._db_3)
        Me.Controls.Add(Me._db_2)
        Me.Controls.Add(Me._db_1)
        Me.Controls.Add(Me._db_0)
        Me.Controls.Add(Me._am_6)
        Me.Controls.Add(Me._am_5)
        Me.Controls.Add(Me._am_4)
        Me.Controls.Add(Me._am_3)
        Me.Controls.Add(Me._am_2)
        Me.Controls.Add(Me._am_1)
        Me.Controls.Add(Me._am_0)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Line24)
        Me.Controls.Add(Me.Line23)
        Me.Controls.Add(Me._st_29)
        Me.Controls.Add(Me._st_28)
        Me.Controls.Add(Me.Line22)
        Me.Controls.Add(Me.Line21)
        Me.Controls.Add(Me.Line20)
        Me.Controls.Add(Me.Line19)
        Me.Controls.Add(Me.Line18)
        Me.Controls.Add(Me.Line17)
        Me.Controls.Add(Me.Line16)
        Me.Controls.Add(Me.Line15)
        Me.Controls.Add(Me.Line14)
        Me.Controls.Add(Me.Line13)
        Me.Controls.Add(Me.Line12)
        Me.Controls.Add(Me.Line11)
        Me.Controls.Add(Me._st_27)
        Me.Controls.Add(Me._st_26)
        Me.Controls.Add(Me._st_25)
        Me.Controls.Add(Me._st_24)
        Me.Controls.Add(Me._st_23)
        Me.Controls.Add(Me._st_22)
        Me.Controls.Add(Me._st_21)
        Me.Controls.Add(Me._st_20)
        Me.Controls.Add(Me._st_19)
        Me.Controls.Add(Me._st_18)
        Me.Controls.Add(Me._st_17)
        Me.Controls.Add(Me._st_16)
        Me.Controls.Add(Me._st_15)
        Me.Controls.Add(Me._st_14)
        Me.Controls.Add(Me._st_13)
        Me.Controls.Add(Me._st_12)
        Me.Controls.Add(Me.Line10)
        Me.Controls.Add(Me.Line9)
        Me.Controls.Add(Me._st_11)
        Me.Controls.Add(Me._st_10)
        Me.Controls.Add(Me.Line8)
        Me.Controls.Add(Me.Line7)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me._st_9)
        Me.Controls.Add(Me._st_8)
        Me.Controls.Add(Me._st_7)
        Me.Controls.Add(Me._st_6)
        Me.Controls.Add(Me._st_5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me._st_4)
        Me.Controls.Add(Me._st_3)
        Me.Controls.Add(Me._st_2)
        Me.Controls.Add(Me._st_1)
        Me.Controls.Add(Me._st_0)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me._Label3_5)
        Me.Controls.Add(Me._Label3_4)
        Me.Controls.Add(Me._Label3_3)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._al_6)
        Me.Controls.Add(Me._al_5)
        Me.Controls.Add(Me._al_4)
        Me.Controls.Add(Me._al_3)
        Me.Controls.Add(Me._al_2)
        Me.Controls.Add(Me._al_1)
        Me.Controls.Add(Me._al_0)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(123, 88)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "viscal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Viscosity Estimates, Liquids                "
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
