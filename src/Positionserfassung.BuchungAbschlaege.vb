' Part of the Positionserfassung form that writes a booking row for invoices and credit notes,
' checks a transaction's deductions (Abschläge) after the deduction dialog closes, lets the user
' pick a contact's mail address, and previews an image from a typed path. Buchungschreiben takes
' its values from the current rows of DataGridViewVorg and DataGridViewZB and the form's text
' boxes, so those rows must already show the transaction and its payment terms. It inserts a
' Buchungen row when none exists for the transaction type and number, and updates one otherwise.
' The contact grid is a temporary overlay: the search button shows it, and a double-click or the
' mouse leaving it hides it again.
Imports System.Windows.Forms
Imports FastReport
Imports FastReport.Data
Imports FastReport.Utils
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the transaction type is "Rechnung" or "Gutschrift"; for any other type it
    ''' does nothing. Betrag is the gross amount minus the deductions total, grossed up by the tax
    ''' rate and rounded to cents. For example, with Bruttobetrag 1190, a deductions total of 500
    ''' and StSatz 19, the deduction is 500 × 1.19 = 595, so Betrag is 595. With no deductions,
    ''' Betrag is the full gross amount.
    ''' </summary>
    Private Sub Buchungschreiben()
        Dim Betrag As Double
        Dim DatumAusdruck As Date
        Dim BArt As String

        If VorgangsartTextBox.Text = "Rechnung" Or VorgangsartTextBox.Text = "Gutschrift" Then
            BArt = "D"
            If AbschlägeTableAdapter.SummeAbschläge(KNrTextBox.Text, VorgangsnummerTextBox.Text) > 0 Then
                Betrag = DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value - Math.Round(AbschlägeTableAdapter.SummeAbschläge(KNrTextBox.Text, VorgangsnummerTextBox.Text) * (1 + StSatzTextBox.Text / 100), 2)
            Else
                Betrag = DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value
            End If

            'Aktuellen Satz aus Tabelle Bezug auf gg Zahlungsbedingungen 
            ZahlungsbedingungenTableAdapter.FillBy(SFDataDataSet.Zahlungsbedingungen, ZBNrTextBox.Text)

            ' Each due date is the print date plus a day count from the current payment-terms row.
            ' For example, a print date of the 1st plus TgNetto 30 gives the 31st. AddDays returns
            ' a new Date, so resetting DatumAusdruck before each call does not change the results.
            DatumAusdruck = DruckDatumDateTimePicker.Value
            Dim TageNetto As Date = DatumAusdruck.AddDays(DataGridViewZB.CurrentRow.Cells("TgNettoDataGridViewTextBoxColumn").Value)
            DatumAusdruck = DruckDatumDateTimePicker.Value
            Dim TageSkto1 As Date = DatumAusdruck.AddDays(DataGridViewZB.CurrentRow.Cells("TgSkto1DataGridViewTextBoxColumn").Value)
            DatumAusdruck = DruckDatumDateTimePicker.Value
            Dim TageSkto2 As Date = DatumAusdruck.AddDays(DataGridViewZB.CurrentRow.Cells("TgSkto2DataGridViewTextBoxColumn").Value)
            DatumAusdruck = DruckDatumDateTimePicker.Value
            Dim TagfesterText As Date = DatumAusdruck.AddDays(DataGridViewZB.CurrentRow.Cells("FesterTagDataGridViewTextBoxColumn").Value)

            ' Loads the bookings for this transaction type and number. The binding-source count
            ' checked next is read after this fill, and that count alone decides between insert
            ' and update.
            BuchungenTableAdapter.FillByVorgArtNr(SFDataDataSet.Buchungen, VorgangsartTextBox.Text, VorgangsnummerTextBox.Text)

            If BuchungenBindingSource1.Count = 0 Then
                'Insert 
                Try
                    ' The two early-payment amounts are the gross times (1 − percent/100), rounded
                    ' to 2 places. For example, 1190 at 2 % gives 1166.20. The row starts with
                    ' status "Offen". Betrag and BArt are passed near the end of the argument
                    ' list. Every grid cell is converted with CDbl or CInt, so an empty or
                    ' non-numeric cell throws and lands in the Catch below.
                    Me.BuchungenTableAdapter.InsertBuchungNeu(VorgangsartTextBox.Text, CDbl(VorgangsnummerTextBox.Text), CDbl(KNrTextBox.Text), True, DruckDatumDateTimePicker.Value, False, "Offen", DataGridViewVorg.CurrentRow.Cells("Benutzer").Value, CDbl(DataGridViewVorg.CurrentRow.Cells("EKSumme").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("VKSumme").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value), BruttoKalkCheckBox.Checked, CDbl(DataGridViewVorg.CurrentRow.Cells("Rabatt").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value), False, True, DataGridViewVorg.CurrentRow.Cells("Abgeschlossen").Value, CInt(DataGridViewVorg.CurrentRow.Cells("offizielleVorgangsnummer").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerBetrag").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerSatz").Value), MailTextBox.Text, CInt(DataGridViewVorg.CurrentRow.Cells("ZBNr").Value), DataGridViewZB.CurrentRow.Cells("TextDataGridViewTextBoxColumn").Value, CInt(DataGridViewZB.CurrentRow.Cells("TgNettoDataGridViewTextBoxColumn").Value), TageNetto, CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), CInt(DataGridViewZB.CurrentRow.Cells("TgSkto1DataGridViewTextBoxColumn").Value), TageSkto1, CDbl(DataGridViewZB.CurrentRow.Cells("ProzSkto1DataGridViewTextBoxColumn").Value), CDbl(Math.Round(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value * (1 - (DataGridViewZB.CurrentRow.Cells("ProzSkto1DataGridViewTextBoxColumn").Value / 100)), 2)), CInt(DataGridViewZB.CurrentRow.Cells("TgSkto2DataGridViewTextBoxColumn").Value), TageSkto2, CDbl(DataGridViewZB.CurrentRow.Cells("ProzSkto2DataGridViewTextBoxColumn").Value), CDbl(Math.Round(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value * (1 - (DataGridViewZB.CurrentRow.Cells("ProzSkto2DataGridViewTextBoxColumn").Value / 100)), 2)), CInt(DataGridViewZB.CurrentRow.Cells("FesterTagDataGridViewTextBoxColumn").Value), TagfesterText, CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), 0, 0.0, Betrag, 0.0, False, False, BArt)

                Catch ex As Exception
                    ' Any failure in the insert only plays the error sound and shows a message.
                    ' Nothing is rethrown, so the caller carries on as if the booking had been
                    ' saved.
                    My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Hand)
                    MessageBox.Show("Es ist ein Fehler aufgetreten - Speichern Buchungstabelle, bitte an Hersteller melden!")

                End Try

            Else
                'Aktualisieren 
                Try
                    ' Takes the same values as the insert, plus the ID from the current row of
                    ' BuchungenDataGridView as the last argument. The row that gets updated is
                    ' therefore whichever booking that grid has selected after the fill above.
                    BuchungenTableAdapter.UpdateBuchung(VorgangsartTextBox.Text, CDbl(VorgangsnummerTextBox.Text), CDbl(KNrTextBox.Text), True, DruckDatumDateTimePicker.Value, False, "Offen", DataGridViewVorg.CurrentRow.Cells("Benutzer").Value, CDbl(DataGridViewVorg.CurrentRow.Cells("EKSumme").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("VKSumme").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value), BruttoKalkCheckBox.Checked, CDbl(DataGridViewVorg.CurrentRow.Cells("Rabatt").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value), False, True, DataGridViewVorg.CurrentRow.Cells("Abgeschlossen").Value, CInt(DataGridViewVorg.CurrentRow.Cells("offizielleVorgangsnummer").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerBetrag").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), CDbl(DataGridViewVorg.CurrentRow.Cells("SteuerSatz").Value), MailTextBox.Text, CInt(DataGridViewVorg.CurrentRow.Cells("ZBNr").Value), DataGridViewZB.CurrentRow.Cells("TextDataGridViewTextBoxColumn").Value, CInt(DataGridViewZB.CurrentRow.Cells("TgNettoDataGridViewTextBoxColumn").Value), TageNetto, CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), CInt(DataGridViewZB.CurrentRow.Cells("TgSkto1DataGridViewTextBoxColumn").Value), TageSkto1, CDbl(DataGridViewZB.CurrentRow.Cells("ProzSkto1DataGridViewTextBoxColumn").Value), CDbl(Math.Round(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value * (1 - (DataGridViewZB.CurrentRow.Cells("ProzSkto1DataGridViewTextBoxColumn").Value / 100)), 2)), CInt(DataGridViewZB.CurrentRow.Cells("TgSkto2DataGridViewTextBoxColumn").Value), TageSkto2, CDbl(DataGridViewZB.CurrentRow.Cells("ProzSkto2DataGridViewTextBoxColumn").Value), CDbl(Math.Round(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value * (1 - (DataGridViewZB.CurrentRow.Cells("ProzSkto2DataGridViewTextBoxColumn").Value / 100)), 2)), CInt(DataGridViewZB.CurrentRow.Cells("FesterTagDataGridViewTextBoxColumn").Value), TagfesterText, CDbl(DataGridViewVorg.CurrentRow.Cells("Bruttobetrag").Value), 0, 0.0, Betrag, 0.0, False, False, BArt, BuchungenDataGridView.CurrentRow.Cells("IDDataGridViewTextBoxColumn").Value)

                Catch ex As Exception
                    My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Hand)
                    MessageBox.Show("Es ist ein Fehler aufgetreten - Speichern Buchungstabelle, bitte an Hersteller melden!")

                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking VorgangswerteButton first runs its handler, so VKSummeRabTextBox holds fresh values
    ''' before they are copied. ShowDialog blocks until the deduction window closes, which is why
    ''' the check comes afterwards and sees any changes made in it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonAbschläge.Click

        VorgangswerteButton.PerformClick()
        VKSummeRabatt = VKSummeRabTextBox.Text
        Abschläge.ShowDialog()
        'muss nach dem Schließen des Fensters geprüft werden
        AbschlägePrüfen()
    End Sub

    ''' <summary>
    ''' The deduction controls are shown only when Faktura.VArt is "Rechnung". The customer and
    ''' transaction numbers come from the Faktura form's text boxes, not from this form's own
    ''' fields. The transaction number is passed twice to Fill.
    ''' </summary>
    Private Sub AbschlägePrüfen()
        If Faktura.VArt = "Rechnung" Then

            Label13.Visible = True
            ButtonAbschläge.Visible = True
            AbschlägeTableAdapter.Fill(SFDataDataSet.Abschläge, SimpleFakt.Faktura.KundenNrTextBox.Text, SimpleFakt.Faktura.VorgangsnummerTextBox.Text,
                  SimpleFakt.Faktura.VorgangsnummerTextBox.Text)
            If AbschlägeBindingSource.Count > 0 Then

                Label13.ForeColor = Color.Red
                Label13.Text = "Es sind Abschläge vorhanden"
                ' The text box gets the summed deduction amount from the adapter, and the label
                ' gets the number of deduction rows loaded by the Fill above.
                TextBoxAbschläge.Text = AbschlägeTableAdapter.SummeAbschläge(SimpleFakt.Faktura.KundenNrTextBox.Text, SimpleFakt.Faktura.VorgangsnummerTextBox.Text)
                Label15.Text = "Anzahl : " & AbschlägeBindingSource.Count

            Else
                Label13.ForeColor = Color.Green
                Label13.Text = "Es sind keine Abschläge vorhanden"
            End If

        Else
            Label13.Visible = False
            Label15.Visible = False
            ButtonAbschläge.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the contacts for the customer number. Only when at least one exists is the grid moved
    ''' to a fixed spot, enlarged to 1000×300 and brought to the front, so it covers the controls
    ''' beneath it.
    ''' </summary>
    Private Sub ButtonSuchMail_Click(sender As Object, e As EventArgs) Handles ButtonSuchMail.Click
        AnsprechpartnerKundeTableAdapter.FillByKNr(SFDataDataSet.AnsprechpartnerKunde, KNrTextBox.Text)

        If AnsprechpartnerKundeBindingSource.Count > 0 Then

            AnsprechpartnerKundeDataGridView.Location = New Point(15, 250)
            AnsprechpartnerKundeDataGridView.Size = New Size(1000, 300)
            AnsprechpartnerKundeDataGridView.BringToFront()
            AnsprechpartnerKundeDataGridView.Show()
        End If

    End Sub

    ''' <summary>
    ''' A double-click on a contact with an empty mail cell leaves the current address unchanged.
    ''' Either way the grid is hidden afterwards.
    ''' </summary>
    Private Sub AnsprechpartnerKundeDataGridView_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles AnsprechpartnerKundeDataGridView.CellMouseDoubleClick

        If AnsprechpartnerKundeDataGridView.CurrentRow.Cells("MailAPKunde").Value.ToString = "" Then

        Else

            MailTextBox.Text = AnsprechpartnerKundeDataGridView.CurrentRow.Cells("MailAPKunde").Value
        End If
        AnsprechpartnerKundeDataGridView.Hide()
    End Sub

    ''' <summary>
    ''' An image is loaded only when the path contains ":\"; InStr returns a position, and any
    ''' non-zero position counts as True. The old image is disposed only after the new one is
    ''' assigned, so the PictureBox never points to a disposed image. If loading fails, the previous
    ''' image stays in place and the message is shown.
    ''' </summary>
    Private Sub BildpfadTextBox_TextChanged(sender As Object, e As EventArgs) Handles BildpfadTextBox.TextChanged
        If InStr(BildpfadTextBox.Text, ":\") Then
            Try


                Dim altesBild As Image = PictureBox1.Image
                PictureBox1.Image = System.Drawing.Image.FromFile(BildpfadTextBox.Text)
                If altesBild IsNot Nothing Then altesBild.Dispose()
                PictureBox1.Show()
            Catch ex As Exception
                MsgBox(ex.Message & " : Datei nicht vorhanden!")

            End Try
        Else

            PictureBox1.Hide()
        End If

    End Sub


    ''' <summary>
    ''' Clearing the path fires TextChanged, and since an empty string has no ":\", the preview is
    ''' hidden.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        BildpfadTextBox.Text = ""
    End Sub

    ''' <summary>
    ''' The grid closes as soon as the pointer leaves it, so a contact must be double-clicked
    ''' without moving the mouse outside the grid first.
    ''' </summary>
    Private Sub AnsprechpartnerKundeDataGridView_MouseLeave(sender As Object, e As EventArgs) Handles AnsprechpartnerKundeDataGridView.MouseLeave
        AnsprechpartnerKundeDataGridView.Hide()
    End Sub


End Class
