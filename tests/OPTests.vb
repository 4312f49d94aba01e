Imports SimpleFakt
Imports SimpleFakt.SFDataDataSetTableAdapters

Public Class OPTests

    <Fact>
    Public Sub PaymentOfTheOpenAmountSettlesTheItem()
        TestDb.Create()
        Dim ds As New SFDataDataSet()
        ' The open item as Positionserfassung books a printed Rechnung.
        Dim buchungen As New BuchungenTableAdapter()
        ' The invoice is dated 17 days ago with 14 days net, so it fell due 3 days ago and is
        ' overdue. Its open amount is 119.
        Dim faellig As Date = Today.AddDays(-3)
        buchungen.InsertBuchungNeu("Rechnung", 5, 10001, True, Today.AddDays(-17), False, "Offen", "admin", 50, 100, 100, False, 0, 1, False, True, False,
                                   1, 19, 119, 19, "", 1, "14 Tage netto", 14, faellig, 119, 0, faellig, 0, 0, 0, faellig, 0, 0, 0, faellig, 119,
                                   0, 0.0, 119, 0.0, False, False, "D")

        Using d As New Dialoge("OK"), f As New OP()
            f.Show()
            Assert.Equal("119", f.TextBoxOPGesamt.Text)
            ' ButtonÜ3, followed by focusing the booking text, must enable saving.
            f.ButtonÜ3.PerformClick()
            f.BuchungstextTextBox.Focus()
            Assert.True(f.ButtonSpeichern.Enabled)
            f.ButtonSpeichern.PerformClick()
        End Using

        ' The full payment settles the item: status OK, marked done, 119 paid into Kasse, and
        ' AnzahlOP returns Nothing because no open item is left.
        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 5)
        Assert.Equal("OK", ds.Buchungen(0).Status)
        Assert.True(ds.Buchungen(0).erledigt)
        Assert.Equal(119.0, ds.Buchungen(0).Zahlbetrag)
        Assert.Equal("Kasse", ds.Buchungen(0).Bank)
        Assert.Null(buchungen.AnzahlOP())
    End Sub

    <Fact>
    Public Sub DesignerLeavesTheDunningLevel()
        Dim dir As String = TestDb.Create()
        ' The designer needs the first dunning form in the test database's Formulare folder.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Formulare", "Mahnung1.frx"), Path.Combine(dir, "Formulare", "Mahnung1.frx"))
        Dim buchungen As New BuchungenTableAdapter()
        Dim faellig As Date = Today.AddDays(-3)
        buchungen.InsertBuchungNeu("Rechnung", 5, 10001, True, Today.AddDays(-17), False, "Offen", "admin", 50, 100, 100, False, 0, 1, False, True, False,
                                   1, 19, 119, 19, "", 1, "14 Tage netto", 14, faellig, 119, 0, faellig, 0, 0, 0, faellig, 0, 0, 0, faellig, 119,
                                   0, 0.0, 119, 0.0, False, False, "D")

        ' The report editor is a modal window: it is closed once it is open.
        Using Zeitgeber As New Timer With {.Interval = 100}, f As New OP()
            AddHandler Zeitgeber.Tick,
                Sub()
                    ' ToList takes a copy first, because closing a form changes
                    ' Application.OpenForms during the loop.
                    For Each Editor As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Text.StartsWith("Reporteditor")).ToList()
                        Editor.Close()
                    Next
                End Sub
            ' The timer starts before Show, so it is already ticking when the report editor opens
            ' modally.
            Zeitgeber.Start()
            f.Show()
            f.TabControl1.SelectedTab = f.TabPage2
            f.CheckBoxMS0.Checked = True
            f.ButtonDesigner.PerformClick()
        End Using

        Dim ds As New SFDataDataSet()
        buchungen.FillByVorgArtNr(ds.Buchungen, "Rechnung", 5)
        ' Opening the designer with CheckBoxMS0 checked must not raise the dunning level or set a
        ' last dunning date.
        Assert.Equal(0S, ds.Buchungen(0).Mahnstufe)
        Assert.True(ds.Buchungen(0).IsLetztesMahndatumNull())
    End Sub

End Class
