Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The code writes a row added with AddNew through the grid's CurrentRow right afterwards, as
    ''' .NET makes the added row the current one. Mono's BindingSource leaves the position where it
    ''' was and its grid gives that row no current cell. The handler is added once the grids are
    ''' bound, so it runs after they have taken the row.
    ''' </summary>
    Private Sub NeueZeileAktuellAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler VorgangsPositionenBindingSource.ListChanged, AddressOf NeueZeileAktuell
        AddHandler HistorieBindingSource.ListChanged, AddressOf NeueZeileAktuell
    End Sub

    Private Sub NeueZeileAktuell(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= sender.Count Then Exit Sub
        If sender(e.NewIndex).IsNew = False Then Exit Sub
        sender.Position = e.NewIndex
        For Each Tabelle As DataGridView In {DataGridViewPos, HistorieDataGridView}
            If Tabelle.DataSource Is sender AndAlso Tabelle.CurrentRow Is Nothing AndAlso e.NewIndex < Tabelle.RowCount Then
                Tabelle.CurrentCell = Tabelle.Rows(e.NewIndex).Cells(0)
            End If
        Next
    End Sub

    ' An empty box bound to a number column (the tax amount of a new document) would keep the
    ' form from closing under Mono: the shared binding mends parse it as an empty value.
    Private Sub LeerAlsNullAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckStateBindung.Anmelden(Me)
    End Sub

End Class
