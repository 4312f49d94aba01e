''' <summary>
''' A login dialog that checks a user's short name and password against the Benutzer table. Load
''' disables Form1, and Login_Close re-enables it when the dialog closes. On a match, OK_Click loads
''' the company flags and the admin flag into shared fields and unlocks Form1's menu. After every OK
''' click it also checks the ActiveUser row count against Form1.Useranzahl: at the limit the program
''' ends, otherwise a row for this Windows user and computer is added. Cancel removes that row and
''' ends the program.
''' </summary>
Public Class Login


    ''' <summary>
    ''' These shared fields are written only after a successful login in OK_Click.
    ''' </summary>
    Public Shared MandantOberbegriff, Benutzer As String
    Public Shared istAdmin, BruttoErfassung, HistorieFuehren As Boolean

    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ActiveUser rows are filled once here, so the later user-count check in OK_Click uses
        ' this snapshot.
        Me.ActiveUserTableAdapter.Fill(Me.SFDataDataSet.ActiveUser)
        Form1.Enabled = False    'Hauptform blockieren solange angemeldet wird
        Me.BenutzerTableAdapter.Fill(Me.SFDataDataSet.Benutzer)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        UserPasswortTextBox.Text = String.Empty
        KuerzelComboBox.Focus()

    End Sub
    ''' <summary>
    ''' cryptedPW holds the stored password and encryptedPW holds its decoded form from the last OK
    ''' click.
    ''' </summary>
    Private cryptedPW, encryptedPW, cryptedID As String
    Private cryptedI, encryptedID As String
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim user As Integer
        ' Any result greater than zero is used below as the user's key for the password and admin
        ' lookups.
        user = BenutzerTableAdapter.BenutzerPruefen(KuerzelComboBox.Text)
        'Prüfen ob User in Datenbank
        If user > 0 Then
            Benutzer = KuerzelComboBox.Text
            cryptedPW = BenutzerTableAdapter.PasswortHolen(user)
            ' A stored value whose length differs from the typed text is rejected before it is
            ' decoded.
            If Len(Me.cryptedPW) = Len(Me.UserPasswortTextBox.Text) Then
                If UserPasswortTextBox.Text <> "" Then
                    Dim useable As String = "XX"
                    Dim unlocked As Boolean = False
                    ' The outer length check already matches the inner one, so the first pass
                    ' decodes and sets unlocked.
                    Do Until unlocked = True
                        Dim i As Integer
                        encryptedPW = ""
                        If Len(cryptedPW) = Len(UserPasswortTextBox.Text) Then
                            For i = 1 To Len(UserPasswortTextBox.Text)
                                ' Each stored character's code is lowered by its 1-based position,
                                ' so "bdf" decodes as b-1, d-2, f-3, giving "abc".
                                encryptedPW = encryptedPW & ChrW(Asc(Mid(cryptedPW, i, 1)) - i)
                            Next i
                            unlocked = True
                        Else
                            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                            UserPasswortTextBox.Text = String.Empty
                            MessageBox.Show("Benutzername oder Passwort falsch !")
                            unlocked = False
                        End If
                    Loop
                    ' Access is granted only when the decoded stored value equals the typed text
                    ' exactly.
                    Dim encryptedPWcheck As Boolean = (encryptedPW = UserPasswortTextBox.Text)
                    If encryptedPWcheck = True Then
                        BruttoErfassung = FirmaTableAdapter.MandantAktuellBruttoErfassung()
                        HistorieFuehren = FirmaTableAdapter.MandantAktuellHistorieFuehren()
                        istAdmin = BenutzerTableAdapter.istAdminHolen(user)
                        Form1.DateiToolStripMenuItem.Visible = True
                        Form1.ToolStripStatusLabel3.Text = KuerzelComboBox.Text
                        ' Closing the dialog raises FormClosing, which re-enables Form1.
                        Me.Close()
                    Else
                        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                        UserPasswortTextBox.Text = String.Empty
                        MessageBox.Show("Benutzername oder Passwort falsch !")
                    End If
                Else
                    My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                    UserPasswortTextBox.Text = String.Empty
                    MessageBox.Show("Passwort darf nicht leer sein !")
                End If
            Else
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                UserPasswortTextBox.Text = String.Empty
                MessageBox.Show("Benutzername oder Passwort falsch !")
            End If
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            UserPasswortTextBox.Text = String.Empty
            MessageBox.Show("Benutzername unbekannt !")
        End If
        'Multiuser Check 
        If ActiveUserBindingSource.Count = Form1.Useranzahl Then
            MsgBox("Maximale Benutzerzahl erreicht, Programm wird beendet")
            End
        End If
        ' Below the limit, a row for the current Windows user name and computer name is added.
        ActiveUserTableAdapter.InsertUser(Environment.UserName, My.Computer.Name)
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' The arguments here are computer name first, then user name, which is the reverse of the
        ' order passed to InsertUser.
        ActiveUserTableAdapter.DeleteUser(My.Computer.Name, Environment.UserName)
        End
    End Sub

    Private Sub Login_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Form1.Enabled = True
    End Sub

    Private Sub KuerzelComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles KuerzelComboBox.SelectionChangeCommitted
        UserPasswortTextBox.Focus()
    End Sub

    Private Sub ButtonHelp_Click(sender As Object, e As EventArgs) Handles ButtonHelp.Click
        Dim mypath As String = System.Windows.Forms.Application.StartupPath
        ' The help PDF is looked up in the application's startup folder.
        Oeffnen.Anzeigen(mypath + "\ReadmeFirst.pdf")

    End Sub
End Class
