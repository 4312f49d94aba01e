Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class LieferantenstammTests

    ''' <summary>
    ''' A fresh database with supplier 70000, Holz Meier in Bonn.
    ''' </summary>
    Private Function HolzMeierAnlegen() As LieferantenTableAdapter
        ' The adapter is returned so each test can read the suppliers table back after the form
        ' has saved.
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim lieferant = ds.Lieferanten.NewLieferantenRow()
        lieferant.LNr = 70000
        lieferant.Oberbegriff = "Holz"
        lieferant.Name1 = "Holz Meier"
        lieferant.Ort = "Bonn"
        lieferant.Bruttoerfassung = False
        ds.Lieferanten.AddLieferantenRow(lieferant)
        Dim lieferanten As New LieferantenTableAdapter()
        lieferanten.Update(ds.Lieferanten)
        Return lieferanten
    End Function

    <Fact>
    Public Sub SupplierIsCopied()
        Dim lieferanten As LieferantenTableAdapter = HolzMeierAnlegen()

        Using d As New Dialoge("OK"), f As New Lieferantenstamm()
            f.Show()
            ' Copying gives the next free number after 70000, which is 70001. The saved copy keeps
            ' the name and town.
            f.LieferantKopierenButton.PerformClick()
            Assert.Equal("70001", f.LNrTextBox.Text)
            f.LieferantSpeichernButton.PerformClick()
            Assert.Equal({"Speichern OK"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Dim kopie = lieferanten.GetData().Single(Function(l) l.LNr = 70001)
        Assert.Equal("Holz Meier", kopie.Name1)
        Assert.Equal("Bonn", kopie.Ort)
    End Sub

    <Fact>
    Public Sub SupplierIsDeleted()
        Dim lieferanten As LieferantenTableAdapter = HolzMeierAnlegen()

        Using d As New Dialoge("OK"), f As New Lieferantenstamm()
            f.Show()
            ' Deleting first asks, answered OK here, and then confirms. Afterwards the table is
            ' empty.
            f.LieferantLöschButton.PerformClick()
            Assert.Equal({"Wirklich löschen?", "Satz gelöscht"}, d.Texte)
            f.EndeButton.PerformClick()
        End Using
        Assert.Empty(lieferanten.GetData())
    End Sub

    <Fact>
    Public Sub SupplierNumberStaysOnAnArrowKey()
        TestDb.Create()
        Using d As New Dialoge("OK"), f As New Lieferantenstamm()
            f.Show()
            f.LieferantNeuButton.PerformClick()
            ' On an empty database the first supplier number is 70000, and a released left arrow
            ' key must not change it.
            Assert.Equal("70000", f.LNrTextBox.Text)
            GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(f.LNrTextBox, {New KeyEventArgs(Keys.Left)})
            Assert.Equal("70000", f.LNrTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledNewSupplierIsNotSavedAndTheGrossEntryBoxOffersSaving()
        Dim lieferanten As LieferantenTableAdapter = HolzMeierAnlegen()

        Using d As New Dialoge("OK"), f As New Lieferantenstamm()
            f.Show()
            f.LieferantNeuButton.PerformClick()
            f.ButtonAbbruch.PerformClick()
            ' After cancelling a new supplier the save button is hidden. Changing the gross entry
            ' box shows it again.
            Assert.False(f.LieferantSpeichernButton.Visible)
            f.BruttoerfassungCheckBox.Checked = True
            Assert.True(f.LieferantSpeichernButton.Visible)
            f.LieferantSpeichernButton.PerformClick()
            Assert.Equal({"Speichern OK"}, d.Texte)
        End Using
        ' Saving then updates Holz Meier only, so the cancelled supplier never reaches the table.
        Assert.Equal({"Holz Meier"}, lieferanten.GetData().Select(Function(l) l.Name1))
    End Sub

End Class
