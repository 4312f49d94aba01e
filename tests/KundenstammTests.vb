Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

''' <summary>
''' Kundenstamm opened as the main window opens it (its default instance, Show), through its own
''' controls: new, change, copy, delete, search, contact, turnover, document archive, mail journal.
''' </summary>
Public Class KundenstammTests
    Implements IDisposable

    ''' <summary>
    ''' Every message box is answered with OK, and Texte collects the texts shown during the test.
    ''' </summary>
    Private Meldungen As Dialoge
    ''' <summary>
    ''' This field shadows the form type's name. Through it, each test drives the default instance
    ''' shown in the constructor.
    ''' </summary>
    Private Kundenstamm As Kundenstamm
    ''' <summary>
    ''' The customers table is read directly to check what the form saved.
    ''' </summary>
    Private Kunden As New KundenTableAdapter()

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh database and its own
    ''' shown form.
    ''' </summary>
    Public Sub New()
        TestDb.Create()
        Meldungen = New Dialoge("OK")
        Kundenstamm = Global.SimpleFakt.My.MyProject.Forms.Kundenstamm
        Kundenstamm.Show()
    End Sub

    ''' <summary>
    ''' On an empty database the first customer gets number 10000. Each call adds one "Speichern OK"
    ''' to Meldungen.
    ''' </summary>
    Private Sub NeuerKunde(ByVal Oberbegriff As String)
        Kundenstamm.KundeNeuButton.PerformClick()
        Kundenstamm.OberbegriffTextBox.Text = Oberbegriff
        Kundenstamm.KundeSpeichernButton.PerformClick()
    End Sub

    ''' <summary>
    ''' This is the document folder of customer 10000, below the company's document archive path.
    ''' </summary>
    Private ReadOnly Property Archiv As String
        Get
            Return New FirmaTableAdapter().HolenDokArchPfad() & "\Kunden\10000"
        End Get
    End Property

    ''' <summary>
    ''' Clicks a button that opens DokArch as a modal dialog; a timer closes the dialog once it is open.
    ''' </summary>
    Private Sub MitDokArch(ByVal Knopf As Button)
        ' A Windows Forms timer ticks on the UI thread, so it can act while DokArch runs its modal
        ' loop. Ticks before the dialog appears find nothing, and Using stops the timer once the
        ' click returns.
        Using Zeitgeber As New Timer With {.Interval = 100}
            AddHandler Zeitgeber.Tick, Sub() Application.OpenForms.OfType(Of DokArch).FirstOrDefault()?.Close()
            Zeitgeber.Start()
            Knopf.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub NeuerKundeWirdGespeichert()
        NeuerKunde("Muster")

        Assert.Equal(1, Kunden.PrüfenVorhandenseinKnr(10000))
        Assert.Equal("Muster", Kunden.GetData()(0).Oberbegriff)
        Assert.Equal({"Speichern OK"}, Meldungen.Texte)
    End Sub

    <Fact>
    Public Sub KundeWirdGeaendertUndKopiert()
        NeuerKunde("Muster")
        Kundenstamm.Name1TextBox.Text = "Muster GmbH"
        Kundenstamm.KundeSpeichernButton.PerformClick()

        ' Copying fills the form from the current customer. Saving stores the copy under the next
        ' number, 10001, with the same Name1.
        Kundenstamm.KundeKopierenButton.PerformClick()
        Kundenstamm.KundeSpeichernButton.PerformClick()

        Assert.Equal({"10000 Muster GmbH", "10001 Muster GmbH"}, Kunden.GetData().Select(Function(k) k.KNr & " " & k.Name1))
    End Sub

    <Fact>
    Public Sub LoeschenNurOhneDokumente()
        NeuerKunde("Muster")
        My.Computer.FileSystem.CreateDirectory(Archiv)

        ' While the customer has a folder in the archive, the delete is refused. Texte(1) is that
        ' refusal, and Texte(0) is the save from NeuerKunde.
        Kundenstamm.KundeLöschButton.PerformClick()
        Assert.Equal(1, Kunden.PrüfenVorhandenseinKnr(10000))

        ' Once the folder is gone, the same delete goes through.
        My.Computer.FileSystem.DeleteDirectory(Archiv, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Kundenstamm.KundeLöschButton.PerformClick()
        Assert.Equal(0, Kunden.PrüfenVorhandenseinKnr(10000))
        Assert.StartsWith("Für den Kunden gibt es Dokumente", Meldungen.Texte(1))
    End Sub

    <Fact>
    Public Sub SucheNachFragment()
        NeuerKunde("Bäckerei Schmidt")
        NeuerKunde("Metzgerei Maier")

        Kundenstamm.KundeSuchButton.PerformClick()
        ' The search ignores case: "maier" finds "Metzgerei Maier" and not the bakery.
        Kundenstamm.Fragment1TextBox.Text = "maier"

        Assert.Equal({"Metzgerei Maier"}, Kundenstamm.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(z) z.Cells("Oberbegriff").Value))
    End Sub

    <Fact>
    Public Sub AnsprechpartnerWirdZugefuegt()
        NeuerKunde("Muster")
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage2

        Kundenstamm.APNeuButton.PerformClick()
        ' The contact's name is typed straight into the grid's current row before saving.
        Kundenstamm.DataGridView2.CurrentRow.Cells("Name1DataGridViewTextBoxColumn1").Value = "Frau Muster"
        Kundenstamm.APSpeichernButton.PerformClick()

        Dim Partner As New SFDataDataSet.AnsprechpartnerKundeDataTable()
        Dim Adapter As New AnsprechpartnerKundeTableAdapter()
        Adapter.FillByKNr(Partner, 10000)
        Assert.Equal("Frau Muster", Partner(0).Name1)
    End Sub

    <Fact>
    Public Sub UmsatzImZeitraum()
        NeuerKunde("Muster")
        Dim Historie As New SFDataDataSet.HistorieDataTable()
        ' Two turnover rows are added, 100 in January and 50 in March. The dates are parsed with
        ' the current culture, so a day-first format is assumed.
        For Each Posten In {({"10.01.2024", "100"}), ({"10.03.2024", "50"})}
            Dim Zeile = Historie.NewHistorieRow()
            Zeile.Kunde = 10000
            Zeile.Datum = CDate(Posten(0))
            Zeile.VKNettoRabGesamt = CDbl(Posten(1))
            Zeile.PositionsIndex = Historie.Count + 1
            Historie.AddHistorieRow(Zeile)
        Next
        ' The form's own adapter writes the rows to the database before filtering.
        Kundenstamm.HistorieTableAdapter.Update(Historie)

        Kundenstamm.DateTimePickerVon.Value = CDate("01.01.2024")
        Kundenstamm.DateTimePickerBis.Value = CDate("31.01.2024")
        Kundenstamm.ButtonFiltern.PerformClick()

        ' Only the January row falls between 01.01 and 31.01, so the period sum is 100, while the
        ' overall sum is 100 + 50 = 150.
        Assert.Equal("100", Kundenstamm.TextBoxSummeNettoZeitraum.Text)
        Assert.Equal("150", Kundenstamm.TextBoxSummeNetto.Text)
    End Sub

    <Fact>
    Public Sub UmsatzVonHeuteImVoreingestelltenZeitraum()
        NeuerKunde("Muster")
        Dim Historie As New SFDataDataSet.HistorieDataTable()
        ' A sale dated today must fall inside the preset period, including its end day.
        Dim Zeile = Historie.NewHistorieRow()
        Zeile.Kunde = 10000
        Zeile.Datum = Today
        Zeile.VKNettoRabGesamt = 100
        Zeile.PositionsIndex = 1
        Historie.AddHistorieRow(Zeile)
        Kundenstamm.HistorieTableAdapter.Update(Historie)

        Kundenstamm.ButtonFiltern.PerformClick()    'von heute bis heute, wie vorgegeben

        Assert.Equal("100", Kundenstamm.TextBoxSummeNettoZeitraum.Text)
    End Sub

    <Fact>
    Public Sub DateiImArchivWirdGeoeffnet()
        NeuerKunde("Muster")
        My.Computer.FileSystem.CreateDirectory(Archiv)
        My.Computer.FileSystem.WriteAllText(Archiv & "\Brief.txt", "Hallo", False)
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage4
        ' Loading the customer's folder puts Brief.txt into the document list as the current row.
        Kundenstamm.ButtonAusVerzeichnis.PerformClick()

        ' DokArch is a modal dialog: it is read and closed once it is open.
        Dim Geoeffnet As String = Nothing
        ' The handler copies the file name shown in DokArch into Geoeffnet before closing it, so
        ' the test can check which file was opened.
        Using Zeitgeber As New Timer With {.Interval = 100}
            AddHandler Zeitgeber.Tick,
                Sub()
                    Dim Dialog = Application.OpenForms.OfType(Of DokArch).FirstOrDefault()
                    If Dialog Is Nothing Then Return
                    Geoeffnet = Dialog.DateinameTextBox.Text
                    Dialog.Close()
                End Sub
            Zeitgeber.Start()
            Kundenstamm.ButtonDokÖffnen.PerformClick()
        End Using

        Assert.Equal("Brief.txt", Kundenstamm.DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value)
        Assert.Equal("Brief.txt", Geoeffnet)
    End Sub

    <Fact>
    Public Sub MailjournalDesKunden()
        NeuerKunde("Muster")
        Kundenstamm.MailJournalTableAdapter.InsertEintrag(10000, "Muster", Now, "a@b.de", "c@d.de", "Rechnung", "Text", "Rechnung.pdf")

        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage5

        Assert.Equal("Rechnung", Kundenstamm.MailJournalDataGridView.Rows(0).Cells("DataGridViewTextBoxColumn67").Value)
    End Sub

    <Fact>
    Public Sub DateiOhneEndungWirdAngezeigt()
        NeuerKunde("Muster")
        Kundenstamm.MailJournalTableAdapter.InsertEintrag(10000, "Muster", Now, "a@b.de", "c@d.de", "Notiz", "Text", "Notiz")
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage5
        ' The grid's protected OnMouseClick is invoked by reflection on the journal entry. The
        ' attachment "Notiz" has no extension, so DateiTyp stays empty.
        GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Kundenstamm.MailJournalDataGridView, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.Equal("", Kundenstamm.DateiTyp)

        My.Computer.FileSystem.CreateDirectory(Archiv)
        My.Computer.FileSystem.WriteAllText(Archiv & "\Notiz", "Hallo", False)
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage4
        Kundenstamm.ButtonAusVerzeichnis.PerformClick()
        ' The same must hold for an archive file without an extension that is opened through
        ' DokArch.
        MitDokArch(Kundenstamm.ButtonDokÖffnen)
        Assert.Equal("", Kundenstamm.DateiTyp)
    End Sub

    <Fact>
    Public Sub KundennummerBleibtBeiPfeiltaste()
        Kundenstamm.KundeNeuButton.PerformClick()
        Kundenstamm.KNrTextBox.Text = "10005"
        ' Releasing the left arrow key in the number box must not replace a number typed by hand.
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Kundenstamm.KNrTextBox, {New KeyEventArgs(Keys.Left)})
        Assert.Equal("10005", Kundenstamm.KNrTextBox.Text)
    End Sub

    <Fact>
    Public Sub NeuerKundeAbgebrochenUndBruttoerfassungGeaendert()
        NeuerKunde("Muster")
        Kundenstamm.KundeNeuButton.PerformClick()
        Kundenstamm.ButtonAbbruch.PerformClick()
        ' Flipping gross entry after a cancelled new customer offers saving again. The save
        ' updates customer 10000 and adds no second customer.
        Kundenstamm.BruttoerfassungCheckBox.Checked = Not Kundenstamm.BruttoerfassungCheckBox.Checked
        Assert.True(Kundenstamm.KundeSpeichernButton.Visible)
        Kundenstamm.KundeSpeichernButton.PerformClick()

        Assert.Equal({"10000 Muster"}, Kunden.GetData().Select(Function(k) k.KNr & " " & k.Oberbegriff))
        Assert.Equal({"Speichern OK", "Speichern OK"}, Meldungen.Texte)
    End Sub

    <Fact>
    Public Sub VorgangsarchivZeigtGutschriften()
        ' Ohne Kunden und ohne Dateien: Reiter und Suchfeld.
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage3
        Kundenstamm.TextBoxFragment.Text = "Rechnung"
        NeuerKunde("Muster")
        ' Archived document names carry the type, number and customer number. Only the credit note
        ' is expected after the Gutschriften button.
        Dim Vorgaenge As String = New FirmaTableAdapter().HolenVorgangArchivPfad()
        My.Computer.FileSystem.WriteAllText(Vorgaenge & "\Rechnung_Vorgang 1_Kde_10000.pdf", "R", False)
        My.Computer.FileSystem.WriteAllText(Vorgaenge & "\Gutschrift_Vorgang 2_Kde_10000.pdf", "G", False)

        Kundenstamm.ButtonGutschriften.PerformClick()

        Assert.Equal({"Gutschrift_Vorgang 2_Kde_10000.pdf"}, Kundenstamm.DataGridViewFiles.Rows.Cast(Of DataGridViewRow).Select(Function(z) z.Cells("DateiName").Value))
    End Sub

    <Fact>
    Public Sub DokumentarchivLoeschenUndNeuesDokumentOhneDatei()
        NeuerKunde("Muster")
        ' Two archive entries are added for customer 10000. With the root node selected both are
        ' listed, and deleting removes the current one, leaving one.
        Kundenstamm.DokArchivTableAdapter.InsertArchEintrag("10000", "Brief", "", "Brief.txt", Today.ToShortDateString, "")
        Kundenstamm.DokArchivTableAdapter.InsertArchEintrag("10000", "Notiz", "", "Notiz.txt", Today.ToShortDateString, "")
        Kundenstamm.TabControl1.SelectedTab = Kundenstamm.TabPage4
        Kundenstamm.TreeView2.SelectedNode = Kundenstamm.TreeView2.Nodes(0)    'alle Dokumente
        Kundenstamm.ButtonDokLöschen.PerformClick()
        Assert.Equal(1, Kundenstamm.DokArchivBindingSource.Count)

        ' Eine Vorlage gewählt, der Dialog ohne "neues Dokument" geschlossen: kein Eintrag bleibt.
        Dim Vorlagen As String = New FirmaTableAdapter().HolenDokArchPfad() & "\Vorlagen"
        ' A template file is placed in the Vorlagen folder of the document archive for the editor
        ' dialog to offer.
        My.Computer.FileSystem.CreateDirectory(Vorlagen)
        My.Computer.FileSystem.WriteAllText(Vorlagen & "\Vorlage.txt", "", False)
        MitDokArch(Kundenstamm.ButtonEditor)
        Assert.Equal(1, Kundenstamm.DokArchivBindingSource.Count)
    End Sub

    ''' <summary>
    ''' Closing the default instance disposes it, so the next access through My.Forms creates a new
    ''' form for the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Kundenstamm.Close()
        Meldungen.Dispose()
    End Sub

End Class
