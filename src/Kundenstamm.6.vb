Partial Public Class Kundenstamm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Under Mono a DataGridView gets no current row when AddNew puts the first row into an empty
    ''' list, so the handlers that fill the new row through CurrentRow would find Nothing. The grid
    ''' is moved onto the added row here.
    ''' </summary>
    Private Sub ErsteZeile_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles KundenBindingSource.ListChanged, AnsprechpartnerKundeBindingSource.ListChanged, DokArchivBindingSource.ListChanged, BindingSourceFiles.ListChanged
        Dim Grid As DataGridView = DataGridView1
        If sender Is AnsprechpartnerKundeBindingSource Then Grid = DataGridView2
        If sender Is DokArchivBindingSource Then Grid = DokArchivDataGridView
        If sender Is BindingSourceFiles Then Grid = DataGridViewFiles
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso Grid.CurrentCell Is Nothing AndAlso e.NewIndex < Grid.Rows.Count Then
            Grid.CurrentCell = Grid.Rows(e.NewIndex).Cells(0)
        End If
    End Sub

    ''' <summary>
    ''' Under Mono, ContainerControl.Validate does nothing, so what was entered in the customer boxes
    ''' would never reach the row that the save handlers write. This one writes the boxes into the
    ''' current customer row and ends the edit of a contact cell, as .NET's Validate does for the
    ''' control being left. A copy fills the new row through the grid, so its boxes are first
    ''' shown the copied values.
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        For Each Bindung As Binding In KundenBindingSource.CurrencyManager.Bindings
            If KundeCopy Then Bindung.ReadValue()
            Bindung.WriteValue()
        Next
        DataGridView2.EndEdit()
        Return MyBase.Validate()
    End Function

End Class
