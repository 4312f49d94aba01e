' Saves and navigates the document being edited in Positionserfassung. A save copies the header
' text boxes into the current row of DataGridViewVorg, writes that row through UpdateVorgang, then
' writes the positions through their table adapter, and finally makes the main Faktura form
' reload. Vorgangswerte is the shared totals step: save, new position, delete and the totals
' button all call it, so the net, discounted, gross and purchase sums in the text boxes and the
' header row match the position grid. The other handlers move through positions, pick a unit of
' measure, renumber positions and show or hide the purchase figures.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Runtime.CompilerServices
Imports FastReport

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ' Vorgangswerte speichern
    Private Sub ButtonSpeichern_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonSpeichern.Click
        ' Totals are recomputed first so the sum cells copied into the header row below reflect
        ' the positions as they are now.
        Vorgangswerte()
        ' **************** abfangen wenn es keine Positionen hat
        If VorgangsPositionenBindingSource.Count = 0 Then
            ' An empty position list stops the save before anything is written, so no header row
            ' is saved without positions.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            MessageBox.Show("Speichern eines Vrganges ohne Positionen ist nicht zulässig.")
            Exit Sub
        End If
        ' The print buttons are enabled as soon as the save passes the empty check, even if a
        ' write below then fails.
        DruckvorschauButton.Enabled = True
        DruckButton.Enabled = True

        ' Type, number and date are written only for a new document; an existing document keeps
        ' the values its row already holds.
        If VorgangModusneu = True Then
            DataGridViewVorg.CurrentRow.Cells("Vorgangsart").Value = VorgangsartTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("Vorgangsnummer").Value = VorgangsnummerTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("Vorgangsdatum").Value = VorgangsDatumDateTimePicker.Text
        End If
        DataGridViewVorg.CurrentRow.Cells("Oberbegriff").Value = OberbegriffTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Benutzer").Value = Login.Benutzer
        ' If Login.Benutzer is Nothing, the cell gets "nobody" instead, so the user column is
        ' never left empty.
        If Login.Benutzer Is Nothing Then
            DataGridViewVorg.CurrentRow.Cells("Benutzer").Value = "nobody"
        End If
        DataGridViewVorg.CurrentRow.Cells("AnredeVorg").Value = AnredeTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Name1").Value = Name1TextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Name2").Value = Name2TextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Strasse").Value = StrasseTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("PLZ").Value = PLZTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Ort").Value = OrtTextBox.Text
        ' The check box's CheckState is stored rather than a text value, so an indeterminate box
        ' is saved as its own state.
        DataGridViewVorg.CurrentRow.Cells("BruttoKalk").Value = BruttoKalkCheckBox.CheckState
        DataGridViewVorg.CurrentRow.Cells("Rabatt").Value = RabattTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("ZBNr").Value = ZBNrTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("SteuersatzNr").Value = SteuerSatzNrTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("KundenNr").Value = KNrTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("VortextDGV").Value = VortextTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("EndtextDGV").Value = EndtextTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("EKSumme").Value = EKSummeVorgangTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("VKSumme").Value = VKSummeTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value = VKSummeRabTextBox.Text
        ' The tax amount is gross minus the discounted net text. For example, 119 and 100 give
        ' 19.
        DataGridViewVorg.CurrentRow.Cells("Steuerbetrag").Value = CDbl(VKSummeBruttoTextBox.Text - CDbl(VKSummeRabTextBox.Text))
        DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value = VKSummeBruttoTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Steuersatz").Value = StSatzTextBox.Text
        DataGridViewVorg.CurrentRow.Cells("Mail").Value = MailTextBox.Text

        Try
            ' Every column of the current row is passed, including ones this method never sets
            ' (printed flag, status, font settings for the opening and closing texts, origin), so
            ' they are written back with the values the row already holds. IDDGV goes last and
            ' identifies the row to update.
            VorgaengeTableAdapter.UpdateVorgang(DataGridViewVorg.CurrentRow.Cells("Vorgangsart").Value, DataGridViewVorg.CurrentRow.Cells("VorgangsDatum").Value, DataGridViewVorg.CurrentRow.Cells("Oberbegriff").Value,
                                                DataGridViewVorg.CurrentRow.Cells("KundenNr").Value, DataGridViewVorg.CurrentRow.Cells("Name1").Value, DataGridViewVorg.CurrentRow.Cells("Name2").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Strasse").Value, DataGridViewVorg.CurrentRow.Cells("PLZ").Value, DataGridViewVorg.CurrentRow.Cells("Ort").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Vorgangsnummer").Value, DataGridViewVorg.CurrentRow.Cells("AnredeVorg").Value,
                                                DataGridViewVorg.CurrentRow.Cells("gedruckt").Value,
                                                DataGridViewVorg.CurrentRow.Cells("DruckDatum").Value,
                                                DataGridViewVorg.CurrentRow.Cells("imRABuch").Value, DataGridViewVorg.CurrentRow.Cells("Status").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Benutzer").Value,
                                                DataGridViewVorg.CurrentRow.Cells("ZBNr").Value, DataGridViewVorg.CurrentRow.Cells("EKSumme").Value, DataGridViewVorg.CurrentRow.Cells("VKSumme").Value,
                                                DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value, DataGridViewVorg.CurrentRow.Cells("BruttoKalk").Value, DataGridViewVorg.CurrentRow.Cells("Rabatt").Value,
                                                DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value, DataGridViewVorg.CurrentRow.Cells("RO").Value, DataGridViewVorg.CurrentRow.Cells("VortextDGV").Value,
                                                DataGridViewVorg.CurrentRow.Cells("SchriftartVT").Value, DataGridViewVorg.CurrentRow.Cells("SchriftgrösseVT").Value, DataGridViewVorg.CurrentRow.Cells("SchriftstilFettVT").Value, DataGridViewVorg.CurrentRow.Cells("SchriftstilKursivVT").Value, DataGridViewVorg.CurrentRow.Cells("UnterstrichenVT").Value, DataGridViewVorg.CurrentRow.Cells("FarbeVT").Value,
                                                DataGridViewVorg.CurrentRow.Cells("SchriftartET").Value, DataGridViewVorg.CurrentRow.Cells("EndtextDGV").Value,
                                                DataGridViewVorg.CurrentRow.Cells("SchriftgrösseET").Value, DataGridViewVorg.CurrentRow.Cells("SchriftstilFettET").Value, DataGridViewVorg.CurrentRow.Cells("SchriftstilKursivET").Value, DataGridViewVorg.CurrentRow.Cells("UnterstrichenET").Value, DataGridViewVorg.CurrentRow.Cells("FarbeET").Value, DataGridViewVorg.CurrentRow.Cells("HerkunftNr").Value, DataGridViewVorg.CurrentRow.Cells("HerkunftArt").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Gebucht").Value, DataGridViewVorg.CurrentRow.Cells("abgeschlossen").Value,
                                                DataGridViewVorg.CurrentRow.Cells("offizielleVorgangsnummer").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Steuerbetrag").Value, DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value, DataGridViewVorg.CurrentRow.Cells("Steuersatz").Value,
                                                DataGridViewVorg.CurrentRow.Cells("Mail").Value, DataGridViewVorg.CurrentRow.Cells("IDDGV").Value)

        Catch ex As Exception
            ' A failed header write ends the save before the positions are written, so positions
            ' are never saved for a header that failed.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            MessageBox.Show("Es ist ein Fehler aufgetreten - Speichern Vorgangsdaten, bitte an Hersteller melden!")
            ' die Vorgangsnummer wurde schon bei Vortextanzeige inkrementiert, darum muss sie hier gleich dekrementiert werden
            ' Only a new document drew a number; an existing one leaves the counter as it is.
            If VorgangModusneu = False Then Exit Sub
            ' The counter written back is chosen by Faktura.VArt and receives this document's own
            ' number. For any type other than the five listed, no counter is touched.
            If Faktura.VArt = "Angebot" Then
                FirmaTableAdapter.SchreibenANGNummer(CInt(VorgangsnummerTextBox.Text))
            ElseIf Faktura.VArt = "Auftrag" Then
                FirmaTableAdapter.SchreibenAUNummer(CInt(VorgangsnummerTextBox.Text))
            ElseIf Faktura.VArt = "Lieferschein" Then
                FirmaTableAdapter.SchreibenLSNummer(CInt(VorgangsnummerTextBox.Text))
            ElseIf Faktura.VArt = "Rechnung" Then
                FirmaTableAdapter.SchreibenRENummer(CInt(VorgangsnummerTextBox.Text))
            ElseIf Faktura.VArt = "Gutschrift" Then
                FirmaTableAdapter.SchreibenGSNummer(CInt(VorgangsnummerTextBox.Text))
            End If
            Exit Sub
        End Try

        ' Validate and EndEdit commit the pending grid edit into SFDataDataSet, so Update also
        ' sends the row that is still being edited.
        Try
            Validate()
            VorgangsPositionenBindingSource.EndEdit()
            VorgangsPositionenTableAdapter.Update(Me.SFDataDataSet)
            ' The Exclamation sound is the only signal that both writes succeeded.
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            MessageBox.Show("Es ist ein Fehler aufgetreten - SpeichernPositionen, bitte an Hersteller melden!")
            Exit Sub
        End Try

        ' ************ Hauptform refresh
        Faktura.Enabled = True
        ' The main form's hidden refresh button is clicked for it. Faktura is enabled and the
        ' button shown just for this call, because PerformClick raises no Click on a button that
        ' cannot be selected. Faktura is then disabled again while this form stays open.
        Faktura.ButtonRefreshNachNeu.Visible = True
        Faktura.ButtonRefreshNachNeu.PerformClick()
        Faktura.ButtonRefreshNachNeu.Visible = False
        Faktura.Enabled = False

    End Sub

    ' End-Button
    Private Sub ButtonEnde_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEnde.Click
        ' The save prompt appears only when the document is not locked, not read-only, not closed
        ' and has at least one position. In every other case the form just closes.
        If Faktura.NetLock = False And Faktura.ROW = False And Faktura.VorgAbgeschlossen = False And VorgangsPositionenBindingSource.Count > 0 Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            Dim Antwort As MsgBoxResult = MsgBox("Vorgang Speichern ?", MsgBoxStyle.YesNo)
            If Antwort = MsgBoxResult.Yes Then
                If VorgangsPositionenBindingSource.Count = 0 Then
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
                    MessageBox.Show("Speichern eines Vrganges ohne Positionen ist nicht zulässig.")
                    Exit Sub
                End If
                ' Saving runs through the save button's handler, so closing applies the same
                ' checks and writes as a direct save.
                ButtonSpeichern.PerformClick()
            Else
                ' When the user declines, only a new document triggers the main form refresh.
                ' Faktura is left enabled afterwards, unlike after a save.
                If VorgangModusneu = True Then
                    Faktura.Enabled = True
                    Faktura.ButtonRefreshNachNeu.Visible = True
                    Faktura.ButtonRefreshNachNeu.PerformClick()
                    Faktura.ButtonRefreshNachNeu.Visible = False
                End If
            End If
        End If
        ' Close runs on every path except the empty-positions exit inside the Yes branch.
        Close()
    End Sub

    ' UP-Button
    Private Sub ButtonUP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUP.Click
        ' The BindingSource moves stop at the first and last row without raising an error, so
        ' repeated clicks at either end do nothing.
        VorgangsPositionenBindingSource.MovePrevious()
    End Sub

    ' Down-Button
    Private Sub ButtonDown_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDown.Click
        VorgangsPositionenBindingSource.MoveNext()
    End Sub

    ' Anfang-Button
    Private Sub ButtonPOS1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonPOS1.Click
        VorgangsPositionenBindingSource.MoveFirst()
    End Sub

    ' Ende-Button
    Private Sub ButtonEND_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEND.Click
        VorgangsPositionenBindingSource.MoveLast()
    End Sub

    ' sucht Mengen
    Private Sub MESuchButton_Click(sender As System.Object, e As System.EventArgs) Handles MESuchButton.Click
        'DataGridView-MEs
        MEinheitenTableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
        ' The units table is reloaded from the database on every click, then the picker grid is
        ' shown at a fixed size.
        DataGridViewME.Size = New System.Drawing.Size(250, 120)
        DataGridViewME.Visible = True
    End Sub

    ' Uebertragung gewaehlte Mengeneinheit
    Private Sub DataGridViewME_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewME.CellDoubleClick
        ' Despite its name, the handler runs on double-click. It copies the TextME cell of the
        ' chosen row, hides the picker and returns focus to the unit box.
        MengeneinheitTextBox.Text = DataGridViewME.CurrentRow.Cells("TextME").Value
        DataGridViewME.Visible = False
        MengeneinheitTextBox.Focus()
    End Sub

    ' Neue Position
    Private Sub PosNeuInsButton_Click(sender As System.Object, e As System.EventArgs) Handles PosNeuInsButton.Click
        ' The insert flag is set before PosEinfügen runs, so that routine sees that a position is
        ' being inserted.
        PosInsertMode = True ' pos einfügen
        PosEinfügen()
        ' The article search box and grid open only when the position grid has rows. They are
        ' placed at fixed coordinates below the positions, and the article table is refilled each
        ' time.
        If DataGridViewPos.RowCount > 0 Then
            DataGridViewArtDB.Location = New Point(155, 512)
            DataGridViewArtDB.Size = New System.Drawing.Size(1106, 200)
            SuchBoxArtikel.Size = New System.Drawing.Size(457, 70)
            SuchBoxArtikel.Location = New Point(155, 436)
            SuchBoxArtikel.Visible = True
            FragmentArt1TextBox.Focus()
            DataGridViewArtDB.Visible = True
            ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)

        End If
        ' A new position starts with quantity 1, and the totals are recomputed with it.
        MengeTextBox.Text = 1
        Vorgangswerte()
    End Sub

    ' sortiert die Pos-gridzeilen nach Positionsnummer
    Private Sub PosSortButton_Click(sender As System.Object, e As System.EventArgs)
        ' An empty list returns at once. Otherwise the grid is sorted ascending by the PosNummer
        ' column.
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        Dim aktuellePos As Integer = VorgangsPositionenBindingSource.Position
        DataGridViewPos.Sort(PosNummer, System.ComponentModel.ListSortDirection.Ascending)

    End Sub

    ' re-numeriert Positionsnummern
    Private Sub NumButton_Click(sender As System.Object, e As System.EventArgs) Handles NumButton.Click
        ' Walks the rows through the binding source and writes the running index into the current
        ' row. Three rows become 1, 2 and 3. This relies on the grid's current row following the
        ' binding source, and the walk ends on the last row.
        VorgangsPositionenBindingSource.MoveFirst()
        For i As Integer = 1 To VorgangsPositionenBindingSource.Count
            DataGridViewPos.CurrentRow.Cells("PosNummer").Value = i
            VorgangsPositionenBindingSource.MoveNext()
        Next

    End Sub

    ' Ausblenden der Einkaufssummen wenn Auftraggeber es wünscht
    Private Sub AusblendButton_Click(sender As System.Object, e As System.EventArgs) Handles AusblendButton.Click
        ' Label28's visibility decides which way the toggle goes. All six purchase-related
        ' controls are shown or hidden together.
        If Label28.Visible = True Then
            Label28.Visible = False
            Label30.Visible = False
            LabelEKSummeVorgang.Visible = False
            KFVorgangTextBox.Visible = False
            ErtragVorgangTextBox.Visible = False
            EKSummeVorgangTextBox.Visible = False
        Else
            Label28.Visible = True
            Label30.Visible = True
            LabelEKSummeVorgang.Visible = True
            KFVorgangTextBox.Visible = True
            ErtragVorgangTextBox.Visible = True
            EKSummeVorgangTextBox.Visible = True
        End If

    End Sub

    Private Sub DataGridViewPos_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs)


    End Sub

    ' es sollen alle gewählten Position gelöscht werden
    Private Sub PosLoeschButton_Click(sender As System.Object, e As System.EventArgs) Handles PosLoeschButton.Click
        ' The deleted row's ID is added to LöschPos with a trailing comma. For example, deleting
        ' ID 7 appends "7,".
        If DataGridViewPos.RowCount > 0 Then
            LöschPos = LöschPos & CStr(DataGridViewPos.CurrentRow.Cells("ID").Value) & ","
            ' wenn der Vorgang nur eine Position hat
            If VorgangsPositionenBindingSource.Count = 1 Then
                EKSummeTextBox.Text = 0
                VKSummeTextBox.Text = 0
                VKSummeRabTextBox.Text = 0
                VKSummeBruttoTextBox.Text = 0
                KFVorgangTextBox.Text = 0
                ErtragVorgangTextBox.Text = 0
                VorgangsPositionenBindingSource.RemoveAt(VorgangsPositionenBindingSource.Position)
            Else ' mehrere ..
                VorgangsPositionenBindingSource.RemoveAt(VorgangsPositionenBindingSource.Position)
            End If
        End If

        ' Save errors after a delete are swallowed. The reload below then shows what the database
        ' actually holds.
        Try
            Validate()
            VorgangsPositionenBindingSource.EndEdit()
            VorgangsPositionenTableAdapter.Update(Me.SFDataDataSet)
        Catch ex As Exception
        End Try
        ' Positions are reloaded for this document's number and type, which are read from the
        ' header text boxes.
        VorgangsPositionenTableAdapter.FillByVorgNrArt(Me.SFDataDataSet.VorgangsPositionen, CInt(VorgangsnummerTextBox.Text), VorgangsartTextBox.Text)
        Vorgangswerte()

    End Sub

    ''' <summary>
    ''' Recomputes the totals on demand, for example after a position is edited by hand.
    ''' </summary>
    Private Sub VorgangswerteButton_Click(sender As System.Object, e As System.EventArgs) Handles VorgangswerteButton.Click
        Vorgangswerte()
    End Sub

    ''' <summary>
    ''' Recomputes the document totals from the position grid and writes them into the total text
    ''' boxes and the current header row. It does nothing while a position is being created or when
    ''' the grid is empty.
    ''' </summary>
    Private Sub Vorgangswerte()
        If PositionModusNeu = True Then Exit Sub
        If DataGridViewPos.RowCount > 0 Then
            ' The current position is saved here and restored after the loop, so the row the user
            ' was on stays selected.
            Dim AktuellePos As Integer = VorgangsPositionenBindingSource.Position
            PosGridZeileFüllen()
            ' The sums are built up directly in the text boxes. With one operand numeric, + adds
            ' rather than joins, so each box holds a running number.
            EKSummeVorgangTextBox.Text = 0
            VKSummeTextBox.Text = 0
            VKSummeRabTextBox.Text = 0
            VKSummeBruttoTextBox.Text = 0
            For i As Integer = 0 To DataGridViewPos.RowCount - 1
                ' Only rows whose status is "normal" count. For example, VKNetto 10 and quantity 3
                ' add 30 to the net sum, while the discounted sum adds the row's own
                ' VKNettoRabGesamt.
                If DataGridViewPos.Item("StatusPos", i).Value = "normal" Then VKSummeTextBox.Text = VKSummeTextBox.Text + DataGridViewPos.Item("VKNetto", i).Value * DataGridViewPos.Item("MengePos", i).Value
                If DataGridViewPos.Item("StatusPos", i).Value = "normal" Then VKSummeRabTextBox.Text = VKSummeRabTextBox.Text + DataGridViewPos.Item("VKNettoRabGesamt", i).Value
                ' Gross is the discounted net so far times one plus the tax rate, rounded to two
                ' places. For example, 100 at 19 gives 119.
                If DataGridViewPos.Item("StatusPos", i).Value = "normal" Then VKSummeBruttoTextBox.Text = Math.Round(CDbl(VKSummeRabTextBox.Text) * (1 + CDbl(StSatzTextBox.Text) / 100), 2)
                If DataGridViewPos.Item("StatusPos", i).Value = "normal" Then EKSummeVorgangTextBox.Text = EKSummeVorgangTextBox.Text + (DataGridViewPos.Item("EKNetto", i).Value * DataGridViewPos.Item("MengePos", i).Value)
            Next

            'Vorgang 
            DataGridViewVorg.CurrentRow.Cells("VKSumme").Value = VKSummeTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value = VKSummeRabTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value = VKSummeBruttoTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("EKSumme").Value = EKSummeVorgangTextBox.Text
            DataGridViewVorg.CurrentRow.Cells("Steuerbetrag").Value = CDbl(VKSummeBruttoTextBox.Text) - CDbl(VKSummeRabTextBox.Text)
            DataGridViewVorg.CurrentRow.Cells("Steuersatz").Value = StSatzTextBox.Text

            ' The factor is discounted net divided by the purchase sum, and the yield is their
            ' difference. For example, 150 against 100 gives 1.5 and 50.
            KFVorgangTextBox.Text = CDbl(VKSummeRabTextBox.Text) / CDbl(EKSummeVorgangTextBox.Text)
            ErtragVorgangTextBox.Text = CDbl(VKSummeRabTextBox.Text) - CDbl(EKSummeVorgangTextBox.Text)

            VorgangsPositionenBindingSource.Position() = AktuellePos

            ' Both boxes turn green only for a positive yield. A yield of zero or less turns them
            ' red.
            If CDbl(VKSummeRabTextBox.Text) - CDbl(EKSummeVorgangTextBox.Text) > 0 Then
                KFVorgangTextBox.BackColor = Color.LightGreen
                ErtragVorgangTextBox.BackColor = Color.LightGreen
            Else
                KFVorgangTextBox.BackColor = Color.Red
                ErtragVorgangTextBox.BackColor = Color.Red
            End If

        End If
    End Sub

End Class
