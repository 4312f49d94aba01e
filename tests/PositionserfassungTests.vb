Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class PositionserfassungTests

    ''' <summary>
    ''' A database with a customer, a printer setup for this PC (no copies, no preview) and the report
    ''' files in the company's Formularpfad; Faktura shown with Rechnung chosen.
    ''' </summary>
    Private Function FakturaMitRechnung(Optional ByVal Rabatt As Double = 0) As Faktura
        ' TestDb.Create returns the directory of a fresh database. The report files next to the
        ' test binaries are copied into its Formulare folder. That folder must already exist and
        ' must not yet hold these files, because File.Copy without overwrite throws when the
        ' target exists.
        Dim dir As String = TestDb.Create()
        For Each frx As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Formulare"))
            File.Copy(frx, Path.Combine(dir, "Formulare", Path.GetFileName(frx)))
        Next
        Dim ds As New SFDataDataSet()
        ' The customer gets number 10001, which RechnungFuerKunde checks after the double click.
        ' The optional Rabatt goes in as the customer's discount, which the discount test later
        ' reads back from RabattTextBox.
        ds.Kunden.AddKundenRow("Müller", "Hans Müller", "", "Herr", "Hauptstr. 1", "D", "12345", "Berlin", "", "", "", "", "", "", "mueller@example.org", "", "", False, 1, 1, 10001, Rabatt)
        Dim kunden As New KundenTableAdapter()
        kunden.Update(ds.Kunden)
        ' The print settings row is keyed by My.Computer.Name, the machine running the tests, and
        ' the document kind Rechnung.
        ds.PrintConfig.AddPrintConfigRow(My.Computer.Name, "Rechnung", 0, "", 0, "", False)
        Dim druck As New PrintConfigTableAdapter()
        druck.Update(ds.PrintConfig)

        ' This is the default form instance, so every helper and test that reaches
        ' My.MyProject.Forms.Faktura works on this same window until it is closed.
        Dim f As Faktura = SimpleFakt.My.MyProject.Forms.Faktura
        f.Show()
        ' Clearing first and then choosing Rechnung makes the list raise its selection change even
        ' when Rechnung was already selected. Faktura's handlers therefore run for Rechnung on
        ' every call.
        f.ListBox1.ClearSelected()
        f.ListBox1.SelectedItem = "Rechnung"
        Return f
    End Function

    ''' <summary>
    ''' A new position from the article list: the first article whose description holds the fragment.
    ''' </summary>
    Private Sub ArtikelNehmen(ByVal p As Positionserfassung, ByVal Fragment As String)
        ' Setting the fragment text alone is expected to filter the article grid, as the row
        ' counts asserted right after it show. At least one row must match, or Rows(0) throws.
        p.PosNeuButton.PerformClick()
        p.FragmentArt1TextBox.Text = Fragment
        ' The first visible cell is taken because DataGridView refuses a hidden cell as
        ' CurrentCell and throws an InvalidOperationException.
        p.DataGridViewArtDB.CurrentCell = p.DataGridViewArtDB.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        p.ArtOKButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Types a value into a field and leaves it the way a user would: focus in, set the text, then
    ''' move focus to Bezeichnung2TextBox so the field's Leave and Validating handlers take the
    ''' value. The focus target is on the default Positionserfassung, so Feld must belong to that
    ''' same form instance.
    ''' </summary>
    Private Sub Verlassen(ByVal Feld As TextBox, ByVal Wert As String)
        Feld.Focus()
        Feld.Text = Wert
        SimpleFakt.My.MyProject.Forms.Positionserfassung.Bezeichnung2TextBox.Focus()
    End Sub

    ''' <summary>
    ''' A new manual position, its description, quantity and price typed in and left.
    ''' </summary>
    Private Sub ManuellePosition(ByVal p As Positionserfassung, ByVal Bezeichnung As String, ByVal Menge As String, ByVal Preis As String)
        ' Each field goes through Verlassen so its leave handlers take the value before the next
        ' field is typed. The price uses the decimal comma, e.g. "12,5".
        p.PosNeuManButton.PerformClick()
        Verlassen(p.Bezeichnung1TextBox, Bezeichnung)
        Verlassen(p.MengeTextBox, Menge)
        Verlassen(p.VKNettoTextBox, Preis)
    End Sub

    ''' <summary>
    ''' Article A-1, Holzschraube: 10.00 net at 19 %, bought for 5.00.
    ''' </summary>
    Private Sub HolzschraubeAnlegen(ByVal ds As SFDataDataSet)
        ' The tests rely only on the number A-1, the description Holzschraube, Mengeneinheit "1"
        ' showing as Stück, and the net price used in the sums (3 × 10 = 30).
        ds.Artikel.AddArtikelRow("A-1", "Schrauben", "Holzschraube", "4 x 40", "verzinkt", "1", 1, 2, 5, 10, 11.9, 5, "", 4001234567890D)
        Dim artikel As New ArtikelTableAdapter()
        artikel.Update(ds.Artikel)
    End Sub

    ''' <summary>
    ''' A new Rechnung from Faktura: the customer taken from the search grid by a double click.
    ''' </summary>
    Private Function RechnungFuerKunde(ByVal f As Faktura, Optional ByVal Nummer As String = "1") As Positionserfassung
        ' A new document on the default Positionserfassung opens with the customer search grid
        ' shown and the next free number. That number is 1 in a fresh database unless the caller
        ' passes another.
        f.VorgNeuButton.PerformClick()
        Dim p As Positionserfassung = SimpleFakt.My.MyProject.Forms.Positionserfassung
        Assert.True(p.DataGridViewKde.Visible)
        Assert.Equal(Nummer, p.VorgangsnummerTextBox.Text)

        ' The fragment filters the customer grid. Exactly one row must match, so Rows(0) is
        ' customer 10001 from FakturaMitRechnung.
        p.Fragment1TextBox.Text = "Müller"
        Assert.Equal(1, p.DataGridViewKde.RowCount)
        p.DataGridViewKde.CurrentCell = p.DataGridViewKde.Rows(0).Cells(0)
        ' DataGridView has no public way to raise CellDoubleClick. Its protected OnCellDoubleClick
        ' is therefore called by reflection for column 0, row 0, which runs the form's handler
        ' that takes over the customer.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(p.DataGridViewKde, {New DataGridViewCellEventArgs(0, 0)})
        Assert.Equal("10001", p.KNrTextBox.Text)
        ' The totals asserted by the tests depend on this rate of 19, e.g. 25 net giving 4.75 tax.
        Assert.Equal("19", p.StSatzTextBox.Text)
        Return p
    End Function

    ''' <summary>
    ''' A new Rechnung for the customer with one manual position of 2 × 12.50 at 19 %, the totals.
    ''' </summary>
    Private Function RechnungMitPosition(ByVal f As Faktura, Optional ByVal Nummer As String = "1") As Positionserfassung
        Dim p As Positionserfassung = RechnungFuerKunde(f, Nummer)
        ' CDbl and the form parse with the current culture, so "12,5" means 12.5 only where the
        ' comma is the decimal separator. 2 × 12.5 gives 25 net.
        ManuellePosition(p, "Schraube", "2", "12,5")
        ' VorgangswerteButton recalculates the document totals: 25 × 0.19 = 4.75 tax and 25 + 4.75
        ' = 29.75 gross, checked in the three lines below.
        p.VorgangswerteButton.PerformClick()
        Assert.Equal(25.0, CDbl(p.VKSummeRabTextBox.Text))
        Assert.Equal(29.75, CDbl(p.VKSummeBruttoTextBox.Text))
        Assert.Equal(4.75, CDbl(p.SteuerbetragTextBox.Text))
        Return p
    End Function

    <Fact>
    Public Sub NewInvoiceWithManualPositionIsSavedPrintedToPdfAndBooked()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        ' Antworten is built with the answer No. Its Texte are checked after each step: saving
        ' brings no prompt, printing exactly one.
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            p.ButtonSpeichern.PerformClick()
            Assert.Empty(Antworten.Texte)
            p.DruckButton.PerformClick()
            ' The answer No to whether the document is closed still leaves it printed, booked and
            ' open for editing again, as the checks below show.
            Assert.Equal({"Vorgang abgeschlossen ?"}, Antworten.Texte)
        End Using

        Dim ds As New SFDataDataSet()
        Dim vorgaenge As New VorgaengeTableAdapter()
        ' The values are read back through a separate dataset, so they come from the database and
        ' not from the form's bindings.
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 1, "Rechnung")
        Assert.Equal(10001, ds.Vorgaenge(0).KundenNr)
        Assert.Equal(29.75, ds.Vorgaenge(0).Bruttobetrag)
        Assert.True(ds.Vorgaenge(0).gedruckt)
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        Assert.Equal(1, ds.VorgangsPositionen.Count)
        Assert.Equal("Schraube", ds.VorgangsPositionen(0).Bezeichnung1)
        ' VKNettoGesamt is quantity × price: 2 × 12.5 = 25.
        Assert.Equal(25.0, ds.VorgangsPositionen(0).VKNettoGesamt)

        ' The PDF in the month's archive folder, the invoice as an open item.
        Dim pdf As String = Path.Combine(Replace(p.FirmaTableAdapter.HolenVorgangArchivPfad, "\", "/"), CStr(Today.Year),
                                         Format(Today.Month, "00") & "_" & MonthName(Today.Month), "Rechnung_Vorgang 1_Kde_10001.pdf")
        ' The expected path is the archive path with backslashes turned into slashes, then the
        ' year, then the zero-padded month, an underscore and MonthName's culture-dependent month
        ' name; month 3, for instance, gives a folder starting with 03_.
        Assert.True(File.Exists(pdf), pdf)
        ' The PDF is searched as plain text. The opening parenthesis matches a PDF string literal,
        ' so the check needs the page text stored uncompressed. The date uses the current
        ' culture's short format.
        Assert.Contains("(Rechnung Nr. 1 vom " & Today.ToShortDateString, File.ReadAllText(pdf))
        Assert.Contains("Schraube", File.ReadAllText(pdf))
        Dim buchungen As New BuchungenTableAdapter()
        ' Printing produced exactly one booking for the document, with the whole gross of 29.75
        ' still open.
        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 1)
        Assert.Equal(1, ds.Buchungen.Count)
        Assert.Equal(29.75, ds.Buchungen(0).BetragOffen)
        p.Close()

        ' The saved Rechnung opens again from Faktura with its position and totals.
        Using Antworten As New Dialoge("No")
            ' VorgBearbButton opens the document chosen in Faktura. The plain title without a
            ' suffix means it is neither closed nor locked; compare the titles asserted at the end
            ' of the customer-article test.
            f.VorgBearbButton.PerformClick()
            p = SimpleFakt.My.MyProject.Forms.Positionserfassung
            Assert.Equal("Positionserfassung", p.Text)
            Assert.Equal(1, p.DataGridViewPos.RowCount)
            Assert.Equal("Schraube", p.Bezeichnung1TextBox.Text)
            Assert.Equal(29.75, CDbl(p.VKSummeBruttoTextBox.Text))
            p.Close()
            ' Closing the reopened, unchanged document brings no prompt.
            Assert.Empty(Antworten.Texte)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub PositionFromTheArticleListTakesTheArticlesValues()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        ' The article is stored before the document opens, so the article search can find it.
        HolzschraubeAnlegen(ds)
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            p.PosNeuButton.PerformClick()
            Assert.True(p.DataGridViewArtDB.Visible)
            p.FragmentArt1TextBox.Text = "Holz"
            ' In the fresh database only Holzschraube matches the fragment Holz.
            Assert.Equal(1, p.DataGridViewArtDB.RowCount)
            p.DataGridViewArtDB.CurrentCell = p.DataGridViewArtDB.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
            p.ArtOKButton.PerformClick()
            Assert.Equal("Holzschraube", p.Bezeichnung1TextBox.Text)
            ' The article's Mengeneinheit "1" is shown as its text, Stück.
            Assert.Equal("Stück", p.MengeneinheitTextBox.Text)
            Assert.Equal("A-1", p.DFArtikelNrTextBox.Text)
            ' 3 × 10 = 30 for the article position plus 25 for the manual one gives 55.
            Verlassen(p.MengeTextBox, "3")
            p.VorgangswerteButton.PerformClick()
            Assert.Equal(55.0, CDbl(p.VKSummeRabTextBox.Text))
            p.ButtonSpeichern.PerformClick()
            Assert.Empty(Antworten.Texte)
        End Using
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        ' Positions come back in entry order: the manual one first, the article second.
        Assert.Equal({"Schraube", "Holzschraube"}, ds.VorgangsPositionen.Select(Function(r) r.Bezeichnung1).ToArray())
        Assert.Equal(30.0, ds.VorgangsPositionen(1).VKNettoGesamt)
        p.Close()
        ' A form opened with Show is disposed by Close, so the next access to the default instance
        ' builds a new one.
        Assert.True(p.IsDisposed)
        f.Close()
    End Sub

    <Fact>
    Public Sub PositionFromTheArticleListTakesTheCustomersDiscount()
        Dim f As Faktura = FakturaMitRechnung(5)
        Dim ds As New SFDataDataSet()
        HolzschraubeAnlegen(ds)
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungFuerKunde(f)
            ' The customer's 5 % discount is taken into the document as soon as the customer is
            ' chosen.
            Assert.Equal("5", p.RabattTextBox.Text)
            ArtikelNehmen(p, "Holz")
            Verlassen(p.MengeTextBox, "3")
            p.VorgangswerteButton.PerformClick()
            ' 3 × 10 = 30 before the discount, and 30 × 0.95 = 28.5 after it.
            Assert.Equal(30.0, CDbl(p.VKSummeTextBox.Text))
            Assert.Equal(28.5, CDbl(p.VKSummeRabTextBox.Text))
            p.ButtonSpeichern.PerformClick()
        End Using
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        ' The discount is stored on the position itself, together with the discounted net.
        Assert.Equal(5.0, ds.VorgangsPositionen(0).Rabatt)
        Assert.Equal(28.5, ds.VorgangsPositionen(0).VKNettoGesamt)
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub DiscountedSumsAndTaxAreSavedPrintedAndBookedWithTheSkontoAmounts()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        Dim bedingungen As New ZahlungsbedingungenTableAdapter()
        ' Only the first payment-terms row is changed, to Skonto rates 3 and 2. The booking check
        ' at the end expects the new document to use this row.
        bedingungen.Fill(ds.Zahlungsbedingungen)
        ds.Zahlungsbedingungen(0).ProzSkto1 = 3
        ds.Zahlungsbedingungen(0).ProzSkto2 = 2
        bedingungen.Update(ds.Zahlungsbedingungen)
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            ' 2 × 12.00 with 10 % and 4 × 25.00 at 19 %.
            p = RechnungMitPosition(f)
            ' These edits act on the current position, the first one: 2 × 12 = 24, less 10 % =
            ' 21.6.
            Verlassen(p.VKNettoTextBox, "12")
            Verlassen(p.RabattTextBox1, "10")
            ' 4 × 25 = 100, so the sum is 24 + 100 = 124 before and 21.6 + 100 = 121.6 after the
            ' position discount.
            ManuellePosition(p, "Mutter", "4", "25")
            p.VorgangswerteButton.PerformClick()
            Assert.Equal(121.6, CDbl(p.VKSummeRabTextBox.Text))
            ' 121.6 × 1.19 = 144.704, shown as 144.7. The tax is 121.6 × 0.19 = 23.104.
            Assert.Equal(144.7, CDbl(p.VKSummeBruttoTextBox.Text))
            p.ButtonSpeichern.PerformClick()
            p.DruckButton.PerformClick()
        End Using
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 1, "Rechnung")
        ' Steuerbetrag is rounded to two places before the comparison, because 121.6 × 0.19 =
        ' 23.104.
        Assert.Equal({124.0, 121.6, 144.7, 23.1}, {ds.Vorgaenge(0).VKSumme, ds.Vorgaenge(0).VKSummeRab, ds.Vorgaenge(0).Bruttobetrag, Math.Round(ds.Vorgaenge(0).Steuerbetrag, 2)})
        ' Single needs exactly one PDF below the archive path, which holds for the fresh database.
        ' AllDirectories reaches into the year and month folders.
        Dim pdf As String = Directory.GetFiles(Replace(p.FirmaTableAdapter.HolenVorgangArchivPfad, "\", "/"), "*.pdf", SearchOption.AllDirectories).Single()
        ' The amount is printed with the decimal comma.
        Assert.Contains("Summe netto: 121,6", File.ReadAllText(pdf))

        ' The first booking holds the amounts to pay with Skonto: 144.70 less 3 % and less 2 %.
        Dim buchungen As New BuchungenTableAdapter()
        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 1)
        ' 144.70 × 0.97 = 140.359, giving 140.36, and 144.70 × 0.98 = 141.806, giving 141.81.
        Assert.Equal({140.36, 141.81}, {ds.Buchungen(0).BetragSkto1, ds.Buchungen(0).BetragSkto2})
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub PartialPaymentIsDeductedWhenTheFinalInvoiceIsBooked()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        Dim Summe As String = ""
        Using Antworten As New Dialoge("No")
            ' The first invoice (25 net, 29.75 gross) is saved and printed. As in the first test,
            ' printing creates its booking, and the Abschläge grid below lists that invoice.
            p = RechnungMitPosition(f)
            p.ButtonSpeichern.PerformClick()
            p.DruckButton.PerformClick()
            p.Close()

            ' The final invoice of 4 × 12.50, opened again, takes the first one (25 net) as its partial payment.
            p = RechnungMitPosition(f, "2")
            ' Raising the quantity to 4 gives 4 × 12.5 = 50 net and 59.5 gross.
            Verlassen(p.MengeTextBox, "4")
            p.ButtonSpeichern.PerformClick()
            p.Close()
            f.VorgBearbButton.PerformClick()
            p = SimpleFakt.My.MyProject.Forms.Positionserfassung
            ' Before any partial payment is taken, the label reports none.
            Assert.Equal("Es sind keine Abschläge vorhanden", p.Label13.Text)
            Dim d As Abschläge = SimpleFakt.My.MyProject.Forms.Abschläge
            ' The handler is attached before the click so it drives the dialog once it appears. It
            ' expects the first invoice as the only row, takes it over, reads the sum and leaves.
            ' Summe is checked only after the click returns.
            AddHandler d.Shown,
                Sub()
                    Assert.Equal(1, d.BuchungenDataGridView.RowCount)
                    d.ButtonÜbernahme.PerformClick()
                    Summe = d.Label7.Text
                    d.ButtonEnde.PerformClick()
                End Sub
            p.ButtonAbschläge.PerformClick()
            ' The partial payment taken over is the first invoice's 25 net.
            Assert.Equal("Summe : 25", Summe)
            Assert.Equal("Es sind Abschläge vorhanden", p.Label13.Text)
            Assert.Equal(25.0, CDbl(p.TextBoxAbschläge.Text))
            p.DruckButton.PerformClick()
            ' There is one prompt from each print, both answered No.
            Assert.Equal({"Vorgang abgeschlossen ?", "Vorgang abgeschlossen ?"}, Antworten.Texte)
        End Using

        ' 59.50 gross less the partial payment grossed up (29.75) stays open.
        Dim ds As New SFDataDataSet()
        Dim buchungen As New BuchungenTableAdapter()
        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 2)
        Assert.Equal(59.5, ds.Buchungen(0).Bruttobetrag)
        ' The booking keeps the full gross of 59.5; only the open amount is reduced.
        Assert.Equal(29.75, ds.Buchungen(0).BetragOffen)
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub EmptyListsLeaveTheInvoiceAsItIs()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        Dim Oberbegriff As String = Nothing
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            ' The customer has no invoices to take as partial payments, and there are no text modules.
            ' A closed dialog stays hidden as the default instance and is never Shown again: each goes after use.
            Dim d As Abschläge = SimpleFakt.My.MyProject.Forms.Abschläge
            ' Oberbegriff is captured inside the handler, because the dialog is driven while it is
            ' shown and read afterwards.
            AddHandler d.Shown,
                Sub()
                    Oberbegriff = d.TextBoxOberbegriff.Text
                    d.ButtonEnde.PerformClick()
                End Sub
            p.ButtonAbschläge.PerformClick()
            d.Dispose()
            ' With nothing to list, the dialog's Oberbegriff stays empty.
            Assert.Equal("", Oberbegriff)
            Dim t As Textbausteine = SimpleFakt.My.MyProject.Forms.Textbausteine
            AddHandler t.Shown,
                Sub()
                    ' Taking over and saving with no text module present must leave the position's
                    ' Langtext empty.
                    t.ButtonÜbernahme.PerformClick()
                    t.ButtonSpeichern.PerformClick()
                End Sub
            p.ButtonTXBaustein.PerformClick()
            t.Dispose()
            Assert.Equal("", p.LangtextTextBox.Text)
            ' An article search without a hit takes nothing into the new position.
            p.PosNeuButton.PerformClick()
            p.FragmentArt1TextBox.Text = "Nichts"
            ' No article row matches Nichts, so ArtOKButton is pressed without a CurrentCell being
            ' set.
            p.ArtOKButton.PerformClick()
            Assert.Equal("", p.Bezeichnung1TextBox.Text)
            p.Close()
            ' None of the empty cases brings a prompt.
            Assert.Empty(Antworten.Texte)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub TextModuleGoesIntoThePositionAndIntroAndClosingTextsAreSaved()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        ' The module carries the font Arial and the text Lieferung frei Haus, which later appear
        ' in Langtext, Vortext, Endtext and SchriftartVT.
        ds.Textbausteine.AddTextbausteineRow("Arial", False, False, False, 10, "Lieferung frei Haus", "0", "Lieferung")
        Dim bausteine As New TextbausteineTableAdapter()
        bausteine.Update(ds.Textbausteine)
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            Dim t As Textbausteine = SimpleFakt.My.MyProject.Forms.Textbausteine
            AddHandler t.Shown,
                Sub()
                    t.ButtonÜbernahme.PerformClick()
                    t.ButtonSpeichern.PerformClick()
                End Sub
            p.ButtonTXBaustein.PerformClick()
            Assert.Equal("Lieferung frei Haus", p.LangtextTextBox.Text)

            ' Positionserfassung is disabled while Vorgangstexte is open and enabled again once
            ' the texts are saved.
            p.TexteButton.PerformClick()
            Dim v As Vorgangstexte = SimpleFakt.My.MyProject.Forms.Vorgangstexte
            Assert.False(p.Enabled)
            ' The single text module is taken over both as the intro text and as the closing text.
            v.VortextUebernahmeButton.PerformClick()
            v.EndTextUebernahmeButton.PerformClick()
            v.TextSpeichButton.PerformClick()
            Assert.True(p.Enabled)
            p.ButtonSpeichern.PerformClick()
            Assert.Empty(Antworten.Texte)
        End Using
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 1, "Rechnung")
        Assert.Equal("Lieferung frei Haus", ds.Vorgaenge(0).Vortext)
        Assert.Equal("Lieferung frei Haus", ds.Vorgaenge(0).Endtext)
        Assert.Equal("Arial", ds.Vorgaenge(0).SchriftartVT)
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        Assert.Equal("Lieferung frei Haus", ds.VorgangsPositionen(0).Langtext)
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomerArticleAndDocumentDiscountGoIntoThePositionsAndClosedOrLockedDocumentsSayWhy()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        HolzschraubeAnlegen(ds)
        ' This adds a customer version of A-1 for customer 10001, with its own description and the
        ' net price 8 that the position then shows.
        ds.Kundenartikel.AddKundenartikelRow("A-1", "Schrauben", "Holzschraube Müller", "4 x 40", "", "1", 1, 10001, 5, 1.6, 8, 9.52, 3, 3, 0)
        Dim kundenartikel As New KundenartikelTableAdapter()
        kundenartikel.Update(ds.Kundenartikel)
        Dim p As Positionserfassung
        ' The answer here is OK, because the customer-article notice is an information box.
        Using Antworten As New Dialoge("OK")
            p = RechnungMitPosition(f)
            ' With one customer version, the article is replaced directly and the notice appears
            ' once: 3 × 8 = 24.
            ArtikelNehmen(p, "Holz")
            Assert.Equal({"Kundenspezifischer Artikel wird verwendet!"}, Antworten.Texte)
            Assert.Equal("Holzschraube Müller", p.Bezeichnung1TextBox.Text)
            Assert.Equal(8.0, CDbl(p.VKNettoTextBox.Text))
            Verlassen(p.MengeTextBox, "3")

            ' With two versions of the customer the chosen one is taken by a double click.
            ds.Kundenartikel.AddKundenartikelRow("A-1", "Schrauben", "Holzschraube Müller lang", "4 x 60", "", "1", 1, 10001, 5, 1.4, 7, 8.33, 2, 4, 0)
            ' A second version is stored while the document is open. The next article search then
            ' offers both versions in DataGridViewKdeArt instead of taking one.
            kundenartikel.Update(ds.Kundenartikel)
            ArtikelNehmen(p, "Holz")
            Assert.True(p.DataGridViewKdeArt.Visible)
            Assert.Equal(2, p.DataGridViewKdeArt.RowCount)
            ' Row 1 is the second version. The first visible cell is used as CurrentCell for the
            ' same reason as in ArtikelNehmen.
            p.DataGridViewKdeArt.CurrentCell = p.DataGridViewKdeArt.Rows(1).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
            GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(p.DataGridViewKdeArt, {New DataGridViewCellEventArgs(0, 1)})
            Assert.Equal("Holzschraube Müller lang", p.Bezeichnung1TextBox.Text)
            ' The chosen version brings its own quantity of 4.
            Assert.Equal(4.0, CDbl(p.MengeTextBox.Text))
            Verlassen(p.MengeTextBox, "4")
            p.VorgangswerteButton.PerformClick()
            ' 25 + 24 + 28 = 77, where 28 is 4 times the second version's price (25.2 / 0.9 = 28).
            Assert.Equal(77.0, CDbl(p.VKSummeRabTextBox.Text))

            ' 10 % on the document goes into every position: 22.50, 21.60 and 25.20 net.
            Verlassen(p.RabattTextBox, "10")
            p.VorgangswerteButton.PerformClick()
            ' VKSumme stays 77, and VKSummeRab is 77 × 0.9 = 69.3.
            Assert.Equal(77.0, CDbl(p.VKSummeTextBox.Text))
            Assert.Equal(69.3, CDbl(p.VKSummeRabTextBox.Text))
            p.ButtonSpeichern.PerformClick()
            p.Close()
        End Using
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 1, "Rechnung")
        ' The document discount is stored on the document as well as in each position.
        Assert.Equal(10.0, ds.Vorgaenge(0).Rabatt)
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        Assert.Equal({"Schraube", "Holzschraube Müller", "Holzschraube Müller lang"}, ds.VorgangsPositionen.Select(Function(r) r.Bezeichnung1).ToArray())
        Assert.Equal({22.5, 21.6, 25.2}, ds.VorgangsPositionen.Select(Function(r) r.VKNettoGesamt).ToArray())

        ' Closed, then also in work on another PC: the title says why the fields are read-only.
        ds.Vorgaenge(0).abgeschlossen = True
        vorgaenge.Update(ds.Vorgaenge)
        ' The box is unchecked before opening again. The closed document must then open with the
        ' title suffix and with ButtonSpeichern disabled.
        f.CheckBoxOhneAbgeschl.Checked = False
        f.VorgBearbButton.PerformClick()
        p = SimpleFakt.My.MyProject.Forms.Positionserfassung
        Assert.Equal("Positionserfassung - Vorgang ist abgeschlossen", p.Text)
        Assert.False(p.ButtonSpeichern.Enabled)
        p.Close()
        ' A lock on Rechnung 1 is stored under another machine name. The title then names that PC,
        ' even though the document is also closed.
        ds.NetLocks.AddNetLocksRow(1, "Rechnung", "ANDERER-PC")
        Dim sperren As New NetLocksTableAdapter()
        sperren.Update(ds.NetLocks)
        ' Choosing Rechnung again after clearing raises the selection change anew before the
        ' document is opened.
        f.ListBox1.ClearSelected()
        f.ListBox1.SelectedItem = "Rechnung"
        f.VorgBearbButton.PerformClick()
        p = SimpleFakt.My.MyProject.Forms.Positionserfassung
        Assert.Equal("Positionserfassung - Vorgang in Bearbeitung auf PC : ANDERER-PC", p.Text)
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub DocumentSavedTwiceHoldsEachPositionOnceAndLeavesOtherDocumentsAlone()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        Dim ds As New SFDataDataSet()
        Dim positionen As New VorgangsPositionenTableAdapter()
        ' The answer Yes accepts the save prompt when leaving.
        Using Antworten As New Dialoge("Yes")
            p = RechnungMitPosition(f)
            ' The first save stores Schraube; the second save must update that position rather
            ' than add it again.
            p.ButtonSpeichern.PerformClick()
            ' Another document's position is stored meanwhile, with the next number.
            Dim fremd As DataRow = ds.VorgangsPositionen.NewRow
            ' Only the columns the test needs are set. Angebot 1 shares the number but not the
            ' kind with the open Rechnung 1.
            fremd("Vorgangsart") = "Angebot"
            fremd("Vorgangsnummer") = 1
            fremd("Bezeichnung1") = "Dübel"
            ds.VorgangsPositionen.Rows.Add(fremd)
            positionen.Update(ds.VorgangsPositionen)
            p.PosNeuManButton.PerformClick()
            Verlassen(p.Bezeichnung1TextBox, "Mutter")
            p.ButtonSpeichern.PerformClick()
            ' Leaving by ButtonEnde brings exactly one prompt, Vorgang Speichern ?.
            p.ButtonEnde.PerformClick()
            Assert.Equal({"Vorgang Speichern ?"}, Antworten.Texte)
        End Using
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        ' Each position is stored once and in order, and the Angebot position is untouched.
        Assert.Equal({"Schraube", "Mutter"}, ds.VorgangsPositionen.Select(Function(r) r.Bezeichnung1).ToArray())
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Angebot")
        Assert.Equal({"Dübel"}, ds.VorgangsPositionen.Select(Function(r) r.Bezeichnung1).ToArray())
        f.Close()
    End Sub

    <Fact>
    Public Sub ArticleWithoutEanIsTakenIntoTheDocument()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        ' The row is filled column by column so the EAN stays unset, unlike in
        ' HolzschraubeAnlegen.
        Dim stamm = ds.Artikel.NewArtikelRow()
        stamm.Nr = "A-2"
        stamm.Oberbegriff = "Dübel"
        stamm.Bezeichnung1 = "Dübel 6 mm"
        stamm.Bezeichnung2 = ""
        stamm.Mengeneinheit = "1"
        stamm.SteuersatzNr = 1
        stamm.KalkFaktor = 2
        stamm.EKNetto = 1
        stamm.VKNetto = 2
        stamm.VKBrutto = 2.38
        ds.Artikel.AddArtikelRow(stamm)
        Dim artikel As New ArtikelTableAdapter()
        artikel.Update(ds.Artikel)
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            ArtikelNehmen(p, "Dübel")
            ' An unset EAN shows as 0 in the position.
            Assert.Equal("0", p.EANTextBox.Text)
            ' back to the first position before saving: the one left keeps the document's tax number
            p.ButtonPOS1.Focus()
            p.ButtonPOS1.PerformClick()
            p.ButtonSpeichern.PerformClick()
            Assert.Empty(Antworten.Texte)
        End Using
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        Assert.Equal({"Schraube", "Dübel 6 mm"}, ds.VorgangsPositionen.Select(Function(r) r.Bezeichnung1).ToArray())
        ' Both positions are stored with tax number 1, read back as Short.
        Assert.Equal({1S, 1S}, ds.VorgangsPositionen.Select(Function(r) r.SteuersatzNr).ToArray())
        p.Close()
        f.Close()
    End Sub

    <Fact>
    Public Sub AlternativePositionIsStoredAndLeftOutOfTheSums()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            ' The new 1 × 10 position brings the sum from 25 to 35.
            ManuellePosition(p, "Mutter", "1", "10")
            p.VorgangswerteButton.PerformClick()
            Assert.Equal(35.0, CDbl(p.VKSummeRabTextBox.Text))
            ' The protected OnClick is called by reflection so the check box toggles and raises
            ' Click as a mouse click would; setting Checked would not raise Click.
            GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(p.CheckBoxAL, {EventArgs.Empty})
            Assert.Equal("alternativ", p.TextBoxPosStatus.Text)
            ' The alternative position drops out of the sums: 35 − 10 = 25.
            Assert.Equal(25.0, CDbl(p.VKSummeRabTextBox.Text))
            p.ButtonSpeichern.PerformClick()
            p.Close()
            Assert.True(p.IsDisposed)
            Assert.Empty(Antworten.Texte)
        End Using
        Dim ds As New SFDataDataSet()
        Dim positionen As New VorgangsPositionenTableAdapter()
        positionen.FillByVorgNrArt(ds.VorgangsPositionen, 1, "Rechnung")
        ' Status is stored per position, in entry order.
        Assert.Equal({"normal", "alternativ"}, ds.VorgangsPositionen.Select(Function(r) r.Status).ToArray())
        Dim vorgaenge As New VorgaengeTableAdapter()
        vorgaenge.FillByVorgangsNrArt(ds.Vorgaenge, 1, "Rechnung")
        Assert.Equal(25.0, ds.Vorgaenge(0).VKSummeRab)
        ' The stored gross comes from the 25 net only: 25 × 1.19 = 29.75.
        Assert.Equal(29.75, ds.Vorgaenge(0).Bruttobetrag)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangedListPriceRecalculatesTheTotals()
        Dim f As Faktura = FakturaMitRechnung()
        Dim p As Positionserfassung
        Using Antworten As New Dialoge("No")
            p = RechnungMitPosition(f)
            ' Leaving the price field alone recalculates the totals, without VorgangswerteButton:
            ' 2 × 12 = 24, with no discount.
            Verlassen(p.VKNettoTextBox, "12")
            Assert.Equal({24.0, 24.0}, {CDbl(p.VKSummeTextBox.Text), CDbl(p.VKSummeRabTextBox.Text)})
            p.Close()
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub CustomerWithoutName1IsTakenWithTheRestOfTheAddress()
        Dim f As Faktura = FakturaMitRechnung()
        Dim ds As New SFDataDataSet()
        ' Name1 is left as Nothing. The rest of the address must still be taken over, with Name1
        ' shown as empty.
        ds.Kunden.AddKundenRow("Schulz", Nothing, "", "Firma", "Am Markt 2", "D", "54321", "Bonn", "", "", "", "", "", "", "", "", "", False, 1, 1, 10002, 0)
        Dim kunden As New KundenTableAdapter()
        kunden.Update(ds.Kunden)
        Using Antworten As New Dialoge("No")
            f.VorgNeuButton.PerformClick()
            Dim p As Positionserfassung = SimpleFakt.My.MyProject.Forms.Positionserfassung
            p.Fragment1TextBox.Text = "Schulz"
            ' There is no row-count check here; the fragment Schulz is expected to leave this
            ' customer as row 0.
            p.DataGridViewKde.CurrentCell = p.DataGridViewKde.Rows(0).Cells(0)
            GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(p.DataGridViewKde, {New DataGridViewCellEventArgs(0, 0)})
            Assert.Equal({"10002", "", "Am Markt 2", "54321", "Bonn"}, {p.KNrTextBox.Text, p.Name1TextBox.Text, p.StrasseTextBox.Text, p.PLZTextBox.Text, p.OrtTextBox.Text})
            p.Close()
        End Using
        f.Close()
    End Sub

End Class
