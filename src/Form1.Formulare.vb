Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Offene Posten und Mahnwesen, ENDE schließt den Dialog (DialogResult Cancel)
    Private Sub ButtonOP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOP.Click
        OP.ShowDialog()
    End Sub

    Private Sub ButtonSupport_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSupport.Click
        Support.Show()
    End Sub

    Private Sub ButtonDruckerkonfig_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDruckerkonfig.Click
        Druckerkonfig.ShowDialog()
    End Sub

    Private Sub LizenzAnfordernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LizenzAnfordernToolStripMenuItem.Click
        LizenzSource.Show()
    End Sub

End Class
