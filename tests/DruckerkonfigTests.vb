Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class DruckerkonfigTests

    <Fact>
    Public Sub FirstOpenStoresOneSetupPerDocumentTypeForThisPC()
        TestDb.Create()
        Using Antworten As New Dialoge("OK"), f As New Druckerkonfig()
            f.Show()
            ' On first open with no stored setups, the form is expected to create five PrintConfig
            ' rows for this PC, one per document type, and to show each of them in the grid.
            Assert.Equal(5, f.SFDataDataSet.PrintConfig.Count)
            Assert.Equal(5, f.PrintConfigDataGridView.RowCount)
            f.ButtonSpeichern.PerformClick()
            Assert.Empty(Antworten.Texte)
        End Using
        Dim ds As New SFDataDataSet()
        Dim druck As New PrintConfigTableAdapter()
        druck.FillByPcVorgang(ds.PrintConfig, My.Computer.Name, "Gutschrift")
        Assert.Equal(1, ds.PrintConfig.Count)
        ' The stored printer is the first installed printer, so this test needs at least one
        ' printer on the machine.
        Assert.Equal(System.Drawing.Printing.PrinterSettings.InstalledPrinters(0), ds.PrintConfig(0).DruckerOriginal)
        Assert.True(ds.PrintConfig(0).mitVorschau)
    End Sub

End Class
