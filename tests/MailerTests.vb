Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class MailerTests

    <Fact>
    Public Sub MailerTakesTheStoredSettingsAndTheDocumentAsAttachment()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim einstellung As DataRow = ds.Mail.NewRow
        einstellung("Versandadresse") = "rechnung@example.org"
        einstellung("Signatur") = "Mit freundlichen Grüßen"
        einstellung("SMTP- Server-Adresse") = "localhost"
        einstellung("Port") = 2525
        einstellung("E-MailBenutzer") = "rechnung"
        einstellung("E-MailPasswort") = "geheim"
        ds.Mail.Rows.Add(einstellung)
        Dim mail As New MailTableAdapter()
        mail.Update(ds.Mail)

        ' These shared fields are read when the form opens, so they are set before it is created.
        Mailer.Adressat = "kunde@example.org"
        Mailer.Anlage = "Rechnung_Vorgang 1_Kde_10001.pdf"
        Using f As New Mailer()
            f.Show()
            ' The server and port come from the stored Mail row. The signature becomes the
            ' starting text, and the recipient and attachment come from the shared fields.
            Assert.Equal("localhost", Mailer.smtpMailServer)
            Assert.Equal(2525, Mailer.smtpPort)
            Assert.Equal("Mit freundlichen Grüßen", f.TextBoxText.Text)
            Assert.Equal("kunde@example.org", f.TextBoxEmpfänger.Text)
            Assert.Equal("Rechnung_Vorgang 1_Kde_10001.pdf", f.TextBoxAnlage.Text)
        End Using
    End Sub

End Class
