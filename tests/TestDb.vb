Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' The tests share the process-wide DataDirectory and current directory, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The databases of one test: a fresh folder with the program's databases made from the shipped schemas.
''' </summary>
Public Module TestDb

    ''' <summary>
    ''' Makes a temporary folder holding SFData.mdb, KDB.accdb and Liz.accdb from src/*.sql (@DIR@ in
    ''' their paths is the folder) and the folders those paths name, sets AppDomain "DataDirectory" and
    ''' the current directory to it and returns it.
    ''' </summary>
    Public Function Create() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "SimpleFakt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each db As String In {"SFData.mdb", "KDB.accdb", "Liz.accdb"}
            Dim script As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.GetFileNameWithoutExtension(db) & ".sql"))
            For Each m As Match In Regex.Matches(script, "@DIR@\\([^']*)")
                Directory.CreateDirectory(Path.Combine(dir, m.Groups(1).Value.Replace("\"c, "/"c)))
            Next
            Using connection As New SqliteConnection("Data Source=" & Path.Combine(dir, db))
                connection.Open()
                Using command As New SqliteCommand(script.Replace("@DIR@", dir), connection)
                    command.ExecuteNonQuery()
                End Using
            End Using
        Next
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Environment.CurrentDirectory = dir
        Return dir
    End Function

End Module
