Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class DokumentAdapterTests

    ''' <summary>
    ''' Walks one invoice through the adapters: empty document row, number from the company counter,
    ''' first position, header data, then the clean-up on close.
    ''' </summary>
    <Fact>
    Public Sub DocumentIsCreatedNumberedFilledAndSaved()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim firma As New FirmaTableAdapter()
        Dim vorgaenge As New VorgaengeTableAdapter()
        Dim positionen As New VorgangsPositionenTableAdapter()

        ' A new document row, loaded by its ID as Positionserfassung does for a new document.
        vorgaenge.InsertVorgangNeu("Rechnung")
        vorgaenge.Fill(ds.Vorgaenge)
        ' The new row is taken to be the last one Fill returns; FillByID then reduces the table to
        ' that row alone.
        Dim id As Integer = ds.Vorgaenge.Rows(ds.Vorgaenge.Rows.Count - 1)("ID")
        vorgaenge.FillByID(ds.Vorgaenge, id)
        Assert.Equal(1, ds.Vorgaenge.Rows.Count)

        ' The number comes from the company's counter, which is then moved on.
        Dim nummer As String = firma.HolenRENummer
        ' No invoice carries this number yet, so the check gives Nothing; UpdateVorgang below
        ' assigns it, after which the same check gives a value.
        Assert.Null(vorgaenge.PrüfenVorhandenseinVorgangsnummer("Rechnung", CShort(nummer)))
        ' With Option Strict off, a String plus an Integer adds numerically, so a counter of "5"
        ' is written back as 6.
        firma.SchreibenRENummer(CShort(nummer + 1))
        Assert.Equal(CInt(nummer) + 1, CInt(firma.HolenRENummer))

        ' The first position goes straight to the database; the edited row is saved with Update.
        positionen.InsertPos1("Rechnung", nummer)
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, nummer, "Rechnung")
        Assert.Equal(1, ds.VorgangsPositionen.Rows.Count)
        ds.VorgangsPositionen.Rows(0)("ArtikelNr") = "1001"
        ds.VorgangsPositionen.Rows(0)("Bezeichnung1") = "Schraube"
        positionen.Update(ds)

        ' The last argument, id, picks the row to change; among the values are the number and
        ' customer 10001 that the asserts below read back.
        vorgaenge.UpdateVorgang("Rechnung", Today, "Schrauben", 10001, "Mueller GmbH", "", "Hauptstr. 1", "12345", "Berlin", CShort(nummer), "Firma",
                                False, Today, False, "Offen", "admin", 1, 5, 10, 10, False, 0, 1, False, "Vortext", "Arial", 10, False, False, False,
                                "-16777216", "Arial", "Endtext", 10, False, False, False, "-16777216", "", "", False, False, 0, 1.9, 11.9, 19, "", id)
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, nummer, "Rechnung")
        Assert.Equal(10001, ds.Vorgaenge.Rows(0)("KundenNr"))
        Assert.NotNull(vorgaenge.PrüfenVorhandenseinVorgangsnummer("Rechnung", CShort(nummer)))

        ' Closing Positionserfassung keeps a document that has a customer and positions.
        positionen.DeleteNeuUndLeer(CInt(nummer), "Rechnung")
        vorgaenge.DeleteNeuUndLeer(id)
        Assert.True(vorgaenge.PrüfenKundeHatVorgänge(10001) > 0)
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, nummer, "Rechnung")
        Assert.Equal("Schraube", ds.VorgangsPositionen.Rows(0)("Bezeichnung1"))
    End Sub

    ''' <summary>
    ''' An Angebot with no customer data and only its inserted first position is removed, position
    ''' and document alike, by the two clean-up calls.
    ''' </summary>
    <Fact>
    Public Sub EmptyNewDocumentIsRemovedOnClose()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim vorgaenge As New VorgaengeTableAdapter()
        Dim positionen As New VorgangsPositionenTableAdapter()
        vorgaenge.InsertVorgangNeu("Angebot")
        vorgaenge.Fill(ds.Vorgaenge)
        Dim id As Integer = ds.Vorgaenge.Rows(ds.Vorgaenge.Rows.Count - 1)("ID")
        positionen.InsertPos1("Angebot", 7)

        positionen.DeleteNeuUndLeer(7, "Angebot")
        vorgaenge.DeleteNeuUndLeer(id)

        ' Fill methods return the number of rows loaded, so 0 means nothing of the document is
        ' left.
        Assert.Equal(0, vorgaenge.FillByID(ds.Vorgaenge, id))
        Assert.Equal(0, positionen.FillByVorgNrArt(ds.VorgangsPositionen, 7, "Angebot"))
    End Sub

    <Fact>
    Public Sub BookedInvoiceIsAnOpenItem()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim buchungen As New BuchungenTableAdapter()
        Dim faellig As Date = Today.AddDays(-3)
        ' Books invoice 5 for customer 10001 with amount 119; the date passed as faellig lies
        ' three days before Today.
        buchungen.InsertBuchungNeu("Rechnung", 5, 10001, True, Today.AddDays(-17), False, "Offen", "admin", 50, 100, 100, False, 0, 1, False, True, False,
                                   1, 19, 119, 19, "", 1, "14 Tage netto", 14, faellig, 119, 0, faellig, 0, 0, 0, faellig, 0, 0, 0, faellig, 119,
                                   0, 0.0, 119, 0.0, False, False, "D")

        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 5)
        Assert.Equal(1, ds.Buchungen.Rows.Count)
        buchungen.FillByOPsOffen(ds.Buchungen)
        Assert.Equal(1, ds.Buchungen.Rows.Count)
        buchungen.FillOPsOffenNachMS(ds.Buchungen, 0)
        Assert.Equal(1, ds.Buchungen.Rows.Count)
        Assert.Equal(1, buchungen.AnzahlOP())
        ' faellig lies before Today, so the invoice counts among those due at Today.
        Assert.Equal(1, CInt(buchungen.AnzahlOPFällig(Today)))
        ' SummeOP returns a nullable number, hence .Value; 119 is the amount of the one open
        ' invoice.
        Assert.Equal(119.0, buchungen.SummeOP().Value)
    End Sub

    ''' <summary>
    ''' Only the two adapters set here take part in UpdateAll; HasChanges being False afterwards
    ''' shows that the saved rows were accepted.
    ''' </summary>
    <Fact>
    Public Sub UpdateAllSavesChangedRowsOfTheSetAdapters()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim firma As New FirmaTableAdapter()
        Dim vorgaenge As New VorgaengeTableAdapter()
        Dim manager As New TableAdapterManager()
        manager.BackupDataSetBeforeUpdate = False
        manager.FirmaTableAdapter = firma
        manager.VorgaengeTableAdapter = vorgaenge
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        ' The insert gives Vorgaenge a row 0 to edit below.
        vorgaenge.InsertVorgangNeu("Auftrag")
        firma.Fill(ds.Firma)
        vorgaenge.Fill(ds.Vorgaenge)

        ds.Firma.Rows(0)("nächsteArtNummer") = "2001"
        ds.Vorgaenge.Rows(0)("Vortext") = "Wir liefern wie folgt:"
        manager.UpdateAll(ds)

        ' A fresh data set is filled so that the asserts read what the database stored, not the
        ' edited rows still held in ds.
        Dim neu As New SFDataDataSet()
        firma.Fill(neu.Firma)
        vorgaenge.Fill(neu.Vorgaenge)
        Assert.Equal("2001", neu.Firma.Rows(0)("nächsteArtNummer"))
        Assert.Equal("Wir liefern wie folgt:", neu.Vorgaenge.Rows(0)("Vortext"))
        Assert.False(ds.HasChanges)
    End Sub
End Class
