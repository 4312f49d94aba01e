Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class KundenArtikelTests

    <Fact>
    Public Sub ArticleIsTakenOverRepricedSavedAndDeleted()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim stamm = ds.Artikel.NewArtikelRow()
        stamm.Nr = "1001"
        stamm.Oberbegriff = "Schraube"
        stamm.Bezeichnung1 = "Sechskantschraube M8"
        stamm.Mengeneinheit = "1"
        stamm.SteuersatzNr = 1
        stamm.EKNetto = 0.2
        stamm.KalkFaktor = 2
        stamm.VKNetto = 0.4
        ds.Artikel.AddArtikelRow(stamm)
        Dim artikel As New ArtikelTableAdapter()
        artikel.Update(ds.Artikel)
        ' KundenArtikel takes its customer from these shared Kundenstamm fields, so they are set
        ' before the form is created.
        Kundenstamm.KundeNr = "10001"
        Kundenstamm.KundeOberbegriff = "Mueller"
        Dim kundenartikel As New KundenartikelTableAdapter()

        Using d As New Dialoge("OK"), f As New KundenArtikel()
            f.Show()
            ' Taking over copies article 1001 from the master data into the customer article
            ' fields.
            f.UebernahmeButton.PerformClick()
            Assert.Equal("Schraube", f.KoberbegriffTextBox.Text)
            ' A new purchase price: leaving the field prices the article with its factor.
            f.KEKNettoTextBox.Focus()
            f.KEKNettoTextBox.Text = "0,3"
            f.KKalkFaktorTextBox.Focus()
            ' Moving the focus on triggers the pricing: 0,3 × factor 2 = 0,6.
            Assert.Equal("0,6", f.KVKNettoTextBox.Text)
            f.KArtSpeichernButton.PerformClick()

            Dim ID As Integer = kundenartikel.PrüfenObKundenartikel("1001", 10001)
            kundenartikel.FillByKundenartikelID(ds.Kundenartikel, ID)
            Assert.Equal(0.3, ds.Kundenartikel.Single().EKNetto)
            Assert.Equal(0.6, ds.Kundenartikel.Single().VKNetto)
            ' The profit, 0,6 − 0,3, is compared to six decimals because the double result is not
            ' exactly 0,3.
            Assert.Equal(0.3, ds.Kundenartikel.Single().Ertrag, 6)
            ' The master article keeps its own price of 0,4. Only the customer article changed.
            Assert.Equal(0.4, artikel.GetData().Single().VKNetto)

            f.KArtLöschButton.PerformClick()
            Assert.Equal({"Speichern OK", "Wirklich löschen?"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Assert.True(Global.SimpleFakt.My.MyProject.Forms.Kundenstamm.Enabled)
        ' Ende re-enables the customer form. Dropping its default instance keeps it from carrying
        ' over into later tests.
        Global.SimpleFakt.My.MyProject.Forms.Kundenstamm = Nothing
        Assert.Null(kundenartikel.PrüfenObKundenartikel("1001", 10001))
    End Sub

End Class
