Option Strict Off
Option Explicit On
Partial Class gasdiff
#Region "Windows Form Designer generated code "
	Private Sub InitializeComponent()
		Me.Label5 = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.Label5.Location = New System.Drawing.Point(5, 8)
		Me.Label5.Size = New System.Drawing.Size(530, 36)
		Me.Label5.Text = "Enter the number of each atom, structure or molecule in the compound. Click the ""Okay"" button to confirm when completed."
		Me.Controls.Add(Me.Label5)
		' A caption and a count box per volume, ten to a column.
		Dim i As Integer
		For i = 0 To caption.Length - 1
			Dim lab As New System.Windows.Forms.Label
			lab.Text = caption(i)
			lab.Font = Me.Label5.Font
			lab.Location = New System.Drawing.Point(12 + (i \ 10) * 180, 56 + (i Mod 10) * 30)
			lab.Size = New System.Drawing.Size(100, 24)
			_gas_v(i) = New System.Windows.Forms.TextBox
			_gas_v(i).Name = "_gas_v_" & i
			_gas_v(i).Location = New System.Drawing.Point(116 + (i \ 10) * 180, 54 + (i Mod 10) * 30)
			_gas_v(i).Size = New System.Drawing.Size(40, 24)
			_gas_v(i).TabIndex = i
			Me.Controls.Add(lab)
			Me.Controls.Add(_gas_v(i))
		Next
		Me.Command1.Location = New System.Drawing.Point(444, 360)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(91, 35)
		Me.Command1.TabIndex = caption.Length
		Me.Command1.Text = "&Okay"
		Me.Controls.Add(Me.Command1)
		Me.ClientSize = New System.Drawing.Size(547, 405)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "gasdiff"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Diffusion Volumes, Component A or B"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public _gas_v(27) As System.Windows.Forms.TextBox
#End Region 
End Class
