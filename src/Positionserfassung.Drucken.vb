' Handles the print button of the position entry form. For invoices and credit notes it can assign
' an official number, copy the positions into the history table and write the booking. It then
' saves the transaction, prints the selected FastReport layout to the original and copy printers,
' archives it as a PDF and can open the mail dialog. Position and history rows are reached through
' grid CurrentRow values, so each loop moves the binding source to keep CurrentRow on the row
' being copied. ButtonSpeichern.PerformClick serves as the save step, and the archive file name
' built for the PDF is reused for the mail.
Imports FastReport

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The transaction row is saved, with its numbers, print flags and print date, before the
    ''' report is loaded and its parameters are set; printing, archiving and mailing follow in that
    ''' order.
    ''' </summary>
    Private Sub DruckButton_Click(sender As Object, e As EventArgs) Handles DruckButton.Click
        Dim offizielleVorgangsnummer As Integer
        ' A reprint on a later day asks whether to keep the earlier print date; answering No sets
        ' the picker to today, and that value is later written to the row's Druckdatum.
        If DataGridViewVorg.CurrentRow.Cells("Gedruckt").Value = True And
            DataGridViewVorg.CurrentRow.Cells("Druckdatum").Value <> Date.Today Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            Dim Endlosschleife As MsgBoxResult = MsgBox("Vorgang wurde bereits am " &
                                                        DataGridViewVorg.CurrentRow.
                                                        Cells("Druckdatum").Value & " gedruckt. " &
                                                        "Datum beibehalten ?", MsgBoxStyle.YesNo)
            If Endlosschleife = MsgBoxResult.No Then
                DruckDatumDateTimePicker.Value = Today
            End If
        End If

        ' Only these two kinds get an official number, history entries and Buchungschreiben; all
        ' other kinds go straight to saving and printing.
        If VorgangsartTextBox.Text = "Rechnung" Or VorgangsartTextBox.Text = "Gutschrift" Then
            ' The number is drawn only on the first print, and the counter is written back after
            ' the save as number plus one: reading 1041 puts 1041 on the row and stores 1042 for
            ' the next document.
            If DataGridViewVorg.CurrentRow.Cells("gedruckt").Value = False Then
                offizielleVorgangsnummer = FirmaTableAdapter.HolenARRNummer()
                DataGridViewVorg.CurrentRow.Cells("gebucht").Value = True
                DataGridViewVorg.CurrentRow.Cells("offizielleVorgangsnummer").Value = offizielleVorgangsnummer
                DataGridViewVorg.CurrentRow.Cells("gedruckt").Value = True
                ButtonSpeichern.PerformClick()
                FirmaTableAdapter.SchreibenARRNummer(offizielleVorgangsnummer + 1)
            End If
            ' The history table is loaded first, so its count decides between updating existing
            ' history and appending every position as new history.
            If HistorieWirdGeführt = True Then
                HistorieTableAdapter.Fill(SFDataDataSet.Historie)
                ' When history exists, each position is looked up by its ID: an unknown position
                ' gets a new history row, and a known one is loaded by index so the copy below
                ' overwrites it.
                If HistorieBindingSource.Count > 0 Then
                    VorgangsPositionenBindingSource.MoveFirst()
                    HistorieBindingSource.MoveFirst()

                    ' The position source is moved at the end of each pass, so that
                    ' DataGridViewPos.CurrentRow stays on the position being copied.
                    For I = 1 To VorgangsPositionenBindingSource.Count
                        If HistorieTableAdapter.PrüfenPosIndexJA(DataGridViewPos.CurrentRow.
                            Cells("ID").Value) = 0 Then
                            HistorieBindingSource.AddNew()
                            HistorieDataGridView.CurrentRow.Cells("PositionsIndex").
                            Value = DataGridViewPos.CurrentRow.Cells(0).Value
                        Else
                            HistorieTableAdapter.FillByPosindex(SFDataDataSet.Historie,
                                DataGridViewPos.CurrentRow.Cells(0).Value)

                        End If

                        ' Columns 1 to 24 are copied by ordinal, so both grids must list the same
                        ' fields in the same order; column 0 is skipped.
                        For II = 1 To 24
                            HistorieDataGridView.CurrentRow.Cells(II).
                            Value = DataGridViewPos.CurrentRow.Cells(II).Value
                        Next

                        If VorgangsartTextBox.Text = "Rechnung" Then
                            HistorieDataGridView.CurrentRow.Cells("EingangOderAusgang").Value = "A"
                        ElseIf VorgangsartTextBox.Text = "Gutschrift" Then
                            HistorieDataGridView.CurrentRow.Cells("EingangOderAusgang").Value = "E"
                        End If

                        ' While the picker still holds the fixed comparison date, it is replaced
                        ' by today before the date is stamped on the history row.
                        If DruckDatumDateTimePicker.Value = "01.01.2000" Then
                            DruckDatumDateTimePicker.Value = Date.Today
                        End If
                        HistorieDataGridView.CurrentRow.Cells("Datum").Value = DruckDatumDateTimePicker.Value
                        Me.Validate()
                        HistorieBindingSource.EndEdit()
                        ' Each position's history row is written to the database in this pass,
                        ' before moving to the next position.
                        HistorieTableAdapter.Update(SFDataDataSet.Historie)
                        VorgangsPositionenBindingSource.MoveNext()
                    Next
                Else
                    ' Positions whose StatusPos is not normal get no history row, but the source
                    ' is still advanced so that the current row keeps pace with the loop counter.
                    Dim positionstandzahl As Integer = VorgangsPositionenBindingSource.Count
                    VorgangsPositionenBindingSource.MoveFirst()
                    For I = 1 To positionstandzahl
                        If DataGridViewPos.CurrentRow.Cells("StatusPos").Value <> "normal" Then
                            VorgangsPositionenBindingSource.MoveNext()
                            Continue For
                        End If
                        HistorieBindingSource.AddNew()
                        For II = 1 To 24
                            HistorieDataGridView.CurrentRow.Cells(II).
                                Value = DataGridViewPos.CurrentRow.Cells(II).Value
                        Next


                        If VorgangsartTextBox.Text = "Rechnung" Then
                            HistorieDataGridView.CurrentRow.Cells("EingangOderAusgang").Value = "A"
                        ElseIf VorgangsartTextBox.Text = "Gutschrift" Then
                            HistorieDataGridView.CurrentRow.Cells("EingangOderAusgang").Value = "E"
                        End If
                        If DruckDatumDateTimePicker.Value = "01.01.2000" Then
                            DruckDatumDateTimePicker.Value = Date.Today
                        End If
                        HistorieDataGridView.CurrentRow.Cells("Datum").Value = DruckDatumDateTimePicker.Value
                        ' The position index links the history row back to its position; the
                        ' deletion step below matches against it.
                        HistorieDataGridView.CurrentRow.Cells("PositionsIndex").Value = DataGridViewPos.CurrentRow.Cells(0).Value
                        VorgangsPositionenBindingSource.MoveNext()
                    Next
                End If

                ' Pending history edits are committed in one update; a failure only shows a
                ' message, and printing goes on.
                Try
                    Me.Validate()
                    HistorieBindingSource.EndEdit()
                    HistorieTableAdapter.Update(SFDataDataSet)
                Catch ex As Exception
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
                    MessageBox.Show("Es ist ein Fehler aufgetreten - Speichern Historie, bitte an Hersteller melden!")
                End Try

                ' LöschPos holds position indexes; history rows of this transaction, loaded by
                ' number and kind, are deleted when their index is listed.
                If LöschPos <> "" Then
                    HistorieTableAdapter.FillBVorgNrArt(SFDataDataSet.Historie, VorgangsnummerTextBox.Text, VorgangsartTextBox.Text)
                    HistorieBindingSource.MoveFirst()
                    Dim MaxHischAnzahl As Integer = HistorieBindingSource.Count
                    ' A history row is deleted when its position index appears as a whole entry of
                    ' the comma-separated LöschPos text.
                    For I = 0 To MaxHischAnzahl - 1
                        ' With LöschPos "3,7," the searched text is ",3,7,": index 7 finds ",7,"
                        ' and is deleted, while index 37 looks for ",37," and is kept.
                        If InStr("," & LöschPos, "," & CStr(HistorieDataGridView.CurrentRow.Cells("Positionsindex").Value) & ",") <> 0 Then
                            HistorieTableAdapter.DeletePosition(HistorieDataGridView.CurrentRow.Cells("Positionsindex").Value)
                        End If
                        HistorieBindingSource.MoveNext()
                    Next
                End If
            End If
            ' Buchungschreiben runs for every invoice or credit note, whether or not history is
            ' kept.
            Buchungschreiben()

        End If

        ' A transaction not yet printed always gets today's date; the short date string is stored
        ' on the row and saved before the report is loaded.
        If GedrucktCheckBox.Checked = False Then
            DruckDatumDateTimePicker.Value = Date.Today
        End If
        DataGridViewVorg.CurrentRow.Cells("Druckdatum").Value = DruckDatumDateTimePicker.Value.ToShortDateString
        ButtonSpeichern.PerformClick()

        ' The layout file is the list box selection inside verzeichnis; parameters are set after
        ' loading, because they belong to the loaded report.
        Report1.Load(verzeichnis & "\" & ListBoxFormulare.SelectedItem)
        ReportParamErmittelnSetzen()

        ' In mail-only mode nothing is printed; the report is only exported and then mailed below.
        If NurMail = True Then
        Else

            EnvironmentSettings1.PreviewSettings.Buttons = PreviewButtons.All
            ' Without a preview, Anzahl1 copies go to the original printer and Anzahl2 copies to
            ' the copy printer, with no print dialog; a count of zero skips that printer.
            If MitVorschauCheckBox.Checked = False Then
                If PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value > 0 Then

                    Report1.PrintSettings.Printer = PrintConfigDataGridView.CurrentRow.Cells("DruckerOriginal").Value

                    Report1.PrintSettings.ShowDialog = False

                    For i = 1 To PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value Step 1
                        Report1.Print()
                    Next
                End If
                If PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value > 0 Then

                    Report1.PrintSettings.Printer = PrintConfigDataGridView.CurrentRow.Cells("DruckerKopie").Value

                    Report1.PrintSettings.ShowDialog = False

                    For i = 1 To PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value Step 1
                        Report1.Print()
                    Next
                End If
            Else
                ' With a preview the user confirms first; No leaves the method before printing,
                ' archiving and mailing, while Yes marks the row as printed and sets the print
                ' date to today.
                Report1.Show()
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
                Dim Endlosschleife As MsgBoxResult = MsgBox("Druck starten ? ", MsgBoxStyle.YesNo)
                If Endlosschleife = MsgBoxResult.No Then
                    Exit Sub
                End If
                DataGridViewVorg.CurrentRow.Cells("gedruckt").Value = True
                DruckDatumDateTimePicker.Value = Date.Today
                If PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value > 0 Then

                    Report1.PrintSettings.Printer = PrintConfigDataGridView.CurrentRow.Cells("DruckerOriginal").Value

                    Report1.PrintSettings.ShowDialog = False

                    For i = 1 To PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value Step 1
                        Report1.Print()
                    Next
                End If
                If PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value > 0 Then

                    Report1.PrintSettings.Printer = PrintConfigDataGridView.CurrentRow.Cells("DruckerKopie").Value

                    Report1.PrintSettings.ShowDialog = False

                    For i = 1 To PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value Step 1
                        Report1.Print()
                    Next
                End If

            End If
        End If

        ' The PDF is written to Archivpfad in every mode unless the preview was declined; the name
        ' joins kind, transaction number and customer number, for example Rechnung_Vorgang
        ' 1041_Kde_500.pdf.
        Report1.Prepare()
        Dim pdfExport As New FastReport.Export.Pdf.PDFExport ' An instance of PdfExport
        Report1.Export(pdfExport,
        Archivpfad & "\" & VorgangsartTextBox.Text &
        "_Vorgang " & VorgangsnummerTextBox.Text &
        "_Kde_" & KNrTextBox.Text & ".pdf")

        ZahlungsbedingungenTableAdapter.Fill(SFDataDataSet.Zahlungsbedingungen)


        ' Faktura.VArt decides whether to ask about closing; Yes sets abgeschlossen, saves the row
        ' and closes the form.
        If Faktura.VArt = "Rechnung" Or Faktura.VArt = "Gutschrift" Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
            Dim Endlosschleife As MsgBoxResult = MsgBox("Vorgang abgeschlossen ?", MsgBoxStyle.YesNo)
            If Endlosschleife = MsgBoxResult.Yes Then
                DataGridViewVorg.CurrentRow.Cells("abgeschlossen").Value = True
                ButtonSpeichern.PerformClick()
                Me.Close()
            End If

        End If

        ' The mail subject repeats the archive file name, and the attachment is its full path, so
        ' the PDF written above is the one that is sent.
        If NurMail = True Then
            Mailer.Betreff = VorgangsartTextBox.Text & "_Vorgang " &
            VorgangsnummerTextBox.Text &
            "_Kde_" & KNrTextBox.Text & ".pdf"
            Mailer.Anlage = Archivpfad & "\" & VorgangsartTextBox.Text &
            "_Vorgang " & VorgangsnummerTextBox.Text &
                "_Kde_" & KNrTextBox.Text & ".pdf"

            Mailer.ShowDialog()
        Else
        End If

    End Sub


End Class
