Imports Mono.Data.Sqlite
Imports SimpleFakt

Public Class LizenzSourceTests

    <Fact>
    Public Sub DatenGenerierenMitPreisliste()
        Dim Ordner As String = TestDb.Create()
        Environment.CurrentDirectory = Path.Combine(Ordner, "Archiv")    'nach einem Druck steht das Arbeitsverzeichnis im Archiv
        Using d As New Dialoge("OK"), f As New LizenzSource()
            f.Show()    'der Download beim Öffnen hinterlässt hier eine leere prs.accdb
            Using c As New SqliteConnection("Data Source=" & Path.Combine(Ordner, "prs.accdb"))
                c.Open()
                ' The empty file is given the price list schema from prs.sql and two modules,
                ' neither of them ordered yet.
                Using k As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "prs.sql")) &
                        "INSERT INTO Preisliste (Modul, ArtNr, Preis, Bestellen, anzahl) VALUES ('Grundmodul', 9900, 199, 'NEIN', 1), ('Offene Posten', 9904, 79, 'NEIN', 1);", c)
                    k.ExecuteNonQuery()
                End Using
            End Using

            ' With the Offene Posten box checked, generating marks both modules as ordered and
            ' lists them one per line, in this order.
            f.CheckBoxOP.Checked = True
            f.Button1.PerformClick()    'Daten generieren

            Assert.Contains("Grundmodul" & vbCrLf & "Offene Posten", f.TextBoxLizenzSource.Text)
            Assert.Equal({"JA", "JA"}, f.PrsDataSet.Preisliste.Select(Function(p) p.Bestellen))
            Assert.True(f.ButtonDesigner.Visible)
            Assert.False(File.Exists(Path.Combine(Ordner, "Archiv", "prs.accdb")))    'der Download landet, wo der Adapter liest
        End Using
    End Sub

End Class
