Partial Class Kundenstamm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a customer's history, contacts, document archive and mail journal through table
    ''' adapters, and lists files from a process directory in DataGridViewFiles. A row change in
    ''' DataGridView1 loads contacts and lookup texts. A tab change sets Verzeichnis and
    ''' KundeArchiv, creates the customer folder and refreshes the archive list and the
    ''' document-type tree in TreeView2. The file lists scan Verzeichnis and all its subdirectories
    ''' and keep names that contain both a process word and the customer number; Label10 remembers
    ''' the word for the date filter. The document buttons set the shared DokNeu and DateiTyp before
    ''' the modal DokArch dialog opens, and refill the archive after it closes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FragmentTextBox1.Clear()
        ' The whole history is reloaded for the number in KNrTextBox, passed as text rather than
        ' converted.
        Me.HistorieTableAdapter.FillByKundeAlles(Me.SFDataDataSet.Historie, Me.KNrTextBox.Text)
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Any row change counts as an unedited record, so the save button is hidden and copying is
        ' offered.
        KundeSpeichernButton.Hide()
        KundeKopierenButton.Show()

        Dim KDNummer As String
        Dim Ausnahme As Exception

        ' Errors are swallowed. With no current row, or an empty or non-numeric KNr cell, CInt
        ' throws before FillByKNr runs, so the contacts table keeps its previous rows.
        Try
            KDNummer = DataGridView1.CurrentRow.Cells("KNr").Value
            Me.AnsprechpartnerKundeTableAdapter.FillByKNr(Me.SFDataDataSet.AnsprechpartnerKunde, CInt(KDNummer))
        Catch Ausnahme
        End Try

        ' The lookups are skipped while no customer number is shown.
        If KNrTextBox.Text <> "" Then
            ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(StandardZBNrTextBox.Text)
            StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(SteuersatzNrTextBox.Text)
            SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuersatzNrTextBox.Text)

            ' Archive path is the company base path plus "\Kunden\" plus the number. For example,
            ' base "D:\Archiv" and KNr "10023" give "D:\Archiv\Kunden\10023".
            KundeArchiv = FirmaTableAdapter.HolenDokArchPfad & "\Kunden\" & KNrTextBox.Text
            HolenUmsätze()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Verzeichnis is taken from the company grid before the empty-number check, so it is set
        ' even when no customer is shown.
        Verzeichnis = FirmaDataGridView.CurrentRow.Cells("VorgangsArchivpfad").Value
        If KNrTextBox.Text = "" Then Exit Sub
        KundeArchiv = FirmaTableAdapter.HolenDokArchPfad & "\Kunden\" & KNrTextBox.Text

        ' The folder is created here, so later copies into the archive find it.
        If My.Computer.FileSystem.DirectoryExists(KundeArchiv) = False Then
            My.Computer.FileSystem.CreateDirectory(KundeArchiv)
        End If
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, KNrTextBox.Text)
        ' Rebuilds the document-type tree from the database.
        ButtonTreeViewAkt.PerformClick()
        ' CInt throws on a number that is not numeric, and nothing here catches it.
        Me.MailJournalTableAdapter.FillByKNr(Me.SFDataDataSet.MailJournal, CInt(KNrTextBox.Text))

    End Sub

    Private Sub DataGridViewFiles_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFiles.CellDoubleClick
        ' The full path joins the stored directory and the file name with a backslash.
        Oeffnen.Anzeigen(DataGridViewFiles.CurrentRow.Cells("Speicherort").Value.ToString & "\" & DataGridViewFiles.CurrentRow.Cells("Dateiname").Value)

    End Sub

    Private Sub TextBoxFragment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxFragment.TextChanged
        ' Walks the list from the top and stops on the first file name containing the fragment.
        ' With no match, MoveNext stays on the last row, so the loop ends there. An empty fragment
        ' makes InStr return 1, so clearing the box selects the first row.
        Me.BindingSourceFiles.MoveFirst()
        For i = 0 To Me.BindingSourceFiles.Count - 1
            If InStr(DataGridViewFiles.CurrentRow.Cells("Dateiname").Value, TextBoxFragment.Text) <> 0 Then
                Exit For
            End If
            Me.BindingSourceFiles.MoveNext()

        Next

    End Sub

    Private Sub ButtonResetFragment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonResetFragment.Click
        TextBoxFragment.Clear()
    End Sub

    Private Sub ButtonResetDatum1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonResetDatum1.Click
        ' The text is converted to a date using the current culture. Under a German culture
        ' "01.01" becomes 1 January of the current year. ResetText sets the end picker to the
        ' current date and time, and the filter then runs at once.
        DateTimePickerAb1.Value = "01.01"
        DateTimePickerBis1.ResetText()
        ButtonFiltern1.PerformClick()
    End Sub

    Private Sub ButtonFiltern1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFiltern1.Click
        Dim Zähler As Integer = 0

        ' Same scan as HolenVorgänge, but a file must also have been last written inside the
        ' picker range. Both bounds are inclusive and compare full date and time.
        Me.DataGridViewFiles.Rows.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
          Verzeichnis & "\", FileIO.SearchOption.SearchAllSubDirectories)

            FileName = My.Computer.FileSystem.GetName(foundFile)
            FileInform = My.Computer.FileSystem.GetFileInfo(foundFile)
            FileXtention = FileInform.Extension

            If FileInform.LastWriteTime >= DateTimePickerAb1.Value And FileInform.LastWriteTime <= DateTimePickerBis1.Value Then

                ' Both the remembered process word and the customer number must occur in the name.
                ' For example, "Rechnung_10023.pdf" matches for "Rechnung" and "10023". An empty
                ' number or label makes InStr return 1, so that condition then matches every file.
                If (InStr(FileName, Label10.Text) > 0) And InStr(FileName, KNrTextBox.Text) > 0 Then
                    ' The cell writes go to CurrentRow, so they rely on each AddNew row becoming
                    ' current.
                    BindingSourceFiles.AddNew()
                    DataGridViewFiles.CurrentRow.Cells("DateiName").Value = FileName
                    DataGridViewFiles.CurrentRow.Cells("Datum").Value = FileInform.LastWriteTime
                    DataGridViewFiles.CurrentRow.Cells("Speicherort").Value = FileInform.Directory
                End If
            End If

        Next
        ' After the scan the first listed file is selected.
        BindingSourceFiles.MoveFirst()
    End Sub

    Private Sub ButtonRechnungen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonRechnungen.Click
        ' The list is built before Label10 is set. Label10 keeps the word so that ButtonFiltern1
        ' can apply the date range to the same process type.
        HolenVorgänge("Rechnung")
        Label10.Text = "Rechnung"
    End Sub

    Private Sub ButtonAngebote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAngebote.Click
        HolenVorgänge("Angebot")
        Label10.Text = "Angebot"
    End Sub

    Private Sub ButtonAufträge_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonAufträge.Click
        HolenVorgänge("Auftrag")
        Label10.Text = "Auftrag"
    End Sub

    Private Sub ButtonLieferscheine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonLieferscheine.Click
        HolenVorgänge("Lieferschein")
        Label10.Text = "Lieferschein"
    End Sub

    Private Sub ButtonGutschriften_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGutschriften.Click
        HolenVorgänge("Gutschrift")
        Label10.Text = "Gutschrift"
    End Sub

    ''' <summary>
    ''' Vorgangsart is untyped, so InStr receives whatever the buttons pass. There is no date
    ''' restriction here. If Verzeichnis is not an existing directory, GetFiles raises the error to
    ''' the clicking handler.
    ''' </summary>
    Private Sub HolenVorgänge(ByVal Vorgangsart)
        Dim Zähler As Integer = 0

        Me.DataGridViewFiles.Rows.Clear()

        For Each foundFile As String In My.Computer.FileSystem.GetFiles( _
          Verzeichnis & "\", FileIO.SearchOption.SearchAllSubDirectories)

            FileName = My.Computer.FileSystem.GetName(foundFile)
            FileInform = My.Computer.FileSystem.GetFileInfo(foundFile)
            FileXtention = FileInform.Extension

            If (InStr(FileName, Vorgangsart) > 0) And InStr(FileName, KNrTextBox.Text) > 0 Then
                BindingSourceFiles.AddNew()
                DataGridViewFiles.CurrentRow.Cells("DateiName").Value = FileName
                DataGridViewFiles.CurrentRow.Cells("Datum").Value = FileInform.LastWriteTime
                DataGridViewFiles.CurrentRow.Cells("Speicherort").Value = FileInform.Directory

            End If
        Next
        BindingSourceFiles.MoveFirst()
    End Sub

    ''' <summary>
    ''' WerDenn is untyped, so BringToFront, autosize, backcolor, size and Font are resolved at run
    ''' time on whatever control is passed.
    ''' </summary>
    Private Sub IchWachse(ByVal WerDenn, ByVal Breite, ByVal Höhe)
        WerDenn.BringToFront()
        WerDenn.autosize = True
        WerDenn.backcolor = Color.White
        WerDenn.size = New Size(Breite, Höhe)
        WerDenn.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Restores the gray background, the given size and the 8.25 point font. The AutoSize set here
    ''' belongs to the form, not to the control.
    ''' </summary>
    Private Sub IchSchrumpfe(ByVal WerDenn, ByVal Breite, ByVal Höhe)
        WerDenn.backcolor = Color.WhiteSmoke
        Me.AutoSize = True
        WerDenn.size = New Size(Breite, Höhe)
        WerDenn.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular)
    End Sub

    Private Sub Tel1TextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tel1TextBox.MouseMove
        ' MouseMove fires repeatedly while the pointer moves, so the enlargement and a new Font
        ' are applied on every move. MouseLeave returns the box to 146 by 20.
        IchWachse(Tel1TextBox, 200, 60)
    End Sub

    Private Sub Tel1TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tel1TextBox.MouseLeave
        IchSchrumpfe(Tel1TextBox, 146, 20)
    End Sub

    Private Sub FunkTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FunkTextBox.MouseMove
        IchWachse(FunkTextBox, 200, 60)
    End Sub

    Private Sub FunkTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FunkTextBox.MouseLeave
        IchSchrumpfe(FunkTextBox, 146, 20)
    End Sub

    Private Sub Tel2TextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tel2TextBox.MouseMove
        IchWachse(Tel2TextBox, 200, 60)
    End Sub

    Private Sub Tel2TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tel2TextBox.MouseLeave
        IchSchrumpfe(Tel2TextBox, 146, 20)
    End Sub

    Private Sub MailTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MailTextBox.MouseMove
        IchWachse(MailTextBox, 200, 60)
    End Sub

    Private Sub MailTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MailTextBox.MouseLeave
        IchSchrumpfe(MailTextBox, 146, 20)
    End Sub

    Private Sub WebTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebTextBox.MouseMove
        IchWachse(WebTextBox, 200, 60)
    End Sub

    Private Sub WebTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebTextBox.MouseLeave
        IchSchrumpfe(WebTextBox, 146, 20)
    End Sub

    Private Sub FaxTextBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FaxTextBox.MouseMove
        IchWachse(FaxTextBox, 200, 60)
    End Sub

    Private Sub FaxTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FaxTextBox.MouseLeave
        IchSchrumpfe(FaxTextBox, 146, 20)
    End Sub

    Private Sub ButtonWord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWord.Click
        ' DokNeu and DateiTyp are shared fields set before the modal dialog opens. After it closes
        ' the archive list is refilled, so an entry the dialog added appears.
        DokNeu = True
        DateiTyp = ".docx"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub ButtonExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonExcel.Click
        DokNeu = True
        DateiTyp = ".xlsx"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub ButtonOOWriter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOOWriter.Click
        DokNeu = True
        DateiTyp = ".odt"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub ButtonWordpad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWordpad.Click
        DokNeu = True
        DateiTyp = ".rtf"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub ButtonEditor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEditor.Click
        DokNeu = True
        DateiTyp = ".txt"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub ButtonOOCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOOCalc.Click
        DokNeu = True
        DateiTyp = ".ods"
        DokArch.ShowDialog()
        Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Me.KNrTextBox.Text)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Company cells are addressed by designer column names, so renaming those columns breaks
        ' the start address.
        FirmaStrasse = Me.FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn34").Value
        FirmaStrasse = FirmaStrasse & ",+"
        FirmaStrasse = UTF8Codierung(FirmaStrasse)
        FirmaOrt = Trim(Me.FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn36").Value) & "+" & Trim(Me.FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn37").Value)
        FirmaOrt = UTF8Codierung(FirmaOrt)
        Strasse = Trim(Me.StrasseTextBox.Text) & ","
        Ort = Trim(Me.OrtTextBox.Text)
        Strasse = UTF8Codierung(Strasse)
        Ort = UTF8Codierung(Ort)

        Dim TeileDerUrl As String

        ' The company address becomes the route start and the customer address the destination.
        ' For example, "Am Markt 3", PLZ "12345", Ort "Müllheim" give
        ' daddr=Am+Markt+3,12345+M%C3%BCllheim,+Germany). The postal code is trimmed but not
        ' encoded.
        TeileDerUrl = "http://maps.google.de/maps?saddr=" & FirmaStrasse & FirmaOrt & "+Germany" & "&daddr=" & Strasse & Trim(PLZTextBox.Text) & "+" & Ort & ",+Germany)"
        Oeffnen.Anzeigen(TeileDerUrl)

    End Sub

    ''' <summary>
    ''' Spaces are replaced first, then ß and the six umlauts; all other characters, "&amp;"
    ''' included, pass through. For example, "Bad Tölz" becomes "Bad+T%C3%B6lz" and "Straße" becomes
    ''' "Strasse".
    ''' </summary>
    Private Function UTF8Codierung(ByVal Wen)
        Wen = Replace(Wen, " ", "+")
        Wen = Replace(Wen, "ß", "ss")
        Wen = Replace(Wen, "ö", "%C3%B6")
        Wen = Replace(Wen, "Ö", "%C3%96")
        Wen = Replace(Wen, "ä", "%C3%A4")
        Wen = Replace(Wen, "Ä", "%C3%84")
        Wen = Replace(Wen, "ü", "%C3%BC")
        Wen = Replace(Wen, "Ü", "%C3%9C")
        Return Wen
    End Function

    Private Sub ButtonDokArt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDokArt.Click

        If DokArtenDataGridView.Visible = False Then
            ButtonDokArt.Text = "Vorbelegung DokArt Ausblenden"
            ' The preset grid is placed at a fixed pixel position on the form.
            DokArtenDataGridView.Location = New Point(977, 26)
            DokArtenDataGridView.Size = New Size(300, 220)
            DokArtenDataGridView.Visible = True
        Else
            If DokArtenDataGridView.Visible = True Then
                Try
                    ' Me.Validate is this form's own Validate, so it also writes the customer
                    ' boxes into the current customer row and ends any contact cell edit before
                    ' the presets are saved.
                    Me.Validate()
                    Me.DokArtenBindingSource.EndEdit()
                    Me.DokArtenTableAdapter.Update(Me.SFDataDataSet)

                Catch Ausnahme As Exception
                    MsgBox("Uuups- Vorbelegung Doks")
                End Try
                ' Runs after a failed save too, so the tree is rebuilt from the database and the
                ' grid is hidden either way.
                ButtonTreeViewAkt.PerformClick()
                ButtonDokArt.Text = "Vorbelegung DokArt bearbeiten"
                DokArtenDataGridView.Visible = False

            End If
        End If
    End Sub

    Private Sub ButtonTreeViewAkt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTreeViewAkt.Click
        ' The loop reads the grid's current row while moving the binding source, so it depends on
        ' the grid being bound to DokArtenBindingSource. The two fixed nodes come first, so
        ' document types start at node index 2. An empty table adds only the fixed nodes.
        Me.DokArtenTableAdapter.Fill(Me.SFDataDataSet.DokArten)
        Me.DokArtenBindingSource.MoveFirst()
        Me.TreeView2.Nodes.Clear()
        Me.TreeView2.Nodes.Add("alle Dokumente")
        Me.TreeView2.Nodes.Add("ohne DokumentenArt")
        For i As Integer = 0 To Me.DokArtenBindingSource.Count - 1
            Me.TreeView2.Nodes.Add(DokArtenDataGridView.CurrentRow.Cells(0).Value)
            Me.DokArtenBindingSource.MoveNext()
        Next
        Me.DokArtenBindingSource.MoveFirst()
    End Sub

    Private Sub ButtonDateiZufügen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDateiZufügen.Click
        Dim ExstentPfadDateiName As String

        ' The folder is checked and created again here, so adding a file works before any tab
        ' change.
        KundeArchiv = FirmaTableAdapter.HolenDokArchPfad & "\Kunden\" & KNrTextBox.Text

        If My.Computer.FileSystem.DirectoryExists(KundeArchiv) = False Then
            My.Computer.FileSystem.CreateDirectory(KundeArchiv)
        End If

        ' DialogResult.Cancel has the value 2, and the string is converted for the comparison, so
        ' any other result goes on.
        If OpenFileDialog1.ShowDialog <> "2" Then
            ExstentPfadDateiName = OpenFileDialog1.FileName
            ' Overwriting only replaces the file on disk. No second archive entry is added.
            If My.Computer.FileSystem.FileExists(KundeArchiv & "\" & OpenFileDialog1.SafeFileName) Then
                If MsgBox("Datei schon vorhanden. Überschreiben?", vbOKCancel) = vbOK Then
                    My.Computer.FileSystem.CopyFile(ExstentPfadDateiName, KundeArchiv & "\" & OpenFileDialog1.SafeFileName, True)
                End If
            Else
                My.Computer.FileSystem.CopyFile(ExstentPfadDateiName, KundeArchiv & "\" & OpenFileDialog1.SafeFileName)
                ' The new grid row shows the entry at once. The record itself is written to the
                ' database by InsertArchEintrag, with the file name as both description and file
                ' name and today's date as a short date string.
                Me.DokArchivBindingSource.AddNew()
                Me.DokArchivBindingSource.MoveLast()
                Me.DokArchivDataGridView.CurrentRow.Cells("KNrA").Value = CInt(KNrTextBox.Text)
                Me.DokArchivDataGridView.CurrentRow.Cells("DatumA").Value = Today.ToShortDateString
                Me.DokArchivDataGridView.CurrentRow.Cells("Bezeichnung").Value = OpenFileDialog1.SafeFileName
                Me.DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value = OpenFileDialog1.SafeFileName
                DokArchivTableAdapter.InsertArchEintrag(KNrTextBox.Text, OpenFileDialog1.SafeFileName, "", OpenFileDialog1.SafeFileName, Today.ToShortDateString, "")
            End If
        End If
    End Sub

    Private Sub DokArchivDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DokArchivDataGridView.CellDoubleClick
        ButtonDokÖffnen.PerformClick()
    End Sub

    Private Sub TreeView2_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView2.AfterSelect
        ' The three checks exclude each other. Any node other than the two fixed ones is passed by
        ' its text as the document type.
        If TreeView2.SelectedNode.Text <> "ohne DokumentenArt" And TreeView2.SelectedNode.Text <> "alle Dokumente" Then
            Me.DokArchivTableAdapter.FillByDokArt(Me.SFDataDataSet.DokArchiv, TreeView2.SelectedNode.Text, KNrTextBox.Text)
        End If

        If TreeView2.SelectedNode.Text = "ohne DokumentenArt" Then
            Me.DokArchivTableAdapter.FillByOhneDokArt(Me.SFDataDataSet.DokArchiv, KNrTextBox.Text)
        End If

        If TreeView2.SelectedNode.Text = "alle Dokumente" Then
            Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, KNrTextBox.Text)
        End If
    End Sub

    Private Sub ButtonDokÖffnen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDokÖffnen.Click
        ' An empty archive list does nothing.
        If DokArchivBindingSource.Count = 0 Then
        Else
            ' The extension is taken from the last dot. For example, "Angebot.v2.docx" gives
            ' ".docx", and a name with no dot gives an empty DateiTyp.
            Dim Position As Integer = InStrRev(DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value, ".")
            If Position > 0 Then DateiTyp = Mid(DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value, Position) Else DateiTyp = ""
            KundeArchiv = FirmaTableAdapter.HolenDokArchPfad & "\Kunden\" & KNrTextBox.Text
            DokArch.ShowDialog()

            Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, KNrTextBox.Text)
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ButtonDokÖffnen.PerformClick()
    End Sub

    Private Sub ButtonDokLöschen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDokLöschen.Click
        ' The position is saved before the refill and restored after it. If the list became
        ' shorter, the binding source keeps the position inside the remaining rows.
        Gridindex = DokArchivBindingSource.Position
        If DokArchivBindingSource.Count = 0 Then
        Else
            Dim Ausnahme As Exception
            Try
                ' Errors while deleting the file are ignored. The path uses whatever KundeArchiv
                ' was last set to, and the database entry is removed either way.
                My.Computer.FileSystem.DeleteFile(KundeArchiv + "\" + DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value)
            Catch Ausnahme
            End Try

            DokArchivTableAdapter.DeleteArchEintrag(DokArchivDataGridView.CurrentRow.Cells("IDA").Value)

            If TreeView2.SelectedNode Is Nothing Then
                Me.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, KNrTextBox.Text)
            Else
                ' Re-runs the tree filter, so the list matches the selected node. The handler
                ' never reads its event argument, so Nothing is passed.
                TreeView2_AfterSelect(TreeView2, Nothing)
            End If
            DokArchivBindingSource.Position = Gridindex
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The context menu item deletes through the same button, so both paths behave alike.
        ButtonDokLöschen.PerformClick()
    End Sub

End Class
