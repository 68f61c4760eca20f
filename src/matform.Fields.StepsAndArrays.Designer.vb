Partial Friend Class matform
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents matsq As System.Windows.Forms.TextBox
    Public WithEvents matset As System.Windows.Forms.Button
    Public WithEvents mat_reset As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdmat2 As System.Windows.Forms.Button
    Public WithEvents cmdopermat As System.Windows.Forms.Button
    Public WithEvents cmdsolmat As System.Windows.Forms.Button
    Public WithEvents cmdmat1 As System.Windows.Forms.Button
    Public WithEvents Frame9 As System.Windows.Forms.GroupBox
    Public WithEvents _Label13_1 As System.Windows.Forms.Label
    Public WithEvents _Label13_0 As System.Windows.Forms.Label
    Public WithEvents Frame1 As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents La4 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents La5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents La6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents La7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents La8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents La9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label13 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label3 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lal5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lal6 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lal7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Lal8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents m1 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents mans As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents smat As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents x11 As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
#End Region 
End Class
