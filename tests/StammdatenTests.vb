Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

''' <summary>
''' Stammdaten through its own controls: the company save, a lookup table's new/save/delete and a new user.
''' </summary>
Public Class StammdatenTests
    Implements IDisposable

    Private Meldungen As Dialoge
    Private Stammdaten As Stammdaten

    ''' <summary>
    ''' xUnit builds a new instance for each test. Every test therefore gets a fresh database, a
    ''' Dialoge answering OK whose Texte the tests check, and its own shown Stammdaten form, all
    ''' ended in Dispose.
    ''' </summary>
    Public Sub New()
        TestDb.Create()
        Meldungen = New Dialoge("OK")
        Stammdaten = New Stammdaten()
        Stammdaten.Show()
    End Sub

    <Fact>
    Public Sub FirmaWirdGespeichert()
        Stammdaten.Bezeichnung1TextBox.Text = "Muster GmbH"
        ' The next invoice number typed here is read back through HolenRENummer after saving.
        Stammdaten.NächsteRNrTextBox.Text = "500"

        Stammdaten.SpeichernButton.PerformClick()

        Dim firma As New FirmaTableAdapter()
        Assert.Equal(500, CInt(firma.HolenRENummer()))
        Assert.Equal("Muster GmbH", firma.GetData()(0).Bezeichnung1)
        Assert.Equal({"Speichern OK"}, Meldungen.Texte)
    End Sub

    <Fact>
    Public Sub ZuGrosseZahlLaesstDenGespeichertenWert()
        ' 40000 is beyond the Short range (largest value 32767), so the stored value stays 1 while
        ' the save still reports Speichern OK.
        Stammdaten.NächsteGSNrTextBox.Text = "40000"

        Stammdaten.SpeichernButton.PerformClick()

        Assert.Equal(1S, New FirmaTableAdapter().GetData()(0).nächsteGSNr)
        Assert.Equal({"Speichern OK"}, Meldungen.Texte)
    End Sub

    <Fact>
    Public Sub SteuersatzNeuSpeichernLoeschen()
        ' DoEvents processes the pending messages of the tab switch before the page's controls are
        ' used.
        Stammdaten.Tabcontrol1.SelectedTab = Stammdaten.Einheiten
        Application.DoEvents()
        ' The new row becomes the current row: column 1 takes the text and column 2 the rate. It
        ' is then stored as rate 2, next to the seeded 19 %.
        Stammdaten.STNeuButton.PerformClick()
        Stammdaten.DataGridView3.CurrentRow.Cells(1).Value = "7 %"
        Stammdaten.DataGridView3.CurrentRow.Cells(2).Value = 7
        Stammdaten.STSpeichernButton.PerformClick()

        Dim steuer As New SteuerSaetzeTableAdapter()
        Assert.Equal(7.0, CDbl(steuer.StSatzHolen(2)))

        ' Row 1 is the new rate. The delete confirmation is answered OK, leaving only the seeded
        ' row.
        Stammdaten.DataGridView3.CurrentCell = Stammdaten.DataGridView3.Rows(1).Cells(0)
        Stammdaten.STLöschButton.PerformClick()

        Assert.Null(steuer.StSatzHolen(2))
        Assert.Equal(1, steuer.GetData().Count)
        Assert.Equal({"Speichern OK", "Wirklich löschen?", "Satz gelöscht"}, Meldungen.Texte)
    End Sub

    <Fact>
    Public Sub NeuerBenutzerKannSichAnmelden()
        Dim firma As New FirmaTableAdapter()
        firma.SchreibenBackupDatum(Today, 1)    'keine Backup-Erinnerung beim Laden
        Dim Form1 As SimpleFakt.Form1 = Global.SimpleFakt.My.MyProject.Forms.Form1
        Dim Login As SimpleFakt.Login = Global.SimpleFakt.My.MyProject.Forms.Login
        Form1.Show()    'zeigt die Anmeldung

        Stammdaten.Tabcontrol1.SelectedTab = Stammdaten.Benutzer
        Application.DoEvents()
        ' Form1.Show above has opened the login, and the new user is created while it is shown.
        Stammdaten.UserNeuButton.PerformClick()
        Stammdaten.UserKuerzelTextBox.Text = "mm"
        Stammdaten.UserVornameTextBox.Text = "Max"
        Stammdaten.UserNameTextBox.Text = "Muster"
        Stammdaten.UserPasswortTextBox.Text = "geheim"
        Stammdaten.UserSpeichernButton.PerformClick()

        'beim Auswählen wird das Passwort wieder lesbar angezeigt
        Stammdaten.DataGridView10.CurrentCell = Stammdaten.DataGridView10.Rows(0).Cells(0)
        ' Moving to row 0 first makes the move to row 1, the new user, a real change of the
        ' current row.
        Stammdaten.DataGridView10.CurrentCell = Stammdaten.DataGridView10.Rows(1).Cells(0)
        Assert.Equal("geheim", Stammdaten.UserPasswortTextBox.Text)

        Login.KuerzelComboBox.Text = "mm"
        Login.UserPasswortTextBox.Text = "geheim"
        ' Logging in as the new user must enable Form1 and show the short name mm in its status
        ' label.
        Login.OK.PerformClick()

        Assert.True(Form1.Enabled)
        Assert.Equal("mm", Form1.ToolStripStatusLabel3.Text)
        Assert.Equal({"Speichern OK"}, Meldungen.Texte)
        ' Login and Form1 are default instances outside the fixture, so the test disposes of them
        ' itself.
        Login.Dispose()
        Form1.Dispose()
    End Sub

    ''' <summary>
    ''' Disposes the dialog recorder and then the Stammdaten form that the constructor created.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Meldungen.Dispose()
        Stammdaten.Dispose()
    End Sub

End Class
