Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ' Rows added with AddNew become current under Mono as well (NeueZeile); added once the grids
    ' are bound, so it runs after they have taken the row.
    Private Sub NeueZeileAktuellAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NeueZeile.Anmelden(DataGridViewPos)
        NeueZeile.Anmelden(HistorieDataGridView)
    End Sub

    ' An empty box bound to a number column (the tax amount of a new document) would keep the
    ' form from closing under Mono: the shared binding mends parse it as an empty value.
    Private Sub LeerAlsNullAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckStateBindung.Anmelden(Me)
    End Sub

End Class
