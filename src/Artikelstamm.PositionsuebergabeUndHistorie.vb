' Manages the article master form's handoff back to position entry and several small editing
' helpers. On close, when the form was opened from position entry, a new article can be copied
' field by field into the Positionserfassung form, and the shared new-article flags are then
' reset. Enter-key handlers move focus forward through the inputs, or close the search box and
' focus the grid. Selecting a history row reloads the customer table for the customer number in
' TextBoxKNr. Editing any tracked field shows the save button.
Partial Public Class Artikelstamm
    Inherits System.Windows.Forms.Form

    Private Sub Artikelstamm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Copying and flag cleanup happen only when the form was opened from position entry;
        ' re-enabling Form1 below runs on every close.
        If Positionserfassung.KommeVonPosErfMitNeuArt = True Or Positionserfassung.KommeVonPosErf = True Then

            If Positionserfassung.KommeVonPosErfMitNeuArt = True Then
                Dim result As MsgBoxResult
                ' Answering Yes copies prices, texts, EAN and image path into position entry;
                ' answering No still hands over the article number.
                result = MsgBox("In den Vorgang übernehmen ?", MsgBoxStyle.YesNo)
                If result = MsgBoxResult.Yes Then
                    ' The net sales price fills both the visible VKNetto box and the DFVKNetto
                    ' box.
                    Positionserfassung.VKNettoTextBox.Text = VKNettoTextBox.Text
                    Positionserfassung.DFVKNettoTextBox.Text = VKNettoTextBox.Text
                    Positionserfassung.DFArtikelNrTextBox.Text = NrTextBox.Text
                    Positionserfassung.DFEKNettoTextBox.Text = EKNettoTextBox.Text
                    Positionserfassung.DFKalkFaktorTextBox.Text = KalkFaktorTextBox.Text
                    Positionserfassung.DFOberbegriffTextBox.Text = OberbegriffTextBox.Text
                    Positionserfassung.EANTextBox.Text = EANTextBox.Text
                    Positionserfassung.BildpfadTextBox.Text = BildpfadTextBox.Text

                    Positionserfassung.Bezeichnung1TextBox.Text = Bezeichnung1TextBox.Text
                    Positionserfassung.Bezeichnung2TextBox.Text = Bezeichnung2TextBox.Text
                    Positionserfassung.LangtextTextBox.Text = LangtextTextBoxXXX.Text

                    Positionserfassung.DFArtikelNrTextBox.Text = NrTextBox.Text

                Else
                    Positionserfassung.DFArtikelNrTextBox.Text = NrTextBox.Text

                End If
            End If

            ' Clearing these flags and setting NeueNummer to zero keeps the next opening from
            ' starting in new-article mode.
            modusneu = False
            modusneu2 = False
            NeueNummer = 0
            ArtNeuGeclickt = False
            VKNgeaendert = False
        End If

        Form1.Enabled = True
    End Sub

    Private Sub LinkLabelice_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelice.LinkClicked

        ' The EAN goes to the clipboard before the website opens; an empty value is skipped
        ' because Clipboard.SetText rejects an empty string.
        If EANTextBox.Text <> "" Then Clipboard.SetText(EANTextBox.Text)

        Oeffnen.Anzeigen("www.icecat.de")

    End Sub

    Private Sub ButtonFilterReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilterReset.Click

        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""

        ' After a reset, only the first fragment box stays editable.
        Fragment2TextBox.Enabled = False
        Fragment3TextBox.Enabled = False

    End Sub

    Private Sub Keypressed(ByVal o As Object, ByVal e As KeyPressEventArgs) Handles _
        MESuchButton.KeyPress, STSuchButton.KeyPress,
        NrTextBox.KeyPress, Bezeichnung1TextBox.KeyPress, Bezeichnung2TextBox.KeyPress, KalkFaktorTextBox.KeyPress, OberbegriffTextBox.KeyPress,
        EKNettoTextBox.KeyPress, VKNettoTextBox.KeyPress, VKBruttoTextBox.KeyPress, EANTextBox.KeyPress


        ' Enter (character 13) moves to the next tab-stop control in tab order, looking inside
        ' containers and wrapping after the last one.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

    End Sub

    Private Sub ButtonPanelEA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPanelEA.Click

        ' Each click flips Panel1 between shown and hidden.
        If Panel1.Visible = True Then
            Panel1.Visible = False
        Else
            Panel1.Visible = True

        End If

    End Sub

    Private Sub HistorieDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles HistorieDataGridView.SelectionChanged
        Try
            ' If the customer number is empty or not numeric, CInt throws before the fill runs,
            ' and the customer table is emptied.
            KundenTableAdapter.FillByKnr(SFDataDataSet.Kunden, CInt(TextBoxKNr.Text))
        Catch ex As Exception
            SFDataDataSet.Kunden.Clear()
        End Try

    End Sub

    Private Sub FragmentTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Fragment1TextBox.KeyPress
        ' Enter ends the search by hiding the search box and moving focus to the results grid.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then

            SuchBox.Visible = False
            DataGridView1.Focus()


        End If
    End Sub

    Private Sub NrTextBox_TextChanged(sender As Object, e As EventArgs) Handles NrTextBox.TextChanged, LangtextTextBoxXXX.TextChanged, BildpfadTextBox.TextChanged, ErtragTextBox.TextChanged, EKNettoTextBox.TextChanged, VKNettoTextBox.TextChanged, VKBruttoTextBox.TextChanged, Bezeichnung1TextBox.TextChanged, OberbegriffTextBox.TextChanged, Bezeichnung2TextBox.TextChanged, EANTextBox.TextChanged, KalkFaktorTextBox.TextChanged
        ' Any change in one of the handled fields shows the save button.
        ArtSpeichernButton.Show()
    End Sub

End Class
