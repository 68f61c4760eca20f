' On OK, copies the combo box's upper-cased text and its selected index into shared variables,
' then closes the form.
Option Strict Off
Option Explicit On
Friend Class frmunitset
    Inherits System.Windows.Forms.Form
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        strunit_set = cmbunitset.Text.ToString.ToUpper
        ' Yields "-1" when the typed text matches no list item.
        strindex = cmbunitset.SelectedIndex.ToString
        frmunitset.DefInstance.Close()
    End Sub

    Private Sub frmunitset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
