Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFaktura_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFaktura.Click
        Faktura.Show()
    End Sub

End Class
