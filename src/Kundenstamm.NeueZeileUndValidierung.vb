Partial Public Class Kundenstamm
    Inherits System.Windows.Forms.Form

    ' Rows added with AddNew become current under Mono as well (NeueZeile), once the grids are bound.
    Private Sub NeueZeileAnmelden(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each Grid As DataGridView In {DataGridView1, DataGridView2, DokArchivDataGridView, DataGridViewFiles}
            NeueZeile.Anmelden(Grid)
        Next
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
