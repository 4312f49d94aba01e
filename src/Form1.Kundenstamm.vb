Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonKundenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonKundenstamm.Click
        Kundenstamm.Show()
    End Sub

End Class
