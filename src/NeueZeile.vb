''' <summary>
''' The code writes a row added with BindingSource.AddNew through the grid's CurrentRow right
''' afterwards, as .NET makes the added row the current one. Mono's BindingSource keeps its position
''' and its grid gives the new row no current cell. Anmelden makes an added row current in the grid;
''' it turns off the grid's own row for new entries, which Mono's grid takes the added row for. A
''' hidden grid that Mono fills gets no current row at all: the first row of a filled list becomes it.
''' Mono's list reports an added row a second time once it is committed (by the next AddNew or EndEdit)
''' and its grid shows it twice: a grid with more rows than its list is bound anew. A list of the
''' code's own items (not DataRowViews) gets no IsNew; .NET's Rows.Clear of its grid clears it, Mono's
''' the rows alone, so the next added row had no row of its own in the grid: the list is cleared too.
''' </summary>
Friend Module NeueZeile

    Friend Sub Anmelden(ByVal Tabelle As DataGridView)
        Dim Quelle As BindingSource = Tabelle.DataSource
        Tabelle.AllowUserToAddRows = False
        AddHandler Quelle.ListChanged,
            Sub(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
                If e.ListChangedType = System.ComponentModel.ListChangedType.Reset AndAlso Tabelle.CurrentRow Is Nothing AndAlso Tabelle.RowCount > 0 Then
                    Tabelle.CurrentCell = Tabelle.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(Zelle) Zelle.Visible)
                End If
                If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Tabelle.RowCount > Quelle.Count Then
                    'a click into the grid commits the row: bound anew once the grid is done with the click
                    If Control.MouseButtons = MouseButtons.None Then Quelle.ResetBindings(False) Else Tabelle.BeginInvoke(Sub() Quelle.ResetBindings(False))
                End If
                If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse e.NewIndex < 0 OrElse e.NewIndex >= Quelle.Count Then Exit Sub
                If TypeOf Quelle(e.NewIndex) Is DataRowView AndAlso Quelle(e.NewIndex).IsNew = False Then Exit Sub
                Quelle.Position = e.NewIndex
                If Tabelle.CurrentRow Is Nothing AndAlso e.NewIndex < Tabelle.RowCount Then
                    Tabelle.CurrentCell = Tabelle.Rows(e.NewIndex).Cells.Cast(Of DataGridViewCell).First(Function(Zelle) Zelle.Visible)
                End If
            End Sub
        AddHandler Tabelle.Rows.CollectionChanged,
            Sub(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
                If Tabelle.RowCount = 0 AndAlso Quelle.Count > 0 AndAlso Not TypeOf Quelle(0) Is DataRowView Then Quelle.Clear()
            End Sub
    End Sub

End Module
