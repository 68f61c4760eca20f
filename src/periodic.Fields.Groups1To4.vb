' Declares label fields for part of a form class, each with WithEvents, so that Handles clauses in
' the class can attach event handlers to them. Option Strict Off allows late binding and implicit
' narrowing conversions in this file.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class periodic
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' These fields are Public, so code outside the form can read or replace them. Assigning a new
	''' Label to a WithEvents field moves any Handles-based handlers to that new instance.
	''' </summary>
	Public WithEvents li As System.Windows.Forms.Label
	Public WithEvents be As System.Windows.Forms.Label
	Public WithEvents na As System.Windows.Forms.Label
	Public WithEvents mg As System.Windows.Forms.Label
	Public WithEvents k As System.Windows.Forms.Label
	Public WithEvents ca As System.Windows.Forms.Label
	Public WithEvents rb As System.Windows.Forms.Label
	Public WithEvents sr As System.Windows.Forms.Label
	Public WithEvents cs As System.Windows.Forms.Label
	Public WithEvents ba As System.Windows.Forms.Label
	Public WithEvents b As System.Windows.Forms.Label
	Public WithEvents ra As System.Windows.Forms.Label
	Public WithEvents sc As System.Windows.Forms.Label
	Public WithEvents ti1 As System.Windows.Forms.Label
	Public WithEvents y As System.Windows.Forms.Label
	Public WithEvents zr As System.Windows.Forms.Label
	Public WithEvents lan As System.Windows.Forms.Label
	Public WithEvents hf As System.Windows.Forms.Label
	Public WithEvents act As System.Windows.Forms.Label
End Class
