Option Strict Off
Option Explicit On
Partial Class diff_liq_1
#Region "Windows Form Designer generated code "
	Private Sub InitializeComponent()
		Me.Label5 = New System.Windows.Forms.Label
		Me.Command1 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Blue
		Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!)
		Me.Label5.Location = New System.Drawing.Point(5, 8)
		Me.Label5.Size = New System.Drawing.Size(450, 36)
		Me.Label5.Text = "Enter the number of each atom or molecule in the compound. Click the ""Okay"" button to confirm when completed."
		Me.Controls.Add(Me.Label5)
		' A caption and a count box per volume, eight to a column.
		Dim i As Integer
		For i = 0 To caption.Length - 1
			Dim lab As New System.Windows.Forms.Label
			lab.Text = caption(i)
			lab.Font = Me.Label5.Font
			lab.Location = New System.Drawing.Point(12 + (i \ 8) * 150, 56 + (i Mod 8) * 30)
			lab.Size = New System.Drawing.Size(70, 24)
			_diff_lq(i) = New System.Windows.Forms.TextBox
			_diff_lq(i).Name = "_diff_lq_" & i
			_diff_lq(i).Location = New System.Drawing.Point(86 + (i \ 8) * 150, 54 + (i Mod 8) * 30)
			_diff_lq(i).Size = New System.Drawing.Size(40, 24)
			_diff_lq(i).TabIndex = i
			Me.Controls.Add(lab)
			Me.Controls.Add(_diff_lq(i))
		Next
		Me.Command1.Location = New System.Drawing.Point(364, 300)
		Me.Command1.Name = "Command1"
		Me.Command1.Size = New System.Drawing.Size(91, 35)
		Me.Command1.TabIndex = caption.Length
		Me.Command1.Text = "&Okay"
		Me.Controls.Add(Me.Command1)
		Me.ClientSize = New System.Drawing.Size(467, 345)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "diff_liq_1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Atomic/Molecular Volumes"
		Me.ResumeLayout(False)
	End Sub
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public _diff_lq(21) As System.Windows.Forms.TextBox
#End Region 
End Class
