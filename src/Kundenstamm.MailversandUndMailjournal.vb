' Lets the customer form file a customer's archive folder in the database, send archived or listed
' files by mail, preview attachments from the mail journal and check a newly typed customer
' number. Both mail buttons first set Mailer.Kundennummer and Mailer.KundenOberbegriff. They then
' either fill recipient, subject and attachment from the customer and open Mailer directly, or
' show a contact-person grid whose double click finishes the same fields. The handlers share
' form-level state such as Mailer, KundeArchiv, FileName, DateiTyp, KundeCopy and
' KundeNeuGeclickt, so a grid double click relies on the button having run first.
Imports FastReport
Partial Public Class Kundenstamm
    Inherits System.Windows.Forms.Form

    Private Sub ButtonAusVerzeichnis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAusVerzeichnis.Click

        ' GetFiles with only a folder argument lists the files directly in KundeArchiv, without
        ' subfolders.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(KundeArchiv)

            FileName = My.Computer.FileSystem.GetName(foundFile)
            FileInform = My.Computer.FileSystem.GetFileInfo(foundFile)
            FileXtention = FileInform.Extension

            ' A file is added only when the check for this customer number and file name returns
            ' 0, so pressing the button again for the same folder adds no second entry for a file
            ' already filed.
            If DokArchivTableAdapter.PrüfenEintragVorhanden(Me.SFDataDataSet.DokArchiv, CInt(KNrTextBox.Text), FileName) = 0 Then

                ' The new grid row only shows the entry at once; the InsertArchEintrag call below
                ' is what writes it to the database.
                DokArchivBindingSource.AddNew()
                DokArchivBindingSource.MoveLast()

                DokArchivDataGridView.CurrentRow.Cells("KNrA").Value = CInt(KNrTextBox.Text)
                DokArchivDataGridView.CurrentRow.Cells("DatumA").Value = Date.Today.ToShortDateString
                DokArchivDataGridView.CurrentRow.Cells("Bezeichnung").Value = FileName
                DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value = FileName

                DokArchivTableAdapter.InsertArchEintrag(CInt(KNrTextBox.Text), FileName, "", FileName, Date.Today.ToShortDateString, "")

            End If

        Next

        ' Reloading the archive rows for this customer makes the list show what the inserts
        ' stored.
        DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, CInt(KNrTextBox.Text))

    End Sub

    Private Sub ButtonMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMail.Click

        ' debString stays 0 when the customer has no contact persons, so the vbYes test below
        ' fails and the customer's own address is used.
        Dim debString As Integer   ' für Message "Ansprechpartner E-Mail verwenden ?"

        Mailer.Kundennummer = CInt(KNrTextBox.Text)
        Mailer.KundenOberbegriff = OberbegriffTextBox.Text

        ' With no archived document there is nothing to attach, so the handler stops after setting
        ' the Mailer customer fields.
        If DokArchivBindingSource.Count = 0 Then
            Exit Sub
        Else

            If AnsprechpartnerKundeBindingSource.Count > 0 Then
                debString = MsgBox("Ansprechpartner E-Mail verwenden ?", MsgBoxStyle.YesNo)
            End If
            If debString = vbYes And AnsprechpartnerKundeBindingSource.Count > 0 Then
                ' The contact-person grid is placed over the form; sending continues in
                ' DataGridViewMail_CellMouseDoubleClick once a row is double-clicked.
                DataGridViewMail.Location = New System.Drawing.Point(279, 26)
                DataGridViewMail.Size = New System.Drawing.Size(840, 200)
                DataGridViewMail.Visible = True
            Else
                Mailer.Adressat = MailTextBox.Text
                Mailer.Betreff = DokArchivDataGridView.CurrentRow.Cells("Bezeichnung").Value
                ' The attachment path joins the archive folder and the stored file name, e.g.
                ' folder "X" and "Angebot.pdf" give "X\Angebot.pdf".
                Mailer.Anlage = KundeArchiv + "\" + DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value
                Mailer.ShowDialog()
            End If
        End If

    End Sub

    Private Sub DataGridViewMail_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewMail.CellMouseDoubleClick
        ' A contact person without a mail address falls back to the customer's own address from
        ' MailTextBox.
        If DBNull.Value.Equals(DataGridViewMail.CurrentRow.Cells("Mail").Value) Then
            Mailer.Adressat = MailTextBox.Text
        Else
            Mailer.Adressat = DataGridViewMail.CurrentRow.Cells("Mail").Value
        End If

        Mailer.Betreff = DokArchivDataGridView.CurrentRow.Cells("Bezeichnung").Value
        Mailer.Anlage = KundeArchiv + "\" + DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value
        DataGridViewMail.Visible = False
        ' The grid is hidden before the mail dialog opens, so it does not stay over the form
        ' afterwards.
        Mailer.ShowDialog()
    End Sub

    Private Sub ButtonMailVorg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMailVorg.Click
        Dim debString As Integer   ' für Message "Ansprechpartner E-Mail verwenden ?"

        Mailer.Kundennummer = CInt(KNrTextBox.Text)
        Mailer.KundenOberbegriff = OberbegriffTextBox.Text

        ' Works like ButtonMail_Click, but takes the file from DataGridViewFiles and the contact
        ' grid DataGridViewMail1.
        If BindingSourceFiles.Count = 0 Then
            Exit Sub
        Else


            If AnsprechpartnerKundeBindingSource.Count > 0 Then
                debString = MsgBox("Ansprechpartner Mailadresse verwenden ?", MsgBoxStyle.YesNo)
            End If
            If AnsprechpartnerKundeBindingSource.Count > 0 And debString = vbYes Then

                DataGridViewMail1.Location = New System.Drawing.Point(279, 26)
                DataGridViewMail1.Size = New System.Drawing.Size(840, 200)
                DataGridViewMail1.Visible = True
            Else
                Mailer.Adressat = MailTextBox.Text
                Mailer.Betreff = DataGridViewFiles.CurrentRow.Cells("Dateiname").Value
                ' Here the folder comes from the row's Speicherort column instead of KundeArchiv.
                Mailer.Anlage = DataGridViewFiles.CurrentRow.Cells("Speicherort").Value.ToString & "\" & CStr(DataGridViewFiles.CurrentRow.Cells("Dateiname").Value)
                Mailer.ShowDialog()
            End If
        End If

    End Sub

    Private Sub DataGridViewMail1_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewMail1.CellMouseDoubleClick
        ' Mirrors DataGridViewMail_CellMouseDoubleClick for files picked from DataGridViewFiles,
        ' using column Mail1.
        If DBNull.Value.Equals(DataGridViewMail1.CurrentRow.Cells("Mail1").Value) Then
            Mailer.Adressat = MailTextBox.Text
        Else
            Mailer.Adressat = DataGridViewMail1.CurrentRow.Cells("Mail1").Value
        End If
        Mailer.Betreff = DataGridViewFiles.CurrentRow.Cells("Dateiname").Value
        Mailer.Anlage = DataGridViewFiles.CurrentRow.Cells("Speicherort").Value.ToString & "\" & CStr(DataGridViewFiles.CurrentRow.Cells("Dateiname").Value)
        DataGridViewMail1.Visible = False
        Mailer.ShowDialog()
    End Sub

    Private Sub MailJournalDataGridView_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MailJournalDataGridView.MouseClick
        Dim Argument As Integer


        ' InStrRev finds the last dot, so for "a.b.pdf" it returns 4 and Mid yields ".pdf"; with
        ' no dot DateiTyp is empty.
        Argument = InStrRev(MailJournalDataGridView.CurrentRow.Cells("Anlage").Value, ".")
        If Argument > 0 Then
            DateiTyp = Mid(MailJournalDataGridView.CurrentRow.Cells("Anlage").Value, Argument)
        Else
            DateiTyp = ""
        End If
        'Achtung : WebBrowser kann keine Excel.xls und Word-Docuents (.docx) darstellen !

        If DateiTyp <> "" AndAlso InStr(".pdf.png.jpg.jpeg.bmp.txt", DateiTyp.ToLower) > 0 Then
            ' Listed file types are loaded by URL from the Anlage path.
            WebBrowser1.Show()
            WebBrowser1.Url = New Uri(MailJournalDataGridView.CurrentRow.Cells("Anlage").Value)
        Else
            ' For any other type the Anlage value itself is put into the browser as document text.
            WebBrowser1.DocumentText = MailJournalDataGridView.CurrentRow.Cells("Anlage").Value
        End If


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hands the journal row's Anlage value to Oeffnen.Anzeigen.
        Oeffnen.Anzeigen(MailJournalDataGridView.CurrentRow.Cells("Anlage").Value)


    End Sub

    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OberbegriffTextBox.TextChanged, Name1TextBox.TextChanged, Name2TextBox.TextChanged, AnredeTextBox.TextChanged, StrasseTextBox.TextChanged, LKZTextBox.TextChanged, PLZTextBox.TextChanged, OrtTextBox.TextChanged, PLZPostfachTextBox.TextChanged, PostfachTextBox.TextChanged, Tel1TextBox.TextChanged, Tel2TextBox.TextChanged, FunkTextBox.TextChanged, FaxTextBox.TextChanged, MailTextBox.TextChanged, WebTextBox.TextChanged, UstIdTextBox.TextChanged, BruttoerfassungCheckBox.CheckedChanged, StandardZBNrTextBox.TextChanged, SteuersatzNrTextBox.TextChanged, RabattTextBox.TextChanged

        ' Any edit to the listed customer fields shows Save and hides Copy; ButtonAbbruch_Click
        ' hides Save again.
        KundeSpeichernButton.Show()
        KundeKopierenButton.Hide()

    End Sub

    Private Sub KNrTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles KNrTextBox.Leave

        ' The number is checked only while the field is editable.
        If KNrTextBox.ReadOnly = True Then
            Exit Sub
        End If

        ' An empty entry is handed back to Eingaben.Zurueck without the range and duplicate
        ' checks.
        If CStr(KNrTextBox.Text) = "" Then
            Eingaben.Zurueck(KNrTextBox)
            Exit Sub
        End If

        ' The number must lie between the first and last customer number given by
        ' FirmaTableAdapter, and must not already belong to a customer.
        If KNrTextBox.Text < FirmaTableAdapter.HolenErsteKnr Or KNrTextBox.Text > FirmaTableAdapter.HolenLetzteKnr Then
            MsgBox("Fehler : Die eingegebene Nummer liegt nicht im Bereich der Kundennummern!")
            Eingaben.Zurueck(KNrTextBox)
            Exit Sub
        End If

        If KundenTableAdapter.PrüfenVorhandenseinKnr(CInt(KNrTextBox.Text)) > 0 Then
            MsgBox("Ein Kunde mit dieser Nummer existiert bereits!")
            Eingaben.Zurueck(KNrTextBox)
            Exit Sub
        End If

    End Sub

    Private Sub KNrTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles KNrTextBox.KeyUp

        ' Key codes 48 to 57 are the top-row digits and 96 to 105 the numpad digits. After any
        ' other key the last character is removed if it is not a digit.
        If InStr("48,49,50,51,52,53,54,55,56,57,96,97,98,99,100,101,102,103,104,105", CStr(e.KeyValue)) = 0 AndAlso Len(KNrTextBox.Text) > 0 AndAlso Not Char.IsDigit(KNrTextBox.Text, Len(KNrTextBox.Text) - 1) Then
            ' Only one character is removed per key release, the last one.
            KNrTextBox.Text = Mid(KNrTextBox.Text, 1, Len(KNrTextBox.Text) - 1)
        End If

    End Sub

    'Änderungen von Kunden hier zurücknehmen
    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click

        KundeSpeichernButton.Hide()     'Der Speichern-Button wird ausgeblendet
        KundenBindingSource.MoveLast()

        If KundeCopy = True Or KundeNeuGeclickt = True Then       'Beim kopieren eines Kunden ist es sinnvoll die Änderungen rückgängig zu machen
            ' Reloading the customers discards the values copied into the new customer, and a new
            ' customer's added row.
            KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
        End If

        KundeCopy = False   'KundeCopy wird falsch gesetzt, falls er irrtümlich =True wurde
        KundeNeuGeclickt = False

        TextfelderEinAus("An")

    End Sub
    ''' <summary>
    ''' DataGridView9 and DataGridView8 behave as pop-ups that vanish as soon as the mouse leaves
    ''' them.
    ''' </summary>
    Private Sub DataGridView9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView9.MouseLeave
        DataGridView9.Hide()
    End Sub

    Private Sub DataGridView8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView8.MouseLeave
        DataGridView8.Hide()
    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click
    End Sub
End Class
