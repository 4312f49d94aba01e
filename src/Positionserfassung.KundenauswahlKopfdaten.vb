' Handles the header and customer part of a position-entry form, and the per-position status and
' insert logic. A customer is picked through a three-fragment search grid. Picking one copies the
' customer's address and the master payment-term, tax-rate and discount values into the header.
' Header discount and tax-rate changes are pushed into every position row by walking
' VorgangsPositionenBindingSource from first to last and writing through
' DataGridViewPos.CurrentRow. Those loops rely on the grid's current row following the binding
' source position. PosFelderRO and PosFelderRW lock and unlock the form, and lfdPosNr carries the
' running position number between handlers.
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class Positionserfassung
    Inherits Form

    ''' <summary>
    ''' On Escape, closes the article search and clears its fragments, then locks the form through
    ''' PosFelderRO. It takes back the position-number increment and removes the current position
    ''' row, undoing what PosNeuManButton_Click adds in normal mode.
    ''' </summary>
    Private Sub ESCpressed(ByVal o As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' KeyPress reports characters rather than key codes, so the Escape key code is converted
        ' to its control character before comparing.
        If e.KeyChar = Chr(Keys.Escape) Then
            DataGridViewArtDB.Visible = False
            FragmentArt1TextBox.Text = ""
            FragmentArt2TextBox.Text = ""
            FragmentArt3TextBox.Text = ""
            FragmentArt2TextBox.Enabled = False
            FragmentArt3TextBox.Enabled = False
            SuchBoxArtikel.Visible = False
            PosFelderRO()
            lfdPosNr = lfdPosNr - 1
            VorgangsPositionenBindingSource.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' The five status checkboxes behave like radio buttons: checking one clears the other four and
    ''' writes its status word into TextBoxPosStatus. Clicking a box that is already checked
    ''' unchecks it and runs nothing, so the status text stays as it was.
    ''' </summary>
    Private Sub CheckBoxNO_Click(sender As Object, e As EventArgs) Handles CheckBoxNO.Click
        If CheckBoxNO.CheckState = CheckState.Checked Then
            CheckBoxZI.CheckState = CheckState.Unchecked
            CheckBoxAL.CheckState = CheckState.Unchecked
            CheckBoxEV.CheckState = CheckState.Unchecked
            CheckBoxTX.CheckState = CheckState.Unchecked
            TextBoxPosStatus.Text = "normal"
            ' Only the "normal" status recomputes the line total as discounted unit price times
            ' quantity, rounded to 2 places. For example, 3.333 × 3 = 9.999 gives 10. CDbl throws
            ' if either box is empty or not a number.
            VKNettoGesamtTextBox.Text = Round((CDbl(VKNettoRabTextBox.Text) * (CDbl(MengeTextBox.Text))), 2)
            ' PosRefresh runs before Vorgangswerte, so the document totals are taken after the
            ' position has been refreshed.
            PosRefresh()
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive-status pattern as the "normal" box, but the line total is left unchanged.
    ''' </summary>
    Private Sub CheckBoxAL_Click(sender As Object, e As EventArgs) Handles CheckBoxAL.Click
        If CheckBoxAL.CheckState = CheckState.Checked Then
            CheckBoxNO.CheckState = CheckState.Unchecked
            CheckBoxZI.CheckState = CheckState.Unchecked
            CheckBoxEV.CheckState = CheckState.Unchecked
            CheckBoxTX.CheckState = CheckState.Unchecked
            TextBoxPosStatus.Text = "alternativ"
            PosRefresh()
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive-status pattern; the line total is left unchanged.
    ''' </summary>
    Private Sub CheckBoxEV_Click(sender As Object, e As EventArgs) Handles CheckBoxEV.Click
        If CheckBoxEV.CheckState = CheckState.Checked Then
            CheckBoxNO.CheckState = CheckState.Unchecked
            CheckBoxAL.CheckState = CheckState.Unchecked
            CheckBoxZI.CheckState = CheckState.Unchecked
            CheckBoxTX.CheckState = CheckState.Unchecked
            TextBoxPosStatus.Text = "eventual"
            PosRefresh()
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive-status pattern; the line total is left unchanged.
    ''' </summary>
    Private Sub CheckBoxZI_Click(sender As Object, e As EventArgs) Handles CheckBoxZI.Click
        If CheckBoxZI.CheckState = CheckState.Checked Then
            CheckBoxNO.CheckState = CheckState.Unchecked
            CheckBoxAL.CheckState = CheckState.Unchecked
            CheckBoxEV.CheckState = CheckState.Unchecked
            CheckBoxTX.CheckState = CheckState.Unchecked
            TextBoxPosStatus.Text = "zur Info"
            PosRefresh()
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Same exclusive-status pattern for the text-only status; the line total is left unchanged.
    ''' </summary>
    Private Sub CheckBoxTX_Click(sender As Object, e As EventArgs) Handles CheckBoxTX.Click
        If CheckBoxTX.CheckState = CheckState.Checked Then
            CheckBoxNO.CheckState = CheckState.Unchecked
            CheckBoxAL.CheckState = CheckState.Unchecked
            CheckBoxEV.CheckState = CheckState.Unchecked
            CheckBoxZI.CheckState = CheckState.Unchecked
            TextBoxPosStatus.Text = "Text"
            PosRefresh()
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Stores the article typed into the position as a new master article, but only when its number
    ''' is not empty and not yet in the article table.
    ''' </summary>
    Private Sub ButtonStammSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonStammSpeichern.Click
        If DFArtikelNrTextBox.Text = "" Then
            Exit Sub
        Else
            ' The flag is set before the existence check and is cleared only after the article
            ' dialog returns.
            KommeVonPosErfMitNeuArt = True
            Dim ArtExists As Boolean?
            Dim tester As Integer
            tester = 0
            ' NrVorhandenPrüfen is compared with 0, so any nonzero result counts as "already
            ' exists" and blocks saving with a sound and a message.
            ArtExists = ArtikelTableAdapter.NrVorhandenPrüfen(DFArtikelNrTextBox.Text) <> tester
            If ArtExists Then
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
                MsgBox("Artikelnummer : " & DFArtikelNrTextBox.Text & " ist bereits im Stamm vorhanden, speichern nicht möglich !")
                Exit Sub
            Else
                Artikelstamm.Dispose()
                Artikelstamm.ShowDialog()
                KommeVonPosErfMitNeuArt = False
                ' Moving focus to MengeneinheitTextBox and back makes MengeTextBox lose and regain
                ' focus, so its focus handlers run again after the dialog closes.
                MengeTextBox.Focus()
                MengeneinheitTextBox.Focus()
                MengeTextBox.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' A double-click on a form entry acts like the print-preview button.
    ''' </summary>
    Private Sub ListBoxFormulare_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxFormulare.DoubleClick
        DruckvorschauButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Disables the header, position and settings groups together with the print and save buttons.
    ''' PosFelderRW re-enables the same set except DruckButton, which it does not touch.
    ''' </summary>
    Private Sub PosFelderRO()
        GroupBoxButtons.Enabled = False
        GroupBoxPos.Enabled = False
        EinstellungenBox.Enabled = False
        GroupBoxDF.Enabled = False
        CheckBoxNO.Enabled = False
        CheckBoxAL.Enabled = False
        CheckBoxEV.Enabled = False
        CheckBoxZI.Enabled = False
        ButtonBildLaden.Enabled = False
        DruckButton.Enabled = False
        KNrTextBox.Enabled = False
        KdeSuchButton.Enabled = False
        VorgangsDatumDateTimePicker.Enabled = False
        DruckDatumDateTimePicker.Enabled = False
        ButtonSpeichern.Enabled = False
    End Sub


    ''' <summary>
    ''' Re-enables the controls locked by PosFelderRO. When positions exist, it also applies the
    ''' header-discount rule to the per-position discount box.
    ''' </summary>
    Private Sub PosFelderRW()
        GroupBoxButtons.Enabled = True
        GroupBoxPos.Enabled = True
        EinstellungenBox.Enabled = True
        GroupBoxDF.Enabled = True
        CheckBoxNO.Enabled = True
        CheckBoxAL.Enabled = True
        CheckBoxEV.Enabled = True
        CheckBoxZI.Enabled = True
        ButtonBildLaden.Enabled = True
        KNrTextBox.Enabled = True
        KdeSuchButton.Enabled = True
        VorgangsDatumDateTimePicker.Enabled = True
        DruckDatumDateTimePicker.Enabled = True
        ButtonSpeichern.Enabled = True
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        Else
            ' An empty header discount is stored as 0 so the numeric comparison below has a value.
            If RabattTextBox.Text = "" Then
                RabattTextBox.Text = 0
            End If
            ' The text is converted to a number for the comparison. A positive header discount
            ' makes the position discount read-only, so for example a header value of 5 cannot be
            ' overridden per row, while 0 leaves it editable.
            If RabattTextBox.Text > 0 Then
                RabattTextBox1.ReadOnly = True
            Else
                RabattTextBox1.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a gap at the current position by appending a row and shifting rows down one at a time
    ''' from the end. Example: with rows numbered 1, 2, 3 and the current index 1, index 3 gets a
    ''' copy of row 3 numbered 4, and index 2 gets a copy of row 2 numbered 3. The loop then stops
    ''' and moves back to index 1, whose old data is still there to be overwritten.
    ''' </summary>
    Private Sub PosEinfügen()
        Dim Posaktuell As Integer
        Dim Postatal As Integer
        Dim Spaltenzahl As Integer
        Dim i As Integer
        Dim j As Integer
        Posaktuell = VorgangsPositionenBindingSource.Position
        VorgangsPositionenBindingSource.AddNew()
        Postatal = VorgangsPositionenBindingSource.Count
        Spaltenzahl = DataGridViewPos.ColumnCount
        VorgangsPositionenBindingSource.MoveLast()
        ' The counter only bounds the loop; it is ended early by setting i to Postatal once the
        ' row after the original position has been filled.
        For i = 0 To Postatal
            ' Column 0 is skipped, so only columns 1 to the last are copied from the row above.
            For j = 1 To Spaltenzahl - 1
                DataGridViewPos.CurrentRow.Cells(j).Value = DataGridViewPos.Item(j, VorgangsPositionenBindingSource.Position - 1).Value
            Next j
            DataGridViewPos.CurrentRow.Cells("PosNummer").Value = DataGridViewPos.CurrentRow.Cells("PosNummer").Value + 1
            If VorgangsPositionenBindingSource.Position = Posaktuell + 1 Then
                i = Postatal
                VorgangsPositionenBindingSource.MovePrevious()
                For j = 1 To Spaltenzahl - 1
                Next j
            Else
                VorgangsPositionenBindingSource.MovePrevious()
            End If
        Next i
        ArtAbbruchButton.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the customer search overlay at fixed coordinates and loads the full customer table
    ''' into it before the user types a fragment.
    ''' </summary>
    Private Sub KdeSuchButton_Click(sender As Object, e As EventArgs) Handles KdeSuchButton.Click
        SuchBoxKunde.Location = New Point(141, 238)
        SuchBoxKunde.Size = New Size(475, 50)
        SuchBoxKunde.Visible = True
        SuchBoxKunde.Enabled = True
        DataGridViewKde.Location = New Point(141, 290)
        DataGridViewKde.Size = New Size(850, 160)
        DataGridViewKde.BringToFront()
        DataGridViewKde.Show()
        KundenTableAdapter.Fill(SFDataDataSet.Kunden)
        Fragment1TextBox.Focus()
    End Sub

    ''' <summary>
    ''' Clearing a fragment box that holds text fires its TextChanged handler, so cancelling can
    ''' enable the next box and run one more search.
    ''' </summary>
    Private Sub AbbruchButton_Click(sender As Object, e As EventArgs) Handles AbbruchButton.Click
        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""
        DataGridViewKde.Visible = False
        SuchBoxKunde.Visible = False
    End Sub

    ''' <summary>
    ''' The adapter query takes its parameters in three blocks of twelve. Each fragment fills its
    ''' own block, and the result replaces the rows of SFDataDataSet.Kunden shown in
    ''' DataGridViewKde.
    ''' </summary>
    Private Sub Fragmentsuche()
        Dim Fragment1 As String
        Dim Fragment2 As String
        Dim Fragment3 As String
        Fragment1 = Fragment1TextBox.Text
        Fragment2 = Fragment2TextBox.Text
        Fragment3 = Fragment3TextBox.Text
        KundenTableAdapter.SuchenFragment123Volltext(SFDataDataSet.Kunden, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3)
    End Sub

    ''' <summary>
    ''' Every change re-runs the search. Typing in the first box unlocks the second, and the second
    ''' unlocks the third; clearing an earlier box does not lock the later ones again.
    ''' </summary>
    Private Sub FragmentTextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment1TextBox.TextChanged
        Fragment2TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment2TextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment2TextBox.TextChanged
        Fragment3TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment3TextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment3TextBox.TextChanged
        Fragmentsuche()
    End Sub

    ''' <summary>
    ''' Takes the double-clicked customer into the header, then sets the header defaults from the
    ''' master fields and looks up the texts that belong to their numbers.
    ''' </summary>
    Private Sub DataGridViewKde_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewKde.CellDoubleClick
        SuchBoxKunde.Enabled = False
        SuchBoxKunde.Visible = False
        DataGridViewKde.Hide()
        ButtonDFZu.Visible = True
        ' A missing column throws on assignment to Text, and the fields after it keep their old
        ' values. An empty (DBNull) cell gives an empty field.
        Try
            KNrTextBox.Text = DataGridViewKde.CurrentRow.Cells("KNrDataGridViewTextBoxColumn").Value
            AnredeTextBox.Text = DataGridViewKde.CurrentRow.Cells("Anrede").Value.ToString
            Name1TextBox.Text = DataGridViewKde.CurrentRow.Cells("Name1DataGridViewTextBoxColumn").Value.ToString
            StrasseTextBox.Text = DataGridViewKde.CurrentRow.Cells("StrasseDataGridViewTextBoxColumn").Value.ToString
            PLZTextBox.Text = DataGridViewKde.CurrentRow.Cells("plzDataGridViewTextBoxColumn").Value.ToString
            OrtTextBox.Text = DataGridViewKde.CurrentRow.Cells("ortDataGridViewTextBoxColumn").Value.ToString
            MailTextBox.Text = DataGridViewKde.CurrentRow.Cells("MailDataGridViewTextBoxColumn").Value.ToString
            Name2TextBox.Text = DataGridViewKde.CurrentRow.Cells("Name2DataGridViewTextBoxColumn").Value.ToString
        Catch ex As Exception
        End Try
        ' Payment term and tax-rate number start from the master values each time a customer is
        ' picked.
        ZBNrTextBox.Text = ZBNrStammTextBox.Text
        SteuerSatzNrTextBox.Text = SteuersatzNrStammTextBox.Text
        ' An empty master discount is written back as 0 before it is copied, so the header
        ' discount never starts empty.
        If RabattStammTextBox.Text = "" Then
            RabattStammTextBox.Text = 0
        End If
        RabattTextBox.Text = RabattStammTextBox.Text
        ' The payment-term text, tax rate and tax text are fetched by number, so they always match
        ' the numbers just copied.
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(ZBNrTextBox.Text)
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.StSatzHolen(SteuerSatzNrTextBox.Text)
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuerSatzNrTextBox.Text)
        VorgangsDatumDateTimePicker.Value = Today
    End Sub

    ''' <summary>
    ''' Copies the header discount into each position in turn by moving through the binding source
    ''' and setting the bound per-position box. When there are no positions, nothing happens.
    ''' </summary>
    Private Sub RabattTextBox_LostFocus(sender As Object, e As EventArgs) Handles RabattTextBox.LostFocus
        Dim i As Integer
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        Else
            If RabattTextBox.Text = "" Then
                RabattTextBox.Text = 0
            End If
            VorgangsPositionenBindingSource.MoveFirst()
            ' The loop bound is read once. MoveNext on the last row keeps the position there, and
            ' MoveFirst afterwards returns to the top.
            For i = 1 To VorgangsPositionenBindingSource.Count Step 1
                RabattTextBox1.Text = RabattTextBox.Text
                ' Focus moves to MengeTextBox and then to RabattTextBox1 in every pass, so the
                ' focus events of both boxes run for each row.
                MengeTextBox.Focus()
                RabattTextBox1.Focus()
                If RabattTextBox.Text > 0 Then
                    RabattTextBox1.ReadOnly = True
                Else
                    RabattTextBox1.ReadOnly = False
                End If
                VorgangsPositionenBindingSource.MoveNext()
            Next i
            VorgangsPositionenBindingSource.MoveFirst()
        End If
    End Sub

    ''' <summary>
    ''' Entering any header field shows the reset button and closes the customer search. Clearing
    ''' Fragment1TextBox also triggers one more search through its TextChanged handler.
    ''' </summary>
    Private Sub TextBoxes_GotFocus(sender As Object, e As EventArgs) Handles RabattTextBox.GotFocus, ZBNrTextBox.GotFocus, SteuerSatzNrTextBox.GotFocus, OrtTextBox.GotFocus, PLZTextBox.GotFocus, StrasseTextBox.GotFocus, Name2TextBox.GotFocus, Name1TextBox.GotFocus, OberbegriffTextBox.GotFocus
        ButtonReset.Visible = True
        Fragment1TextBox.Text = ""
        DataGridViewKde.Visible = False
        SuchBoxKunde.Visible = False
    End Sub

    ''' <summary>
    ''' Restores payment term, tax-rate number and discount from the master values and writes the
    ''' discount into the RabattPos cell of every position row.
    ''' </summary>
    Private Sub ButtonReset_Click(sender As Object, e As EventArgs) Handles ButtonReset.Click
        Dim i As Integer
        ZBNrTextBox.Text = ZBNrStammTextBox.Text
        SteuerSatzNrTextBox.Text = SteuersatzNrStammTextBox.Text
        If RabattStammTextBox.Text = "" Then
            RabattStammTextBox.Text = 0
        End If
        RabattTextBox.Text = RabattStammTextBox.Text
        ' Unlike PosFelderRW, this test also locks the per-position discount when the restored
        ' value is 0; only a negative value leaves it editable.
        If RabattTextBox.Text >= 0 Then
            RabattTextBox1.ReadOnly = True
            If VorgangsPositionenBindingSource.Count > 0 Then
                VorgangsPositionenBindingSource.MoveFirst()
                For i = 1 To VorgangsPositionenBindingSource.Count
                    DataGridViewPos.CurrentRow.Cells("RabattPos").Value = RabattTextBox.Text
                    VorgangsPositionenBindingSource.MoveNext()
                Next
            End If
        Else
            RabattTextBox1.ReadOnly = False
        End If
        VorgangsPositionenBindingSource.MoveFirst()
        ' Focusing RabattTextBox runs TextBoxes_GotFocus. Leaving it later runs
        ' RabattTextBox_LostFocus, which copies the discount through the rows again.
        RabattTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Loads the payment terms and shows their grid at a fixed spot; a double-click in it takes the
    ''' choice into the header.
    ''' </summary>
    Private Sub ZBSuchButton_Click(sender As Object, e As EventArgs) Handles ZBSuchButton.Click
        ZahlungsbedingungenTableAdapter.Fill(SFDataDataSet.Zahlungsbedingungen)
        DataGridViewZB.Location = New Point(51, 195)
        DataGridViewZB.Size = New Size(843, 120)
        DataGridViewZB.Show()
    End Sub

    ''' <summary>
    ''' Loads the tax rates and shows their grid; a double-click in it sets the header tax rate.
    ''' </summary>
    Private Sub STSuchButton_Click(sender As Object, e As EventArgs) Handles STSuchButton.Click
        SteuerSaetzeTableAdapter.Fill(SFDataDataSet.SteuerSaetze)
        DataGridViewStSatz.Location = New Point(6, 12)
        DataGridViewStSatz.Size = New Size(348, 103)
        DataGridViewStSatz.Show()
    End Sub

    ''' <summary>
    ''' The formatted value of the first cell is the key for all three lookups. The number, rate and
    ''' text therefore come from the same double-clicked row.
    ''' </summary>
    Private Sub DataGridView8_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewStSatz.CellDoubleClick
        SteuerSatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(DataGridViewStSatz.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridViewStSatz.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(DataGridViewStSatz.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridViewStSatz.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(DataGridViewStSatz.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridViewStSatz.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        DataGridViewStSatz.Visible = False
        ' Nothing compared with an Integer means 0, so this block runs only when at least one
        ' position exists.
        If VorgangsPositionenBindingSource.Count <> Nothing Then
            ButtonReset.Visible = True
            If SteuerSatzNrTextBox.Text <> "" Then
                Dim i As Integer
                ' A Nothing result means no tax rate is found for the number. The header then
                ' falls back to the customer's master tax-rate number.
                If SteuerSaetzeTableAdapter.StSatzHolen(SteuerSatzNrTextBox.Text) IsNot Nothing Then
                    StSatzTextBox.Text = SteuerSaetzeTableAdapter.StSatzHolen(SteuerSatzNrTextBox.Text)
                    SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuerSatzNrTextBox.Text)
                    If VorgangsPositionenBindingSource.Count > 0 Then
                        VorgangsPositionenBindingSource.MoveFirst()
                        ' Each row gets the header tax-rate number, and its gross total is
                        ' recomputed from its own net total.
                        For i = 1 To VorgangsPositionenBindingSource.Count Step 1
                            DataGridViewPos.CurrentRow.Cells("SteuersatzNrPos").Value = SteuerSatzNrTextBox.Text
                            ' Gross equals discounted line total times (1 + rate / 100), rounded to 2
                            ' places. For example, 10.55 at 7 gives 11.2885, which becomes 11.29.
                            DataGridViewPos.CurrentRow.Cells("vkbruttoGesamt").Value = Math.Round(DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value * ((StSatzTextBox.Text / 100) + 1), 2)
                            VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("vkbruttoGesamt").Value
                            VorgangsPositionenBindingSource.MoveNext()
                        Next i
                        VorgangsPositionenBindingSource.MoveFirst()
                    End If
                Else
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    MessageBox.Show("Steuersatznummer nicht vorhanden!")
                    SteuerSatzNrTextBox.Text = SteuersatzNrStammTextBox.Text
                End If
            Else
                SteuerSatzNrTextBox.Text = SteuersatzNrStammTextBox.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' The payment-term number comes from the formatted first cell, while its text is looked up
    ''' from the row's number column.
    ''' </summary>
    Private Sub DataGridView9_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewZB.CellDoubleClick
        ZBNrTextBox.Text = ZahlungsbedingungenTableAdapter.NrHolen(DataGridViewZB.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridViewZB.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(DataGridViewZB.CurrentRow.Cells("NrDataGridViewTextBoxColumn").Value)
        DataGridViewZB.Visible = False
    End Sub

    ''' <summary>
    ''' Collapses the DF group to a 15-pixel strip and swaps which toggle button is visible.
    ''' </summary>
    Private Sub ButtonDFZu_Click(sender As Object, e As EventArgs) Handles ButtonDFZu.Click
        GroupBoxDF.Height = 15
        ButtonDFZu.Visible = False
        ButtonDFAuf.Visible = True
    End Sub

    ''' <summary>
    ''' Expands the DF group back to 100 pixels and swaps the toggle buttons back.
    ''' </summary>
    Private Sub ButtonDFAuf_Click(sender As Object, e As EventArgs) Handles ButtonDFAuf.Click
        GroupBoxDF.Height = 100
        ButtonDFZu.Visible = True
        ButtonDFAuf.Visible = False
    End Sub

    ''' <summary>
    ''' Starts a manual position, one without a master article, whose article number is fixed to
    ''' "manuell" and read-only.
    ''' </summary>
    Private Sub PosNeuManButton_Click(sender As Object, e As EventArgs) Handles PosNeuManButton.Click
        GroupBoxPos.Visible = True
        PosLoeschButton.Enabled = True
        PosNeuInsButton.Enabled = True
        PosNeuInsManButton.Enabled = True

        ' In insert mode no row is added and the counter is left alone, so the row that is already
        ' current is filled in instead. The flag is cleared at the end.
        If PosInsertMode = False Then  'bei Insert Pos keine Veränderung in DB und BDS
            VorgangsPositionenBindingSource.MoveLast()
            If DataGridViewPos.RowCount > 0 Then
                ButtonPOS1.PerformClick()
                ButtonEND.PerformClick()
                ' After the two navigation buttons, the current row is the last one, and its
                ' position number becomes the base for the next number.
                lfdPosNr = DataGridViewPos.CurrentRow.Cells("PosNummer").Value
            End If
            VorgangsPositionenBindingSource.AddNew()
            DataGridViewPos.CurrentRow.Cells("EANPos").Value = "0"
        End If

        ' When the grid holds only one row, that first position is written straight to the
        ' database. The positions of this document number and type are then reloaded.
        If DataGridViewPos.RowCount = 1 Then
            VorgangsPositionenTableAdapter.InsertPos1(VorgangsartTextBox.Text, VorgangsnummerTextBox.Text)
            VorgangsPositionenTableAdapter.FillByVorgNrArt(SFDataDataSet.VorgangsPositionen, VorgangsnummerTextBox.Text, VorgangsartTextBox.Text)
        End If

        PosFelderRW()
        ' Any nonzero header discount locks the per-position discount box of the new row.
        If RabattTextBox.Text <> 0 Then
            RabattTextBox1.ReadOnly = True
        End If

        ' Numbering starts at 1 for an empty grid. Otherwise it continues from the last number, so
        ' a last PosNummer of 4 gives 5.
        If DataGridViewPos.RowCount = 0 Then
            lfdPosNr = 1
            PosNummerTextBox.Text = 1
        Else
            If PosInsertMode = False Then
                lfdPosNr = lfdPosNr + 1
                PosNummerTextBox.Text = lfdPosNr
            End If
        End If

        DFOberbegriffTextBox.Text = ""
        Bezeichnung1TextBox.Text = ""
        Bezeichnung2TextBox.Text = ""
        LangtextTextBox.Text = ""
        DFSteuersatzNrTextBox.Text = SteuerSatzNrTextBox.Text
        ' New positions default to factor 1, quantity 1 and zero prices, so Vorgangswerte below
        ' totals them as zero until prices are entered.
        DFKalkFaktorTextBox.Text = 1
        RabattTextBox1.Text = RabattTextBox.Text
        MengeTextBox.Text = 1
        MengeneinheitTextBox.Text = ""
        DFEKNettoTextBox.Text = 0
        DFVKNettoTextBox.Text = 0
        VKBruttoGesamtTextBox.Text = 0
        VorgangsPositionenBindingSource.ResumeBinding()
        EANTextBox.Text = 0
        ' Ties the new row to the current document number, document type and customer.
        DataGridViewPos.CurrentRow.Cells("VorgangsnummerPos").Value = VorgangsnummerTextBox.Text
        DataGridViewPos.CurrentRow.Cells("VorgangsartPos").Value = VorgangsartTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Kunde").Value = KNrTextBox.Text
        DFArtikelNrTextBox.Text = "manuell"
        DFArtikelNrTextBox.ReadOnly = True
        MengeTextBox.Focus()
        MengeneinheitTextBox.Focus()
        MengeTextBox.Focus()
        DataGridViewArtDB.ClearSelection()
        PosInsertMode = False
        Vorgangswerte()
    End Sub

End Class
