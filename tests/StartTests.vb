''' <summary>
''' The start: Form1 shown as the program shows it (its Load opens the login), the login and the
''' backup through the forms' own controls.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' Test folder returned by TestDb.Create; the backup test looks for the copied database under
    ''' it.
    ''' </summary>
    Private Dir As String
    ''' <summary>
    ''' The tests compare the message texts collected in its Texte property with the expected ones;
    ''' Dispose releases it.
    ''' </summary>
    Private Meldungen As New Dialoge("OK")

    Public Sub New()
        ' TestDb.Create sets DataDirectory and the current directory, so it runs before the
        ' adapter and the form touch any database.
        Dir = TestDb.Create()
        Dim firma As New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        firma.SchreibenBackupDatum(Today, 1)    'keine Backup-Erinnerung beim Laden
        ' Showing the form runs its Load, which opens the login; Form1 stays disabled until a
        ' login succeeds.
        Form1.Show()
    End Sub

    Private ReadOnly Property Form1 As SimpleFakt.Form1
        Get
            ' My.Forms returns the default instance, so these properties reach the same forms the
            ' program itself opens.
            Return Global.SimpleFakt.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Login As SimpleFakt.Login
        Get
            Return Global.SimpleFakt.My.MyProject.Forms.Login
        End Get
    End Property

    ''' <summary>
    ''' Fills the login's own controls and clicks OK, so the login's own check runs as it does for a
    ''' user.
    ''' </summary>
    Private Sub Anmelden(Kuerzel As String, Passwort As String)
        Login.KuerzelComboBox.Text = Kuerzel
        Login.UserPasswortTextBox.Text = Passwort
        Login.OK.PerformClick()
    End Sub

    <Fact>
    Public Sub AnmeldungGibtDasHauptfensterFrei()
        Assert.False(Form1.Enabled)

        Anmelden("admin", "admin")

        Assert.True(Form1.Enabled)
        Assert.Equal("admin", Form1.ToolStripStatusLabel3.Text)
        Assert.Equal(1, New SimpleFakt.SFDataDataSetTableAdapters.ActiveUserTableAdapter().GetData().Count)
        Assert.Empty(Meldungen.Texte)
    End Sub

    <Theory>
    <InlineData("admin", "admix", "Benutzername oder Passwort falsch !")>
    <InlineData("admin", "", "Benutzername oder Passwort falsch !")>
    <InlineData("niemand", "admin", "Benutzername unbekannt !")>
    Public Sub AnmeldungWirdAbgewiesen(Kuerzel As String, Passwort As String, Meldung As String)
        Anmelden(Kuerzel, Passwort)

        ' Each rejected input shows exactly one message, the expected one, and the main window
        ' stays locked.
        Assert.Equal({Meldung}, Meldungen.Texte)
        Assert.False(Form1.Enabled)
        Assert.Equal("", Form1.ToolStripStatusLabel3.Text)
    End Sub

    <Fact>
    Public Sub BackupKopiertDieDatenbank()
        Anmelden("admin", "admin")

        Form1.ButtonBackup.PerformClick()

        Dim backups = New SimpleFakt.SFDataDataSetTableAdapters.BackupsTableAdapter().GetData()
        Assert.Equal(1, backups.Count)
        ' The backup path is Dir\Backup\<DirName>\SFData.mdb, with DirName taken from the single
        ' Backups row.
        Assert.True(File.Exists(Path.Combine(Dir, "Backup", backups(0).DirName, "SFData.mdb")))
    End Sub

    ''' <summary>
    ''' Disposing the default forms makes My.Forms create fresh instances for the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Meldungen.Dispose()
        Login.Dispose()
        Form1.Dispose()
    End Sub

End Class
