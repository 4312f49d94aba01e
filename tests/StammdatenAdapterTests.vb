Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class StammdatenAdapterTests

    <Fact>
    Public Sub LoginKnowsTheSeededUserAndNotAnUnknownOne()
        ' Each test builds a fresh seeded database and calls the table adapters directly, without
        ' forms.
        TestDb.Create()
        Dim benutzer As New BenutzerTableAdapter()
        ' BenutzerPruefen returns a positive id for a known short name and 0 for an unknown one,
        ' as the last assertion shows.
        Dim user As Integer = benutzer.BenutzerPruefen("admin")
        Assert.True(user > 0)
        Dim cryptedPW As String = benutzer.PasswortHolen(user)
        ' The password is compared in the form PasswortHolen returns from the database.
        Assert.Equal("bfpms", cryptedPW)
        Dim istAdmin As Boolean = benutzer.istAdminHolen(user)
        Assert.True(istAdmin)
        user = benutzer.BenutzerPruefen("niemand")
        Assert.Equal(0, user)
    End Sub

    <Fact>
    Public Sub CustomerIsSavedFoundAndGetsAContact()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim kunden As New KundenTableAdapter()
        ' Only the columns the test reads back are set on the new row.
        Dim kunde = ds.Kunden.NewKundenRow()
        kunde.KNr = 10001
        kunde.Oberbegriff = "Mueller"
        kunde.Name1 = "Mueller Maschinenbau GmbH"
        ds.Kunden.AddKundenRow(kunde)
        kunden.Update(ds.Kunden)

        ' A positive result means the customer number exists.
        Assert.True(kunden.PrüfenVorhandenseinKnr(10001) > 0)
        kunden.FillByKnr(ds.Kunden, 10001)
        Assert.Equal("Mueller Maschinenbau GmbH", ds.Kunden(0).Name1)
        Dim Sf1 As String = "maschinen"
        Dim Sf2 As String = ""
        ' The full-text search gets the same fragment in each of its first twelve parameters and
        ' Sf2 in the other 24. The lowercase maschinen must still match Mueller Maschinenbau GmbH,
        ' leaving exactly one row.
        kunden.SuchenFragment123Volltext(ds.Kunden,
            Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1,
            Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2,
            Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2)
        Assert.Equal(10001, ds.Kunden.Single().KNr)

        Dim ansprechpartner As New AnsprechpartnerKundeTableAdapter()
        Dim kontakt = ds.AnsprechpartnerKunde.NewAnsprechpartnerKundeRow()
        kontakt.Name1 = "Frau Schmidt"
        ' GehörtZuKunde links the contact to customer 10001, the key FillByKNr filters on.
        kontakt.GehörtZuKunde = 10001
        ds.AnsprechpartnerKunde.AddAnsprechpartnerKundeRow(kontakt)
        ansprechpartner.Update(ds.AnsprechpartnerKunde)
        ansprechpartner.FillByKNr(ds.AnsprechpartnerKunde, 10001)
        Assert.Equal("Frau Schmidt", ds.AnsprechpartnerKunde.Single().Name1)
    End Sub

    <Fact>
    Public Sub ArticleIsSavedFoundAndHasACustomerVersion()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim artikel As New ArtikelTableAdapter()
        Dim neu = ds.Artikel.NewArtikelRow()
        neu.Nr = "1001"
        neu.Oberbegriff = "Schraube"
        neu.Bezeichnung1 = "Sechskantschraube M8"
        neu.Mengeneinheit = "1"
        ds.Artikel.AddArtikelRow(neu)
        artikel.Update(ds.Artikel)

        ' NrVorhandenPrüfen answers nonzero for an existing number and 0 for a missing one.
        Assert.True(artikel.NrVorhandenPrüfen("1001") <> 0)
        Assert.True(artikel.NrVorhandenPrüfen("1002") = 0)
        artikel.FillByArtNr(ds.Artikel, "1001")
        Assert.Equal("Schraube", ds.Artikel.Single().Oberbegriff)
        ' Mengeneinheit holds a key; METextHolen turns key 1 into the text Stück.
        Assert.Equal("Stück", New MEinheitenTableAdapter().METextHolen(ds.Artikel.Single()("Mengeneinheit")))
        Dim f1 As String = "kant"
        Dim f2 As String = ""
        ' Six parameters get the fragment and twelve get f2. kant lies inside Sechskantschraube.
        artikel.SuchFragment123Volltext(ds.Artikel, f1, f1, f1, f1, f1, f1, f2, f2, f2, f2, f2, f2, f2, f2, f2, f2, f2, f2)
        Assert.Equal("1001", ds.Artikel.Single().Nr)

        Dim kundenartikel As New KundenartikelTableAdapter()
        Dim eigen = ds.Kundenartikel.NewKundenartikelRow()
        eigen.Nr = "1001"
        eigen.Kunde = 10001
        eigen.VKNetto = 0.45
        ds.Kundenartikel.AddKundenartikelRow(eigen)
        kundenartikel.Update(ds.Kundenartikel)

        ' Customer 10002 has no version of 1001, so the lookup returns Nothing. For 10001 it
        ' returns the row id that FillByKundenartikelID then loads.
        Assert.Null(kundenartikel.PrüfenObKundenartikel("1001", 10002))
        Dim KArtikelID As Integer = kundenartikel.PrüfenObKundenartikel("1001", 10001)
        kundenartikel.FillByKundenartikelID(ds.Kundenartikel, KArtikelID)
        Assert.Equal(0.45, ds.Kundenartikel.Single().VKNetto)
        ' A customer article still refers to 1001, so the check before deleting finds it.
        Assert.NotNull(kundenartikel.PruefenNrVorhVorLoesch("1001"))
    End Sub

    <Fact>
    Public Sub LookupsAnswerForTheSeededRows()
        TestDb.Create()
        Dim steuer As New SteuerSaetzeTableAdapter()
        ' The seeded tax rate 1 is 19. Rate 2 does not exist and gives Nothing.
        Dim R As Nullable(Of Double) = steuer.StSatzHolen(1)
        Assert.Equal(19.0, R.Value)
        Assert.Null(steuer.StSatzHolen(2))
        Assert.Equal("19 %", steuer.SteuerTextHolen(1))
        Assert.Equal("zahlbar sofort ohne Abzug", New ZahlungsbedingungenTableAdapter().ZBTextHolen(1))
    End Sub

End Class
