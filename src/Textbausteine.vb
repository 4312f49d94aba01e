Public Class Textbausteine

    Private Sub Textbausteine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
        'laden des Orginaltextes
        TextbausteintTextBox.Text = Positionserfassung.LangtextTextBox.Text

    End Sub

    ''' <summary>
    ''' Appends nothing without a selected row, because CurrentRow is Nothing on an empty grid. The
    ''' module is appended directly, with no separator.
    ''' </summary>
    Private Sub ButtonÜbernahme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonÜbernahme.Click
        'Text einfügen
        If TextbausteineDataGridView.CurrentRow Is Nothing Then Return
        TextbausteintTextBox.Text += TextbausteineDataGridView.CurrentRow.Cells("Textbaustein").Value
    End Sub

    ''' <summary>
    ''' Only this button writes the text back to the caller; Abbruch discards it.
    ''' </summary>
    Private Sub ButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpeichern.Click
        'Text eintragen
        Positionserfassung.LangtextTextBox.Text = TextbausteintTextBox.Text
        Me.Close()
    End Sub

    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        Me.Close()
    End Sub
End Class
