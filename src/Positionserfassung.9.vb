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

    ''' <summary>
    ''' .NET parses an empty box bound to a number or date column as an empty value; Mono's Binding
    ''' fails on it, and a box showing a value the document does not have yet (such as the tax
    ''' amount of a new one) would then keep the form from closing.
    ''' </summary>
    Private Sub LeerAlsNullAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Feld As Control In Elemente(Me)
            For Each Bindung As Binding In Feld.DataBindings
                AddHandler Bindung.Parse, AddressOf LeerAlsNull
            Next
        Next
    End Sub

    Private Function Elemente(ByVal Element As Control) As IEnumerable(Of Control)
        Return {Element}.Concat(Element.Controls.Cast(Of Control)().SelectMany(AddressOf Elemente))
    End Function

    Private Sub LeerAlsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.DesiredType IsNot GetType(String) AndAlso TypeOf e.Value Is String AndAlso e.Value = "" Then e.Value = DBNull.Value
    End Sub

End Class
