' A mail-sending form. On load it fills the MailJournal and Mail tables and copies the SMTP
' settings from the mail grid's current row into shared fields. It also prefills recipient,
' subject, attachment and signature from shared fields the caller sets before opening the form.
' Sending builds a message from the text boxes and sends it through an SmtpClient configured from
' those settings. Only after a successful send does it write a journal entry and, for the
' Positionserfassung caller, flag that form's current row as printed.
Imports System.Net.Mail

Public Class Mailer
    Public Shared smtpPort As Integer
    Public Shared smtpMailServer As String
    Public Shared smtpBenutzer As String
    Public Shared smtpPasswort As String
    Public Shared smtpSSL As Boolean
    ''' <summary>
    ''' Adressat, Betreff and Anlage are read only during Load, so they must be assigned before the
    ''' form is shown.
    ''' </summary>
    Public Shared Adressat As String
    Public Shared Betreff As String
    Public Shared Anlage As String
    Public Shared Kundennummer As Integer
    Public Shared KundenOberbegriff As String
    Public Shared WoKommstDuHer As String

    Private Sub Mailer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MailJournalTableAdapter.Fill(Me.SFDataDataSet.MailJournal)

        Me.MailTableAdapter.Fill(Me.SFDataDataSet.Mail)

        ButtonSendMail.Show()

        ' SMTP Einstellungen SHARED sichern
        smtpPort = MailDataGridView.CurrentRow.Cells("Port").Value
        smtpMailServer = MailDataGridView.CurrentRow.Cells("ServerAdresse").Value
        smtpBenutzer = MailDataGridView.CurrentRow.Cells("MailBenutzer").Value
        smtpPasswort = MailDataGridView.CurrentRow.Cells("MailPasswort").Value
        smtpSSL = MailDataGridView.CurrentRow.Cells("SSL").Value

        ' TextBoxen ausfüllen
        TextBoxEmpfänger.Text = Adressat
        TextBoxBetreff.Text = Betreff
        TextBoxAnlage.Text = Anlage
        TextBoxText.Text = MailDataGridView.CurrentRow.Cells("Signatur").Value

    End Sub


    Private Sub ButtonSendMail_Click(sender As Object, e As EventArgs) Handles ButtonSendMail.Click

        ' EMail Ausgangsbox füllen erst mal
        Dim MailMessage As MailMessage = New MailMessage
        Try
            MailMessage.From = New MailAddress(TextBoxAbsender.Text)
            MailMessage.To.Add(TextBoxEmpfänger.Text)
            MailMessage.Subject = TextBoxBetreff.Text
            MailMessage.Body = TextBoxText.Text
            ' An attachment is always added, so an empty or nonexistent path makes New Attachment
            ' throw and the send is aborted here.
            MailMessage.Attachments.Add(New Attachment(TextBoxAnlage.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Fehler" & vbCrLf & "*** ABBRUCH ***")
            Exit Sub
        End Try


        ' Nun den SMTP Client füllen und anmelden
        Dim SmtpMail As SmtpClient
        Try
            SmtpMail = New SmtpClient(smtpMailServer)
            ' The stored port is used only with SSL; with SSL off a stored 587 still ends up as
            ' 25.
            If smtpSSL Then
                SmtpMail.Port = smtpPort
            Else
                SmtpMail.Port = 25 ' Default Port
            End If
            SmtpMail.EnableSsl = smtpSSL
            SmtpMail.Credentials = New System.Net.NetworkCredential(smtpBenutzer, smtpPasswort)
        Catch ex As Exception
            MailMessage.Dispose()
            MessageBox.Show(ex.Message.ToString, "Fehler" & vbCrLf & "*** ABBRUCH ***")
            Exit Sub
        End Try

        ' Mail nun in Mailbox legen und an Server übergeben
        Try
            SmtpMail.Send(MailMessage)
        Catch ex As Exception
            TextBoxMailVersand.BackColor = Color.Red
            TextBoxMailVersand.Text = "Mail konnte nicht versandt werden !"
            MessageBox.Show(ex.Message.ToString, "Info")
            Exit Sub
        Finally
            ' Finally also runs after the Exit Sub in Catch, so message and client are disposed on
            ' both failure and success.
            MailMessage.Dispose()
            SmtpMail.Dispose()
        End Try


        ' This check is reached only after Send succeeded, so a failed send leaves the caller's
        ' row unflagged and writes no journal entry.
        If WoKommstDuHer = "Positionserfassung" Then
            Positionserfassung.DataGridViewVorg.CurrentRow.Cells("gedruckt").Value = True
        End If

        Me.MailJournalTableAdapter.InsertEintrag(Kundennummer, KundenOberbegriff, Date.Now, TextBoxAbsender.Text, TextBoxEmpfänger.Text, TextBoxBetreff.Text, TextBoxText.Text, TextBoxAnlage.Text)

        TextBoxMailVersand.BackColor = Color.Green
        TextBoxMailVersand.Text = "Mail wurde versandt!" & vbCrLf & Now
        ' Hiding the button blocks a second send of the same mail. Load shows it again the next
        ' time the form opens.
        ButtonSendMail.Hide()


    End Sub

    Private Sub Mailer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' The status box is reset here so the next opening does not show the previous result or
        ' colour.
        TextBoxMailVersand.Clear()
        TextBoxMailVersand.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub ButtonAbbruch_Click(sender As Object, e As EventArgs) Handles ButtonAbbruch.Click
        Close()
    End Sub
End Class
