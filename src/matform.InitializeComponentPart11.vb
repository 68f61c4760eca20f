Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class matform
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(matform))
        Me._mans_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._mans_9.Size = New System.Drawing.Size(155, 15)
        Me._mans_9.TabIndex = 249
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(8, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(111, 28)
        Me.Label9.TabIndex = 248
        Me.Label9.Text = "1 . Select Column :"
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(13, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(160, 55)
        Me.Label10.TabIndex = 247
        Me.Label10.Text = "2. Select the Operation to preform."
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(15, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(149, 44)
        Me.Label11.TabIndex = 246
        Me.Label11.Text = "3. Click the Apply button to preform the Operation."
        Me.Label11.Visible = False
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(314, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(235, 28)
        Me.Label12.TabIndex = 245
        Me.Label12.Text = "Resulting Matrix Column :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(8, 264)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(168, 48)
        Me.Frame8.TabIndex = 239
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Inverse"
        Me.Frame8.Visible = False
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(matsq)
        Me.Frame3.Controls.Add(matset)
        Me.Frame3.Controls.Add(mat_reset)
        Me.Frame3.Controls.Add(Label1)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.Color.Red
        Me.Frame3.Location = New System.Drawing.Point(10, 29)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(486, 52)
        Me.Frame3.TabIndex = 8
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Matrix Type"
        Me.matsq.AcceptsReturn = True
        Me.matsq.AutoSize = False
        Me.matsq.BackColor = System.Drawing.SystemColors.Window
        Me.matsq.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.matsq.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matsq.ForeColor = System.Drawing.SystemColors.WindowText
        Me.matsq.Location = New System.Drawing.Point(268, 19)
        Me.matsq.MaxLength = 0
        Me.matsq.Name = "matsq"
        Me.matsq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.matsq.Size = New System.Drawing.Size(26, 21)
        Me.matsq.TabIndex = 0
        Me.matsq.Text = "2"
        Me.matset.BackColor = System.Drawing.SystemColors.Control
        Me.matset.Cursor = System.Windows.Forms.Cursors.Default
        Me.matset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.matset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.matset.Location = New System.Drawing.Point(330, 17)
        Me.matset.Name = "matset"
        Me.matset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.matset.Size = New System.Drawing.Size(80, 28)
        Me.matset.TabIndex = 1
        Me.matset.Text = "&Okay"
        Me.mat_reset.BackColor = System.Drawing.SystemColors.Control
        Me.mat_reset.Cursor = System.Windows.Forms.Cursors.Default
        Me.mat_reset.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mat_reset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.mat_reset.Location = New System.Drawing.Point(413, 17)
        Me.mat_reset.Name = "mat_reset"
        Me.mat_reset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mat_reset.Size = New System.Drawing.Size(65, 28)
        Me.mat_reset.TabIndex = 2
        Me.mat_reset.Text = "&Reset"
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(254, 22)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Enter Square Matrix Dimensions (2-10)"
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(cmdmat2)
        Me.Frame9.Controls.Add(cmdopermat)
        Me.Frame9.Controls.Add(cmdsolmat)
        Me.Frame9.Controls.Add(cmdmat1)
        Me.Frame9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.Red
        Me.Frame9.Location = New System.Drawing.Point(10, 114)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(432, 48)
        Me.Frame9.TabIndex = 7
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Matix Selection and Operation buttons"
        Me.cmdmat2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdmat2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdmat2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdmat2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdmat2.Location = New System.Drawing.Point(96, 22)
        Me.cmdmat2.Name = "cmdmat2"
        Me.cmdmat2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdmat2.Size = New System.Drawing.Size(80, 24)
        Me.cmdmat2.TabIndex = 4
        Me.cmdmat2.Text = "M&atrix2"
        Me.cmdopermat.BackColor = System.Drawing.SystemColors.Control
        Me.cmdopermat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdopermat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdopermat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdopermat.Location = New System.Drawing.Point(192, 21)
        Me.cmdopermat.Name = "cmdopermat"
        Me.cmdopermat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdopermat.Size = New System.Drawing.Size(100, 25)
        Me.cmdopermat.TabIndex = 5
        Me.cmdopermat.Text = "&Operation Matix"
        Me.cmdsolmat.BackColor = System.Drawing.SystemColors.Control
        Me.cmdsolmat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdsolmat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsolmat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdsolmat.Location = New System.Drawing.Point(314, 23)
        Me.cmdsolmat.Name = "cmdsolmat"
        Me.cmdsolmat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdsolmat.Size = New System.Drawing.Size(109, 23)
        Me.cmdsolmat.TabIndex = 6
        Me.cmdsolmat.Text = "&Solution Matrix"
        Me.cmdmat1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdmat1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdmat1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdmat1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdmat1.Location = New System.Drawing.Point(8, 22)
        Me.cmdmat1.Name = "cmdmat1"
        Me.cmdmat1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdmat1.Size = New System.Drawing.Size(72, 24)
        Me.cmdmat1.TabIndex = 3
        Me.cmdmat1.Text = "&Matrix 1"
        Me._Label13_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_1.ForeColor = System.Drawing.Color.Blue
        Me.Label13.SetIndex(Me._Label13_1, CType(1, Short))
        Me._Label13_1.Location = New System.Drawing.Point(10, 80)
        Me._Label13_1.Name = "_Label13_1"
        Me._Label13_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_1.Size = New System.Drawing.Size(583, 32)
        Me._Label13_1.TabIndex = 418
        Me._Label13_1.Text = "Step 2 Enter Details of the Matrices and perform operations to produced the resul" & _
        "tant Matrix. Use the Buttons below to switch between matrices."
        Me._Label13_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label13_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label13_0.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label13_0.ForeColor = System.Drawing.Color.Blue
        Me.Label13.SetIndex(Me._Label13_0, CType(0, Short))
        Me._Label13_0.Location = New System.Drawing.Point(11, 0)
        Me._Label13_0.Name = "_Label13_0"
        Me._Label13_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label13_0.Size = New System.Drawing.Size(583, 29)
        Me._Label13_0.TabIndex = 417
        Me._Label13_0.Text = "Step 1  Enter the dimensions of a square Matrix :"
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(818, 600)
        Me.Controls.Add(mdo)
        Me.Controls.Add(Frame2)
        Me.Controls.Add(Frame3)
        Me.Controls.Add(Frame9)
        Me.Controls.Add(_Label13_1)
        Me.Controls.Add(_Label13_0)
        Me.Controls.Add(_Frame1_0)
        Me.Controls.Add(Frame4)
        Me.Controls.Add(_Frame1_1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(268, 60)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "matform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrices"
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me._Frame1_0.ResumeLayout(False)
        Me._Frame1_1.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        CType(Me.Frame1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.La9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lal5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lal6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lal7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Lal8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.smat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.x11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
