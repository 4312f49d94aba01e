Partial Public Class Stammdaten
    Inherits System.Windows.Forms.Form

#Region "Benutzer"

    ''' <summary>
    ''' The text boxes are switched through ReadOnly so they stay readable when locked, while the
    ''' check box has no ReadOnly and is switched through Enabled instead. New and Bearbeiten call
    ''' this with True; a successful save or a cancel calls it with False.
    ''' </summary>
    Private Sub UserFelderEinAus(ByVal Ein As Boolean)
        UserNrTextBox.ReadOnly = Not Ein
        UserKuerzelTextBox.ReadOnly = Not Ein
        UserVornameTextBox.ReadOnly = Not Ein
        UserNameTextBox.ReadOnly = Not Ein
        UserPasswortTextBox.ReadOnly = Not Ein
        UserAdminCheckBox.Enabled = Ein
    End Sub

    ''' <summary>
    ''' Shows the password of the selected user in clear text, decoded as Login.vb decodes it:
    ''' character i of the stored text minus i.
    ''' </summary>
    Private Sub DataGridView10_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView10.SelectionChanged
        ' While a new user is being entered, the password box keeps what was typed instead of
        ' being refilled from the current row.
        If ModusNeu Or BenutzerBindingSource.Current Is Nothing Then Exit Sub
        cryptedPW = CType(BenutzerBindingSource.Current, DataRowView)("Passwort").ToString
        encryptedPW = ""
        Dim i As Integer
        ' Decodes character by character, with position i counted from 1. For example, the stored
        ' "BD" gives 'B'(66)-1 = 'A' and 'D'(68)-2 = 'B', so the result is "AB".
        For i = 1 To Len(cryptedPW)
            encryptedPW = encryptedPW & ChrW(Asc(Mid(cryptedPW, i, 1)) - i)
        Next i
        UserPasswortTextBox.Text = encryptedPW
    End Sub

    ''' <summary>
    ''' ModusNeu is set first so that the uniqueness checks on leaving the Kürzel and Nr fields
    ''' apply to this row. Neu has already given the row the next free Nr.
    ''' </summary>
    Private Sub UserNeuButton_Click(sender As Object, e As EventArgs) Handles UserNeuButton.Click
        ModusNeu = True
        Neu(BenutzerBindingSource, Me.SFDataDataSet.Benutzer, "Nr")
        UserPasswortTextBox.Text = String.Empty
        UserFelderEinAus(True)
        UserKuerzelTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Editing leaves ModusNeu False, so the Kürzel and Nr checks do not compare the row against
    ''' its own values.
    ''' </summary>
    Private Sub UserBearbButton_Click(sender As Object, e As EventArgs) Handles UserBearbButton.Click
        If BenutzerBindingSource.Current Is Nothing Then Exit Sub
        UserFelderEinAus(True)
        UserKuerzelTextBox.Focus()
    End Sub

    Private Sub UserSpeichernButton_Click(sender As Object, e As EventArgs) Handles UserSpeichernButton.Click
        If BenutzerBindingSource.Current Is Nothing Then Exit Sub
        ' An empty password is refused before anything is encoded or written to the row.
        If UserPasswortTextBox.Text = "" Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Passwort darf nicht leer sein !")
            Exit Sub
        End If
        ' The password is stored encoded: character i plus i, which Login.vb subtracts again.
        cryptedPW = ""
        Dim i As Integer
        ' The reverse of the decoding in the selection handler. For example, "AB" gives 'A'+1 =
        ' 'B' and 'B'+2 = 'D', so "BD" is stored.
        For i = 1 To Len(UserPasswortTextBox.Text)
            cryptedPW = cryptedPW & ChrW(AscW(Mid(UserPasswortTextBox.Text, i, 1)) + i)
        Next i
        ' The encoded text goes into the row before Speichern, so that its EndEdit and UpdateAll
        ' send it to the database.
        CType(BenutzerBindingSource.Current, DataRowView)("Passwort") = cryptedPW
        ' The Kürzel check on leaving the field must not find the row being saved right now, as
        ' the message box of the save takes the focus away from the field.
        Dim WarNeu As Boolean = ModusNeu
        ModusNeu = False
        ' On success, the table is reloaded from the database. On failure, the earlier mode is
        ' restored, so that a new row stays in new mode with its checks while the user corrects
        ' it.
        If Speichern(BenutzerBindingSource) Then
            UserFelderEinAus(False)
            Me.BenutzerTableAdapter.Fill(Me.SFDataDataSet.Benutzer)
        Else
            ModusNeu = WarNeu
        End If
    End Sub

    ''' <summary>
    ''' The table is refilled whether or not the user confirmed the delete and whether or not the
    ''' delete succeeded.
    ''' </summary>
    Private Sub UserLoeschButton_Click(sender As Object, e As EventArgs) Handles UserLoeschButton.Click
        Löschen(BenutzerBindingSource)
        Me.BenutzerTableAdapter.Fill(Me.SFDataDataSet.Benutzer)
    End Sub

    ''' <summary>
    ''' ModusNeu is reset before the selection handler is called directly, because that handler
    ''' exits at once while ModusNeu is True. Once reset, it shows the decoded password of the row
    ''' that is now current.
    ''' </summary>
    Private Sub UserAbbrechButton_Click(sender As Object, e As EventArgs) Handles UserAbbrechButton.Click
        Abbrechen(BenutzerBindingSource, Me.SFDataDataSet.Benutzer)
        ModusNeu = False
        UserFelderEinAus(False)
        DataGridView10_SelectionChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Asks the database through BenutzerPruefen, and only for new users. Any count above zero
    ''' counts as taken.
    ''' </summary>
    Private Sub UserKuerzelTextBox_LostFocus(sender As Object, e As EventArgs) Handles UserKuerzelTextBox.LostFocus
        'Prüfen ob das Kürzel schon vergeben ist
        If ModusNeu AndAlso BenutzerTableAdapter.BenutzerPruefen(UserKuerzelTextBox.Text) > 0 Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Das Kürzel ist schon vergeben !")
            Eingaben.Zurueck(UserKuerzelTextBox)
        End If
    End Sub

    ''' <summary>
    ''' Checks against the loaded Benutzer table rather than the database. Val turns non-numeric
    ''' text into 0. If "3" is typed while a row with Nr 3 exists, Select finds it and the box gets
    ''' the highest Nr plus 1.
    ''' </summary>
    Private Sub UserNrTextBox_LostFocus(sender As Object, e As EventArgs) Handles UserNrTextBox.LostFocus
        'Prüfen ob die Nummer schon vergeben ist
        If ModusNeu AndAlso Me.SFDataDataSet.Benutzer.Select("Nr = " & CInt(Val(UserNrTextBox.Text))).Length > 0 Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Die Nummer ist schon vergeben !")
            UserNrTextBox.Text = NächsteNr(Me.SFDataDataSet.Benutzer, "Nr")
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on focus lets typing replace the old name.
    ''' </summary>
    Private Sub UserVornameTextBox_GotFocus(sender As Object, e As EventArgs) Handles UserVornameTextBox.GotFocus
        UserVornameTextBox.SelectAll()
    End Sub

    Private Sub UserNameTextBox_GotFocus(sender As Object, e As EventArgs) Handles UserNameTextBox.GotFocus
        UserNameTextBox.SelectAll()
    End Sub

