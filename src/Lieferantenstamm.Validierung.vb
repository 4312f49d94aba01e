Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Under Mono, Validate writes nothing: the boxes are written into the supplier here (Eingaben).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Eingaben.Schreiben(Me)
        Return MyBase.Validate()
    End Function

    ''' <summary>
    ''' A copy writes the grid cells of the new row. .NET's boxes then show the copied values (the
    ''' number search starts from the copied number); Mono's keep showing the empty row.
    ''' </summary>
    Private Sub Kopie_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles LieferantenDataGridView.CellValueChanged
        If Not LieferantCopy Then Exit Sub
        For Each Bindung As Binding In LieferantenBindingSource.CurrencyManager.Bindings
            Bindung.ReadValue()
        Next
    End Sub

End Class
