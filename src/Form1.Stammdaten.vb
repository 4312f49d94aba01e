Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonFirmenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFirmenstamm.Click
        Stammdaten.Show()
    End Sub

End Class
