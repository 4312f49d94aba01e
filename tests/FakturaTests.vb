Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class FakturaTests

    ''' <summary>
    ''' A database with Angebot 7 of customer 10001 and one position; Faktura shown with Angebot chosen.
    ''' </summary>
    Private Function FakturaMitAngebot() As Faktura
        ' The database is rebuilt on each call, so every test starts from the same single offer
        ' with one position.
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        Dim kopf As DataRow = ds.Vorgaenge.NewRow
        kopf("Vorgangsart") = "Angebot"
        kopf("Vorgangsnummer") = 7
        kopf("KundenNr") = 10001
        kopf("Name1") = "Hans Müller"
        kopf("VorgangsDatum") = New Date(2026, 1, 2)
        ' These two sums, 25 for sale and 10 for cost, are the figures the profit and factor boxes
        ' are checked against below.
        kopf("VKSummeRab") = 25.0
        kopf("EKSumme") = 10.0
        kopf("SteuerSatzNr") = 1
        kopf("ZBNr") = 1
        ds.Vorgaenge.Rows.Add(kopf)
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.Update(ds.Vorgaenge)
        Dim position As DataRow = ds.VorgangsPositionen.NewRow
        position("Vorgangsart") = "Angebot"
        position("Vorgangsnummer") = 7
        position("PosNummer") = 1
        position("Bezeichnung1") = "Schraube"
        position("Menge") = 2
        ds.VorgangsPositionen.Rows.Add(position)
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.Update(ds.VorgangsPositionen)
        ' This gives this PC a print setup for Angebot before Faktura opens.
        ds.PrintConfig.AddPrintConfigRow(My.Computer.Name, "Angebot", 0, "", 0, "", False)
        Dim druck As New PrintConfigTableAdapter()
        druck.Update(ds.PrintConfig)

        ' The project's default instance is used, as in the application. Each test closes it at
        ' its end so that the next call gets a fresh form.
        Dim f As Faktura = SimpleFakt.My.MyProject.Forms.Faktura
        f.Show()
        ' Clearing the selection first makes the assignment a real selection change, so the offers
        ' are listed even if Angebot was selected already.
        f.ListBox1.ClearSelected()
        f.ListBox1.SelectedItem = "Angebot"
        Return f
    End Function

    <Fact>
    Public Sub OfferIsContinuedIntoAnOrderWithItsPositions()
        Dim f As Faktura = FakturaMitAngebot()
        Assert.Equal(1, f.DataGridViewVorg.RowCount)
        Assert.Equal(1, f.DataGridViewPos.RowCount)
        ' Profit is sale minus cost, 25 − 10 = 15,00, and the factor is 25 / 10 = 2,50. The comma
        ' decimals assume a German number format.
        Assert.Equal("15,00", f.ErtragTextBox.Text)
        Assert.Equal("2,50", f.KFTextBox.Text)

        ' Continuing the offer creates an order, and the form switches its document type to
        ' Auftrag.
        f.ButtonFortführen.PerformClick()

        Assert.Equal("Auftrag", f.VArt)
        Dim auftrag As DataRowView = f.VorgaengeBindingSource.Current
        Assert.Equal("Auftrag", auftrag("Vorgangsart"))
        ' The first order in the database gets number 1. HerkunftNr and HerkunftArt point back to
        ' offer 7.
        Assert.Equal(1S, auftrag("Vorgangsnummer"))
        Assert.Equal(7, CInt(auftrag("HerkunftNr")))
        Assert.Equal("Angebot", auftrag("HerkunftArt"))
        Assert.Equal(10001, auftrag("KundenNr"))
        Assert.Equal(1, f.DataGridViewPos.RowCount)
        Assert.Equal("Schraube", f.DataGridViewPos.Rows(0).Cells("Bezeichnung1DataGridViewTextBoxColumn").Value)
        Dim firma As New FirmaTableAdapter()
        ' The order counter is expected to stand at 2 once number 1 has been given out.
        Assert.Equal(2, CInt(firma.HolenAUNummer()))

        ' The offer stays as it was.
        Dim ds As New SFDataDataSet()
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 7, "Angebot")
        Assert.Equal(1, ds.VorgangsPositionen.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DeletedDocumentLosesItsPositionsAndLeavesTheList()
        Dim f As Faktura = FakturaMitAngebot()
        ' Answering No must leave the document in place, after exactly one question naming its
        ' type and number.
        Using Antworten As New Dialoge("No")
            f.VorgLöschButton.PerformClick()
            Assert.Equal({"Angebot 7 löschen ?"}, Antworten.Texte)
        End Using
        Assert.Equal(1, f.DataGridViewVorg.RowCount)

        Using Antworten As New Dialoge("Yes")
            f.VorgLöschButton.PerformClick()
        End Using
        ' After Yes, the offer leaves the list and its positions are gone from the database as
        ' well.
        Assert.Equal(0, f.DataGridViewVorg.RowCount)
        Dim ds As New SFDataDataSet()
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 7, "Angebot")
        Assert.Equal(0, ds.VorgangsPositionen.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClosedDocumentLeavesTheOpenListAndIsNotDeleted()
        Dim f As Faktura = FakturaMitAngebot()
        Assert.True(f.AbgeschlossenCheckBox.Enabled)
        ' CheckBox has no PerformClick, so the protected OnClick is invoked by reflection. This
        ' closes the document, and the list, which hides closed documents, becomes empty.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.AbgeschlossenCheckBox, {EventArgs.Empty})
        Assert.Equal(0, f.DataGridViewVorg.RowCount)
        ' Showing closed documents again brings the row back, and the closed document's checkbox
        ' can no longer be changed.
        f.CheckBoxOhneAbgeschl.Checked = False
        Assert.True(f.VorgAbgeschlossen)
        Assert.False(f.AbgeschlossenCheckBox.Enabled)

        ' Deleting a closed document is refused with a message, and neither the document nor its
        ' position is removed.
        Using Antworten As New Dialoge("OK")
            f.VorgLöschButton.PerformClick()
            Assert.Equal({"Löschen nicht möglich - Vorgang ist schreibgeschützt, abgeschlossen oder auf einem anderen PC in Bearbeitung!"}, Antworten.Texte)
        End Using
        Assert.Equal(1, f.DataGridViewVorg.RowCount)
        Assert.Equal(1, f.DataGridViewPos.RowCount)
        f.Close()
    End Sub

    <Fact>
    Public Sub ProtectionIsStoredAndFragmentFiltersTheList()
        Dim f As Faktura = FakturaMitAngebot()
        ' Protection set through the checkbox is written straight to the database, as the fresh
        ' read of offer 7 shows.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ROCheckBox, {EventArgs.Empty})
        Assert.True(f.ROW)
        Dim ds As New SFDataDataSet()
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 7, "Angebot")
        Assert.True(ds.Vorgaenge(0).RO)

        ' The fragment filters on the customer name, Hans Müller, so a name not contained in it
        ' empties the list.
        f.FragmentTextBox.Text = "Meier"
        Assert.Equal(0, f.DataGridViewVorg.RowCount)
        f.FragmentTextBox.Text = "Müller"
        Assert.Equal(1, f.DataGridViewVorg.RowCount)
        f.Close()
    End Sub

End Class