#End Region

#Region "Textbausteine"

    ''' <summary>
    ''' Unlike the lookup tables, a new Textbaustein gets no number from Neu. MoveLast makes the
    ''' added row the one the fields show.
    ''' </summary>
    Private Sub TextNeuButton_Click(sender As Object, e As EventArgs) Handles TextNeuButton.Click
        TextbausteineBindingSource.AddNew()
        TextbausteineBindingSource.MoveLast()
        ' A new module starts with the font and colour of the edit box.
        SchriftartTextBox.Text = RichTextBox1.Font.Name
        SchriftgrösseTextBox.Text = RichTextBox1.Font.Size
        FarbeTextBox.Text = CStr(RichTextBox1.ForeColor.ToArgb)
        BezeichnungTextBox.Focus()
    End Sub

    Private Sub TextSpeichernButton_Click(sender As Object, e As EventArgs) Handles TextSpeichernButton.Click
        If Speichern(TextbausteineBindingSource) Then Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
    End Sub

    Private Sub TextLöschButton_Click(sender As Object, e As EventArgs) Handles TextLöschButton.Click
        Löschen(TextbausteineBindingSource)
        Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
    End Sub

    ''' <summary>
    ''' Any dialog result other than Cancel is taken as a choice. The font's name, size and styles
    ''' are copied into the bound fields, so they are saved with the module.
    ''' </summary>
    Private Sub FontButton_Click(sender As Object, e As EventArgs) Handles FontButton.Click
        FontDialog.Font = RichTextBox1.Font
        If FontDialog.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            SchriftartTextBox.Text = FontDialog.Font.Name
            SchriftgrösseTextBox.Text = FontDialog.Font.Size
            RichTextBox1.Font = FontDialog.Font
            SchriftstilFettCheckBox.Checked = FontDialog.Font.Bold
            SchriftstilKursivCheckBox.Checked = FontDialog.Font.Italic
            UnterstrichenCheckBox.Checked = FontDialog.Font.Underline
        End If
    End Sub

    Private Sub FontColorButton_Click(sender As Object, e As EventArgs) Handles FontColorButton.Click
        ColorDialog.Color = RichTextBox1.ForeColor
        If ColorDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            RichTextBox1.ForeColor = ColorDialog.Color
            ' Stored as the signed ARGB integer in text form, as Vorgangstexte reads it back.
            FarbeTextBox.Text = CStr(ColorDialog.Color.ToArgb)
            FarbeTextBox.ForeColor = ColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' The style flags are combined with Or, so Fett plus Kursiv gives Bold Or Italic.
    ''' </summary>
    Private Sub SchriftVorschauButton_Click(sender As Object, e As EventArgs) Handles SchriftVorschauButton.Click
        'Text so zeigen wie er im Vorgang erscheint
        Dim Stil As FontStyle = FontStyle.Regular
        If SchriftstilFettCheckBox.Checked Then Stil = Stil Or FontStyle.Bold
        If SchriftstilKursivCheckBox.Checked Then Stil = Stil Or FontStyle.Italic
        If UnterstrichenCheckBox.Checked Then Stil = Stil Or FontStyle.Underline
        ' The font is only rebuilt when a name is given and the size is numeric; otherwise the box
        ' keeps its current font.
        If SchriftartTextBox.Text <> "" And IsNumeric(SchriftgrösseTextBox.Text) Then
            RichTextBox1.Font = New Drawing.Font(SchriftartTextBox.Text, CDec(SchriftgrösseTextBox.Text), Stil)
        End If
        ' The colour is always applied. An empty or non-numeric colour field gives Val 0, which is
        ' Color.FromArgb(0).
        RichTextBox1.ForeColor = Color.FromArgb(CInt(Val(FarbeTextBox.Text)))
        FarbeTextBox.ForeColor = RichTextBox1.ForeColor
    End Sub

#End Region

#Region "Banken, Links, Mail"

    ''' <summary>
    ''' Banks are numbered in their "Nummer" column rather than in "Nr".
    ''' </summary>
    Private Sub ButtonNeu_Click(sender As Object, e As EventArgs) Handles ButtonNeu.Click
        Neu(BankenBindingSource, Me.SFDataDataSet.Banken, "Nummer")
        Name1TextBox.Focus()
    End Sub

    Private Sub ButtonSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonSpeichern.Click
        If Speichern(BankenBindingSource) Then Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)
    End Sub

    Private Sub ButtonLöschen_Click(sender As Object, e As EventArgs) Handles ButtonLöschen.Click
        Löschen(BankenBindingSource)
        Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)
    End Sub

    ''' <summary>
    ''' Links get no number from Neu. MoveLast makes the added row current for the fields.
    ''' </summary>
    Private Sub ButtonLinkNeu_Click(sender As Object, e As EventArgs) Handles ButtonLinkNeu.Click
        LinksBindingSource.AddNew()
        LinksBindingSource.MoveLast()
        NameTextBox.Focus()
    End Sub

    Private Sub ButtonLinkSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonLinkSpeichern.Click
        If Speichern(LinksBindingSource) Then Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)
    End Sub

    Private Sub ButtonLinkLöschen_Click(sender As Object, e As EventArgs) Handles ButtonLinkLöschen.Click
        Löschen(LinksBindingSource)
        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)
    End Sub

    ''' <summary>
    ''' Mail has only a save button here, and Stammdaten_Load makes sure at least one row exists to
    ''' edit.
    ''' </summary>
    Private Sub ButtonSpeichernMail_Click(sender As Object, e As EventArgs) Handles ButtonSpeichernMail.Click
        If Speichern(MailBindingSource) Then Me.MailTableAdapter.Fill(Me.SFDataDataSet.Mail)
    End Sub

#End Region

End Class
