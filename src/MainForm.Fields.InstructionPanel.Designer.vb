Option Strict Off
Option Explicit On

Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents pan_instruct As System.Windows.Forms.Panel
	Friend WithEvents txt_instruct As System.Windows.Forms.Label
End Class
