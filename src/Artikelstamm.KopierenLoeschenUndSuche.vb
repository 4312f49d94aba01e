' Handles the events of the Artikelstamm form. Copying makes a new Artikel grid row under a free
' number, deleting is allowed only when no Kundenartikel entry refers to the row's number, and up
' to three text fragments filter the table. Tax rate and Mengeneinheit come from a typed number or
' from a double-click in the hidden lookup grids DataGridView8 and DataGridView2, which
' STSuchButton and MESuchButton show. The LostFocus handlers of EKNetto, KalkFaktor, VKNetto and
' VKBrutto recompute each other and Ertrag from whichever box was edited, but they need StSatz
' filled first; without it they open the tax lookup. The flags modusneu and modusneu2 are shared
' between handlers: copying sets modusneu2, which makes leaving NrTextBox check the number for
' duplicates, and selecting a grid row loads its picture and Historie rows.
Partial Public Class Artikelstamm
    Inherits System.Windows.Forms.Form

    'In den Bearbeitungsmodus wechseln
    Private Sub ArtBearbButton_Click(sender As Object, e As EventArgs)
        ' Disables new, copy, search and delete while the current row is edited.
        ArtNeuButton.Enabled = False
        ArtKopierenButton.Enabled = False
        ArtSuchButton.Enabled = False
        ArtLöschButton.Enabled = False
        modusneu = False
        OberbegriffTextBox.Focus()

        ' Recomputes VKBrutto from VKNetto and StSatz: with StSatz 19 and VKNetto 10 this gives 10
        ' * (19 / 100 + 1) = 11.90, and a rate of 0 copies the net value unchanged.
        If StSatzTextBox.Text = 0 Then
            VKBruttoTextBox.Text = VKNettoTextBox.Text
        Else
            VKBruttoTextBox.Text = Math.Round(CDbl(VKNettoTextBox.Text) * (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
        End If

    End Sub

    Private Sub ArtKopierenButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtKopierenButton.Click
        ' Index of the row being copied, taken before AddNew makes the new row current.
        Dim Retval_AK As Integer = DataGridView1.CurrentRow.Index
        ArtNeuGeclickt = True
        modusneu = True
        modusneu2 = True
        ' Adds an empty row and moves to the end so that CurrentRow below is the new row.
        ArtikelBindingSource.AddNew()
        ArtikelBindingSource.MoveLast()
        Me.DataGridView1.Refresh()
        NrTextBox.ReadOnly = False
        ' Copies cells 1 to 11 from the source row into the new row; cell 0 is not copied.
        Dim i As Integer = 1
        Do While i <= 11
            DataGridView1.CurrentRow.Cells(i).Value = DataGridView1.Rows(Retval_AK).Cells(i).Value
            i = i + 1
        Loop

        ' Steps off the new last row and back onto it, so it is still current after the cell
        ' values were written.
        ArtikelBindingSource.MovePrevious()
        ArtikelBindingSource.MoveNext()

        NrTextBox.ReadOnly = False
        NrTextBox.Focus()
        ' The candidate number is one above the Firma row's nächsteArtNummer: 1000 gives 1001, and
        ' if 1001 and 1002 already exist the loop below stops at 1003.
        NeueNummer = Me.FirmaDataGridView.CurrentRow.Cells("nächsteArtNummer").Value + 1
        Dim g As Integer = 0

        'Prüfen ob Nummer vorhanden, wenn ja hochzählen, bis Nummer frei ist

        If ArtikelTableAdapter.NrVorhandenPrüfen(NeueNummer) <> g Then
            Dim f As Integer = 0
            ' Each pass queries the database again; a result of 0 means the number is free.
            Do While ArtikelTableAdapter.NrVorhandenPrüfen(NeueNummer) <> f
                NeueNummer = NeueNummer + 1
            Loop
        End If
        NrTextBox.Focus()
        ' The number is only written into the box; modusneu2 makes NrTextBox_Leave check it again
        ' when the box is left.
        NrTextBox.Text = NeueNummer

    End Sub

    'Löschen
    Private Sub ArtLöschButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtLöschButton.Click
        ' Clears the copy flag so that leaving NrTextBox no longer runs the duplicate check.
        modusneu2 = False
        'Prüfen ob Artikel bei Kunden hinterlegt ! Wenn Ja dann Löschen nicht erlauben !
        If KundenartikelTableAdapter.PruefenNrVorhVorLoesch(NrTextBox.Text) Is Nothing Then

            ' Deletion goes ahead only when the Kundenartikel query returns Nothing for this
            ' number; otherwise the Else branch refuses with a message.
            Dim Retval As MsgBoxResult
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            Retval = MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel)

            If Retval = MsgBoxResult.Ok Then
                Dim Position As Integer = ArtikelBindingSource.Position
                ' Removes the current row from the binding source; UpdateAll below writes the
                ' deletion to the database.
                ArtikelBindingSource.RemoveAt(Position)
                Try
                    ' Validate and EndEdit commit pending edits before UpdateAll sends every
                    ' change of the data set, this deletion included.
                    Me.Validate()
                    Me.ArtikelBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    MsgBox("Satz gelöscht")

                Catch ex As Exception
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    MsgBox("Löschen fehlgeschlagen")

                End Try
                ' Reloads the Artikel table from the database whether the update succeeded or
                ' failed.
                Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)
            End If
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Artikel ist bei Kunden hinterlegt und kann deshalb nicht gelöscht werden!")
        End If
    End Sub

    ''Suchen
    Private Sub ArtSuchButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtSuchButton.Click
        ' Shows the search panel; results follow as soon as text is typed into the fragment boxes.
        SuchBox.Enabled = True
        SuchBox.Visible = True
        Fragment1TextBox.Focus()
    End Sub

    Private Sub Fragmentsuche()
        Dim f1 As String = Fragment1TextBox.Text
        Dim f2 As String = Fragment2TextBox.Text
        Dim f3 As String = Fragment3TextBox.Text
        ' The query takes 18 parameters, and each fragment is passed six times to fill its own six
        ' slots; the result replaces the rows in SFDataDataSet.Artikel.
        Me.ArtikelTableAdapter.SuchFragment123Volltext(Me.SFDataDataSet.Artikel, f1, f1, f1, f1, f1, f1, f2, f2, f2, f2, f2, f2, f3, f3, f3, f3, f3, f3)
    End Sub


    Private Sub FragmentTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Fragment1TextBox.TextChanged
        ' Typing in fragment 1 enables fragment 2, and fragment 2 enables fragment 3, so fragments
        ' are entered in order; every keystroke reruns the search.
        Fragment2TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment2TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Fragment2TextBox.TextChanged
        Fragment3TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment3TextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles Fragment3TextBox.TextChanged
        Fragmentsuche()
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Double-clicking a result sets modusneu and closes the search panel.
        modusneu = True
        SuchBox.Visible = False
    End Sub

    Private Sub DataGridView1_rowstatechanged(sender As System.Object, e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles DataGridView1.RowStateChanged
        ' Runs on each row state change of the grid, such as selection, and recalculates the price
        ' boxes from EKNetto and KalkFaktor; an empty or zero EKNetto leaves them as loaded.
        modusneu = False
        Dim farbe As Color

        If EKNettoTextBox.Text = "" Then
        Else
            If CDbl(EKNettoTextBox.Text) = 0 Then
            Else
                ' Multiplying EKNetto by 1 and rounding only normalises it to two decimals, so
                ' 4.567 becomes 4.57; VKNetto is EKNetto * KalkFaktor, e.g. 4 * 2.5 = 10.
                If EKNettoTextBox.Text <> "" And KalkFaktorTextBox.Text <> "" Then
                    ' Aktualisierung EK Netto
                    EKNettoTextBox.Text = Math.Round(CDbl(EKNettoTextBox.Text) * 1, 2)
                    ' Neu VK Netto anhand von EK Netto und Faktor
                    VKNettoTextBox.Text = Math.Round(CDbl(EKNettoTextBox.Text) * CDbl(KalkFaktorTextBox.Text), 2)
                    'Neu VK Netto um MWST erweitern
                    If StSatzTextBox.Text = "" Then
                        ' An empty StSatz copies VKNetto into VKBrutto unchanged.
                        VKBruttoTextBox.Text = VKNettoTextBox.Text
                    Else
                        VKBruttoTextBox.Text = Math.Round(CDbl(VKNettoTextBox.Text) * (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
                    End If

                    'Ertrag einfärben , Wenn negativ dann Rot
                    If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                        ErtragTextBox.ForeColor = Color.Red
                    Else
                        ErtragTextBox.ForeColor = Color.Green
                    End If

                    ' Ertrag is VKNetto - EKNetto, e.g. 10 - 4 = 6, shown in green; a negative
                    ' result is shown in red.
                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)
                End If

            End If
        End If
    End Sub

    Private Sub AbbruchButton_Click(sender As System.Object, e As System.EventArgs) Handles AbbruchButton.Click
        ' Clearing the fragments raises their TextChanged events and reruns the search, so the
        ' full table is reloaded last.
        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""
        SuchBox.Visible = False
        ArtikelTableAdapter.Fill(SFDataDataSet.Artikel)
    End Sub

    Private Sub DataGridView1_CellContentClick_1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A single click on a result closes the search and disables fragments 2 and 3 again; their
        ' text stays as it was.
        If SuchBox.Visible = True Then
            SuchBox.Visible = False
            Fragment2TextBox.Enabled = False
            Fragment3TextBox.Enabled = False
        End If

        ' Loads the Historie rows for the number now in NrTextBox.
        HistorieTableAdapter.FillByArtikelNr(SFDataDataSet.Historie, NrTextBox.Text)

    End Sub

    Private Sub STSuchButton_Click(sender As System.Object, e As System.EventArgs) Handles STSuchButton.Click
        ' Shows the tax-rate lookup grid; a double-click there fills the tax fields.
        DataGridView8.Visible = True
    End Sub

    Private Sub SteuersatzNrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SteuersatzNrTextBox.TextChanged
        Dim R As Nullable(Of Double)

        ' An empty number clears rate and text without a lookup.
        If SteuersatzNrTextBox.Text = "" Then
            StSatzTextBox.Text = ""
            SteuerTextBox.Text = ""
        Else

            ' StSatzHolen returns a nullable value; no value means no tax row has this number.
            R = SteuerSaetzeTableAdapter.StSatzHolen(SteuersatzNrTextBox.Text)

            If R.HasValue Then

                StSatzTextBox.Text = SteuerSaetzeTableAdapter.StSatzHolen(SteuersatzNrTextBox.Text)
                SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuersatzNrTextBox.Text)
            Else
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Kein gültiger Steuersatz!")
                StSatzTextBox.Text = ""
                SteuerTextBox.Text = ""
                ' Opens the lookup grid so that a valid rate can be picked.
                STSuchButton.PerformClick()
            End If
        End If
    End Sub

    Private Sub DataGridView8_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        ' Cell 0 of the double-clicked row, read as its formatted value, is the key for all three
        ' lookups; setting SteuersatzNrTextBox also raises its TextChanged handler, and the next
        ' two lines then overwrite that handler's results.
        SteuersatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        DataGridView8.Visible = False
        Label2.Visible = True
        ' Focusing VKNetto and then EKNetto makes VKNetto lose focus, so its LostFocus handler
        ' recalculates the prices with the new rate; focus ends in EKNetto.
        VKNettoTextBox.Focus()
        EKNettoTextBox.Focus()
    End Sub

    Private Sub MESuchButton_Click(sender As System.Object, e As System.EventArgs) Handles MESuchButton.Click
        DataGridView2.Visible = True
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        ' As with the tax grid, cell 0 is the key for both lookups; setting MengeneinheitTextBox
        ' also reruns its own TextChanged lookup of METext.
        MengeneinheitTextBox.Text = MEinheitenTableAdapter.NrHolen(DataGridView2.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView2.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        METextBox.Text = MEinheitenTableAdapter.METextHolen(DataGridView2.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView2.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        DataGridView2.Visible = False
        Label2.Visible = True
        ' Focus moves on to the tax number.
        SteuersatzNrTextBox.Focus()
    End Sub

    Private Sub MengeneinheitTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MengeneinheitTextBox.TextChanged
        ' A typed unit number looks up its text at once; an empty box clears the text.
        If MengeneinheitTextBox.Text = "" Then
            METextBox.Text = ""
        Else
            METextBox.Text = MEinheitenTableAdapter.METextHolen(MengeneinheitTextBox.Text)
        End If
    End Sub

    Private Sub TextBoxes_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles OberbegriffTextBox.GotFocus, Bezeichnung1TextBox.GotFocus, Bezeichnung2TextBox.GotFocus, LangtextTextBoxXXX.GotFocus, MengeneinheitTextBox.GotFocus, SteuersatzNrTextBox.GotFocus, KalkFaktorTextBox.GotFocus, ArtSuchButton.Click, ArtKopierenButton.Click, ArtLöschButton.Click, ArtNeuButton.Click, ArtSpeichernButton.Click
        ' Focusing any of the listed boxes or clicking any of the listed buttons hides both lookup
        ' grids.
        DataGridView2.Visible = False
        DataGridView8.Visible = False
    End Sub

    Private Sub EKNettoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KalkFaktorTextBox.LostFocus, EKNettoTextBox.LostFocus
        Dim farbe As Color
        ' Runs when EKNetto or KalkFaktor loses focus; an empty factor becomes 1, so VKNetto then
        ' equals EKNetto.
        If KalkFaktorTextBox.Text = "" Then
            KalkFaktorTextBox.Text = 1
        End If
        ' Prices are recalculated only when StSatz is filled; otherwise the tax lookup opens at
        ' the end.
        If StSatzTextBox.Text <> "" Then
            If EKNettoTextBox.Text = "" Then
                EKNettoTextBox.Text = 0
            End If
            ' With EKNetto 4, KalkFaktor 2.5 and StSatz 19 the results are VKNetto 10, VKBrutto
            ' 11.90 and Ertrag 6 in green.
            If CDbl(EKNettoTextBox.Text) <> 0 Then
                If KalkFaktorTextBox.Text <> "" Then
                    ' Aktualisierung EK Netto
                    EKNettoTextBox.Text = Math.Round(CDbl(EKNettoTextBox.Text) * 1, 2)
                    ' Neu VK Netto anhand von EK Netto und Faktor
                    VKNettoTextBox.Text = Math.Round(CDbl(EKNettoTextBox.Text) * CDbl(KalkFaktorTextBox.Text), 2)
                    'Neu VK Netto um MWST erweitern (VKBruttoTextBox)
                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)
                    ' A rate of 0 leaves VKBrutto equal to VKNetto.
                    If StSatzTextBox.Text = 0 Then
                        VKBruttoTextBox.Text = VKNettoTextBox.Text
                    Else
                        VKBruttoTextBox.Text = Math.Round(CDbl(VKNettoTextBox.Text) * (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
                    End If ' Ende Prozentrechnung Steuer

                    'Ertrag einfärben , Wenn negativ dann Rot
                    If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                        ErtragTextBox.ForeColor = Color.Red
                    Else
                        ErtragTextBox.ForeColor = Color.Green
                    End If

                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)
                End If

            Else
                ' With EKNetto 0 nothing is derived; only Ertrag is shown, equal to VKNetto, and
                ' an empty VKNetto is taken as 0.
                If VKNettoTextBox.Text = "" Then
                    VKNettoTextBox.Text = 0
                End If
                'Ertrag einfärben , Wenn negativ dann Rot
                If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                    ErtragTextBox.ForeColor = Color.Red
                Else
                    ErtragTextBox.ForeColor = Color.Green
                End If

                ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)

            End If

        Else
            STSuchButton.PerformClick()
        End If

    End Sub

    Private Sub VKNettoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VKNettoTextBox.LostFocus
        Dim farbe As Color
        ' Runs when VKNetto loses focus and works backwards: the factor becomes VKNetto / EKNetto,
        ' e.g. 10 / 4 = 2.5, and VKBrutto is rebuilt from the rate.
        If StSatzTextBox.Text <> "" Then
            ' Val reads an empty or non-numeric box as 0, so the division branch runs only with a
            ' nonzero EKNetto.
            If Val(EKNettoTextBox.Text) <> 0 Then
                If VKNettoTextBox.Text <> "" And EKNettoTextBox.Text <> "" Then
                    'Neu VK Netto um MWST erweitern
                    KalkFaktorTextBox.Text = CDbl(VKNettoTextBox.Text) / CDbl(EKNettoTextBox.Text)
                    VKBruttoTextBox.Text = Math.Round(CDbl(VKNettoTextBox.Text) * (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
                    'Ertrag einfärben , Wenn negativ dann Rot
                    If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                        ErtragTextBox.ForeColor = Color.Red
                    Else
                        ErtragTextBox.ForeColor = Color.Green
                    End If
                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)
                End If
            Else
                ' Without EKNetto no factor can be derived; only VKBrutto and Ertrag are updated,
                ' and only for a nonzero VKNetto.
                If Val(VKNettoTextBox.Text) <> 0 Then
                    'Neu VK Netto um MWST erweitern
                    VKBruttoTextBox.Text = Math.Round(CDbl(VKNettoTextBox.Text) * (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
                    'Ertrag einfärben , Wenn negativ dann Rot
                    If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                        ErtragTextBox.ForeColor = Color.Red
                    Else
                        ErtragTextBox.ForeColor = Color.Green
                    End If
                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)
                End If

            End If

        Else
            STSuchButton.PerformClick()
        End If
    End Sub

    Private Sub ErtragTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        VKNettoTextBox.Focus()
    End Sub

    Private Sub VKBruttoTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VKBruttoTextBox.LostFocus
        Dim farbe As Color
        'Neu VK Netto um MWST erweitern
        If StSatzTextBox.Text <> "" Then
            ' Runs when VKBrutto loses focus: the net price is the gross price divided by (rate /
            ' 100 + 1), e.g. 11.90 / 1.19 = 10.00, and the factor then follows as 10 / 4 = 2.5.
            If EKNettoTextBox.Text <> 0 Then
                VKNettoTextBox.Text = Math.Round(CDbl(VKBruttoTextBox.Text) / (CDbl(StSatzTextBox.Text) / 100 + 1), 2)
                KalkFaktorTextBox.Text = CDbl(VKNettoTextBox.Text) / CDbl(EKNettoTextBox.Text)

                'Ertrag einfärben , Wenn negativ dann Rot
                If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                    ErtragTextBox.ForeColor = Color.Red
                Else
                    ErtragTextBox.ForeColor = Color.Green
                End If
                ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)

            End If
        Else
            If StSatzTextBox.Text = "0" Then
                If VKNettoTextBox.Text <> 0 Then
                    VKNettoTextBox.Text = VKBruttoTextBox.Text
                    KalkFaktorTextBox.Text = CDbl(VKNettoTextBox.Text) / CDbl(EKNettoTextBox.Text)

                    'Ertrag einfärben , Wenn negativ dann Rot
                    If CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text) < 0 Then
                        ErtragTextBox.ForeColor = Color.Red
                    Else
                        ErtragTextBox.ForeColor = Color.Green
                    End If
                    ErtragTextBox.Text = CDbl(VKNettoTextBox.Text) - CDbl(EKNettoTextBox.Text)

                End If

            Else
                ' Opens the tax lookup grid instead of converting.
                STSuchButton.PerformClick()
            End If

        End If
    End Sub

    Private Sub ButtonSuchBildPfad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSuchBildPfad.Click
        ' Only a confirmed dialog changes the path; setting ImageLocation shows the chosen picture
        ' at once.
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            BildpfadTextBox.Text = OpenFileDialog1.FileName
            PictureBox1.ImageLocation = BildpfadTextBox.Text
        End If
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' A path containing a drive separator such as C:\ counts as set; any other value hides the
        ' picture.
        If InStr(BildpfadTextBox.Text, ":\") Then
            Try
                Dim altesBild As Image = PictureBox1.Image
                ' The new image is loaded before the old one is disposed, so PictureBox1 never
                ' holds a disposed image; a missing or unreadable file only produces a message.
                PictureBox1.Image = Image.FromFile(BildpfadTextBox.Text)
                If altesBild IsNot Nothing Then altesBild.Dispose()
                PictureBox1.Show()
            Catch ex As Exception
                MsgBox(ex.Message & " : Datei nicht vorhanden!")
            End Try


        Else
            PictureBox1.Hide()


        End If

        ' Any change of selection hides the save button.
        ArtSpeichernButton.Hide()

        ' Keeps the Historie rows in step with the newly selected row.
        HistorieTableAdapter.FillByArtikelNr(SFDataDataSet.Historie, NrTextBox.Text)
    End Sub


    Private Sub NrTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrTextBox.Leave
        Dim f As Integer = 0

        ' The duplicate check applies only in copy mode and only with a non-empty number; a
        ' nonzero result from NrVorhandenPrüfen means the number is taken, and the box is then
        ' passed to Eingaben.Zurueck.
        If modusneu2 = True And NrTextBox.Text <> "" And ArtikelTableAdapter.NrVorhandenPrüfen(NrTextBox.Text) <> f Then
            MsgBox("Artikelnummer : " & NrTextBox.Text & " ist bereits vorhanden !")
            Eingaben.Zurueck(NrTextBox)
        End If

    End Sub


End Class
