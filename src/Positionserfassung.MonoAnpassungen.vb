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

    ' What the code or the user puts into a bound box reaches its row under Mono as well, and what the
    ' code writes into a grid's cell its boxes (Eingaben);
    ' a new position first ends the current one with its changed boxes, as .NET's AddNew does.
    Private Sub EingabenVerfolgen(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Eingaben.Verfolgen(Me)
        Eingaben.Anzeigen(DataGridViewVorg)
        Eingaben.Anzeigen(DataGridViewPos)
        AddHandler VorgangsPositionenBindingSource.AddingNew, Sub() Validate()
        ' .NET also ends the edit when the user moves to another position; the navigation buttons and
        ' the position grid take the focus before they move, and write the one left then.
        For Each Ziel As Control In {ButtonPOS1, ButtonUP, ButtonDown, ButtonEND, DataGridViewPos}
            AddHandler Ziel.Enter, Sub() Validate()
        Next
        AddHandler VKNettoGesamtTextBox.Validating, AddressOf StatuswortSchliesstNicht
    End Sub

    ' The net total box shows the status of a position that isn't counted ("alternativ") and is then
    ' disabled. Mono validates every box when the form closes, .NET only the active one: the word,
    ' which is no number, must not keep the form open (added after the binding's own check).
    Private Sub StatuswortSchliesstNicht(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not VKNettoGesamtTextBox.Enabled Then e.Cancel = False
    End Sub

    ''' <summary>
    ''' Under Mono, Validate writes nothing: the boxes changed since their row was shown are written
    ''' into it here, as .NET's Validate and EndEdit do (Eingaben).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Eingaben.Schreiben(Me, True)
        Return MyBase.Validate()
    End Function

End Class
