Imports Mono.Data.Sqlite

Public Class UpdateDBTests

    ''' <summary>
    ''' Runs one SQL statement against the given SQLite file on a connection of its own.
    ''' </summary>
    Private Shared Sub Ausführen(ByVal Datei As String, ByVal Sql As String)
        Using Verbindung As New SqliteConnection("Data Source=" & Datei)
            Verbindung.Open()
            Using Befehl As New SqliteCommand(Sql, Verbindung)
                Befehl.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Check and update through the form's own buttons: SFStruktur.mdb has one field more in Kunden,
    ' so Kunden is rebuilt through KundenTMP with the new field and its old rows.
    <Fact>
    Public Sub UpdateFügtDasNeueFeldEinUndBehältDieZeilen()
        Dim Ordner As String = TestDb.Create()
        Dim Struktur As String = Path.Combine(Ordner, "SFStruktur.mdb")
        ' The structure database starts as a copy of SFData.mdb, so after the next statement it
        ' differs only by the Zusatz field in Kunden.
        File.Copy(Path.Combine(Ordner, "SFData.mdb"), Struktur)
        Ausführen(Struktur, "ALTER TABLE Kunden ADD COLUMN Zusatz TEXT(50)")
        ' These two rows must still be there after Kunden is rebuilt.
        Ausführen(Path.Combine(Ordner, "SFData.mdb"), "INSERT INTO Kunden (KNr, Name1) VALUES (10001, 'Müller'), (10002, 'Schmidt')")

        Using Dialog As New Dialoge("OK"), Form As New SimpleFakt.UpdateDB()
            Form.Show()
            ' Lets pending window messages be handled before the test checks that the update
            ' button is visible.
            Application.DoEvents()
            Assert.True(Form.ButtonUpdate.Visible)
            Form.ButtonUpdate.PerformClick()
            Assert.Equal({"Datenbank- Update beendet."}, Dialog.Texte)
        End Using

        Using Verbindung As New SqliteConnection("Data Source=" & Path.Combine(Ordner, "SFData.mdb"))
            Verbindung.Open()
            ' Joins Name1 and Zusatz in KNr order, with "-" for a null Zusatz, so a single string
            ' checks both rows, their order and the new empty field.
            Using Befehl As New SqliteCommand("SELECT group_concat(Name1 || '/' || ifnull(Zusatz, '-'), ',') FROM (SELECT * FROM Kunden ORDER BY KNr)", Verbindung)
                Assert.Equal("Müller/-,Schmidt/-", Befehl.ExecuteScalar())
            End Using
        End Using
        ' Once the update has finished, the structure file no longer exists.
        Assert.False(File.Exists(Struktur))
    End Sub

End Class
