Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ButtonArtikelstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArtikelstamm.Click
        Artikelstamm.Show()
    End Sub

    Private Sub ButtonLieferantenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLieferantenstamm.Click
        Lieferantenstamm.Show()
    End Sub

End Class
