Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Private Sub Clip6_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip6.MouseClick
        ' Copy takes only the current selection, so the whole password is selected first; the
        ' selection then stays highlighted.
        Web2PWTextBox.SelectAll()
        Web2PWTextBox.Copy()
    End Sub

    Private Sub Clip7_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip7.MouseClick
        Web2PWTextBox.SelectAll()
        Web2PWTextBox.Copy()
    End Sub
End Class
