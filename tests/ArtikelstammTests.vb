Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class ArtikelstammTests

    ''' <summary>
    ''' Enters a new article as a user would: purchase price 2 times factor 1.5 gives net 3, the
    ''' yield is 3 - 2 = 1, and the expected gross 3.57 equals 3 × 1.19.
    ''' </summary>
    <Fact>
    Public Sub NewArticleIsSavedWithItsComputedPrices()
        TestDb.Create()
        ' Dialoge answers each message box with OK; its WinForms timer still ticks while a modal
        ' box pumps messages, and Texte lists the box texts in order.
        Using d As New Dialoge("OK"), f As New Artikelstamm()
            ' The form is shown so that its boxes can take focus, since Focus has no effect on a
            ' control that is not visible.
            f.Show()
            f.ArtNeuButton.PerformClick()
            ' Each box is focused before its text is set, so the next Focus call leaves it and
            ' runs the form's leave handling as typing would.
            f.OberbegriffTextBox.Focus()
            f.OberbegriffTextBox.Text = "Schraube"
            f.SteuersatzNrTextBox.Focus()
            f.SteuersatzNrTextBox.Text = "1"
            f.EKNettoTextBox.Focus()
            f.EKNettoTextBox.Text = "2"
            f.KalkFaktorTextBox.Focus()
            ' 1,5 is written with a decimal comma; the expected prices show that the form reads it
            ' as 1.5.
            f.KalkFaktorTextBox.Text = "1,5"
            ' Leaving the factor prices the article; the computed boxes are never entered.
            f.OberbegriffTextBox.Focus()
            Assert.Equal("1", f.ErtragTextBox.Text)
            f.ArtSpeichernButton.PerformClick()
            ' Exactly one box with this text is expected, and so no kein Knopf entry from Dialoge.
            Assert.Equal({"Speichern OK"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Dim artikel = New ArtikelTableAdapter().GetData().Single()
        Assert.Equal("1001", artikel.Nr)
        Assert.Equal(3.0, artikel.VKNetto)
        Assert.Equal(3.57, artikel.VKBrutto)
        Assert.Equal(1.0, artikel.Ertrag)
        ' On an empty article table the first number is 1001, and afterwards the company's counter
        ' holds that same number.
        Assert.Equal(1001, CInt(New FirmaTableAdapter().GetData()(0).nächsteArtNummer))
    End Sub

    ''' <summary>
    ''' The source article is written straight through the adapter; copying it gives number 1002,
    ''' the next after the stored 1001, and keeps Oberbegriff and VKNetto.
    ''' </summary>
    <Fact>
    Public Sub ArticleIsCopied()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim stamm = ds.Artikel.NewArtikelRow()
        stamm.Nr = "1001"
        stamm.Oberbegriff = "Schraube"
        stamm.SteuersatzNr = 1
        stamm.EKNetto = 2
        stamm.KalkFaktor = 1.5
        stamm.VKNetto = 3
        ds.Artikel.AddArtikelRow(stamm)
        Dim artikel As New ArtikelTableAdapter()
        artikel.Update(ds.Artikel)
        Using d As New Dialoge("OK"), f As New Artikelstamm()
            f.Show()
            f.ArtKopierenButton.PerformClick()
            Assert.Equal("1002", f.NrTextBox.Text)
            f.ArtSpeichernButton.PerformClick()
            Assert.Equal({"Speichern OK"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Dim kopie = artikel.GetData().Single(Function(a) a.Nr = "1002")
        Assert.Equal("Schraube", kopie.Oberbegriff)
        Assert.Equal(3.0, kopie.VKNetto)
    End Sub
    ''' <summary>
    ''' Single fails if the second save added a row, so this checks that saving again after an edit
    ''' changes the stored article.
    ''' </summary>
    <Fact>
    Public Sub NewArticleIsChangedAndSavedAgain()
        TestDb.Create()
        Using d As New Dialoge("OK"), f As New Artikelstamm()
            f.Show()
            f.ArtNeuButton.PerformClick()
            f.OberbegriffTextBox.Focus()
            f.OberbegriffTextBox.Text = "Schraube"
            f.ArtSpeichernButton.PerformClick()
            f.Bezeichnung2TextBox.Focus()
            f.Bezeichnung2TextBox.Text = "verzinkt"
            f.OberbegriffTextBox.Focus()
            f.ArtSpeichernButton.PerformClick()
            Assert.Equal({"Speichern OK", "Speichern OK"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Dim artikel = New ArtikelTableAdapter().GetData().Single()
        Assert.Equal("Schraube", artikel.Oberbegriff)
        Assert.Equal("verzinkt", artikel.Bezeichnung2)
    End Sub

    ''' <summary>
    ''' New must clear the boxes of the article already shown, so the stored 1001 keeps Schraube
    ''' while Mutter is saved as 1002.
    ''' </summary>
    <Fact>
    Public Sub NewArticleLeavesTheSelectedOne()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim stamm = ds.Artikel.NewArtikelRow()
        stamm.Nr = "1001"
        stamm.Oberbegriff = "Schraube"
        ds.Artikel.AddArtikelRow(stamm)
        Dim artikel As New ArtikelTableAdapter()
        artikel.Update(ds.Artikel)
        Using d As New Dialoge("OK"), f As New Artikelstamm()
            f.Show()
            f.ArtNeuButton.PerformClick()
            Assert.Equal("", f.OberbegriffTextBox.Text)
            f.OberbegriffTextBox.Focus()
            f.OberbegriffTextBox.Text = "Mutter"
            f.SteuersatzNrTextBox.Focus()
            f.SteuersatzNrTextBox.Text = "1"
            f.ArtSpeichernButton.PerformClick()
            Assert.Equal({"Speichern OK"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Dim alle = artikel.GetData()
        Assert.Equal("Schraube", alle.Single(Function(a) a.Nr = "1001").Oberbegriff)
        Assert.Equal("Mutter", alle.Single(Function(a) a.Nr = "1002").Oberbegriff)
    End Sub

    ''' <summary>
    ''' Empty purchase and sales prices, left through the factor box, give a yield of 0.
    ''' </summary>
    <Fact>
    Public Sub EmptyPricesAndAMissingTaxRateAreLeftWithoutError()
        TestDb.Create()
        Using d As New Dialoge("OK"), f As New Artikelstamm()
            f.Show()
            f.ArtNeuButton.PerformClick()
            f.SteuersatzNrTextBox.Focus()
            f.SteuersatzNrTextBox.Text = "1"
            f.EKNettoTextBox.Text = ""
            f.VKNettoTextBox.Text = ""
            f.KalkFaktorTextBox.Focus()
            f.OberbegriffTextBox.Focus()
            Assert.Equal("0", f.ErtragTextBox.Text)

            ' Without a tax rate the gross price opens the tax rate picker, as the other prices do.
            f.SteuersatzNrTextBox.Text = ""
            ' The grid is hidden first, so that Visible at the end can only come from leaving the
            ' gross price box.
            f.DataGridView8.Visible = False
            f.VKBruttoTextBox.Focus()
            f.VKBruttoTextBox.Text = "50"
            f.EANTextBox.Focus()
            Assert.True(f.DataGridView8.Visible)
            f.EndeButton.PerformClick()
        End Using
    End Sub

End Class
