' Handles the supplier form's clipboard icons and its delete button. Clip6 and Clip7 copy all of
' Web2PWTextBox's text. Deleting asks for confirmation, writes the removal to the database, then
' reloads the supplier table whether the save worked or not.
Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Private Sub Clip6_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip6.MouseClick
        ' Copy takes only the selected text, so the whole text is selected first.
        Web2PWTextBox.SelectAll()
        Web2PWTextBox.Copy()
    End Sub

    Private Sub Clip7_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip7.MouseClick
        Web2PWTextBox.SelectAll()
        Web2PWTextBox.Copy()
    End Sub

    'Löschen
    Private Sub LieferantLöschButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LieferantLöschButton.Click
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        ' Cancel or closing the box skips everything, including the reload.
        If MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' RemoveAt only marks the row as deleted; UpdateAll removes it from the database.
            LieferantenBindingSource.RemoveAt(LieferantenBindingSource.Position)
            Try
                ' Pending edits are committed before UpdateAll so they are saved along with the
                ' deletion.
                Me.Validate()
                Me.LieferantenBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Satz gelöscht")
            Catch ex As Exception
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Löschen fehlgeschlagen")
            End Try
            ' Runs after both success and failure, so the table is reloaded from the database in
            ' either case.
            Me.LieferantenTableAdapter.Fill(Me.SFDataDataSet.Lieferanten)
        End If
    End Sub
End Class
