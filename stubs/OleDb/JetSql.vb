' Stand-in for the SQL dialect of the Jet/ACE OLE DB provider: the Jet statements that the program
' uses, turned into SQLite's, and the values of ? parameters in forms that SQLite compares as Jet does.
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Module JetSql

        ' Make-table query: SELECT * INTO target FROM [file].[source] or FROM source.
        Private ReadOnly SelectInto As New Regex("^\s*SELECT\s+\*\s+INTO\s+\[?([^\]\s]+)\]?\s+FROM\s+(?:\[([^\]]+)\]\.)?\[?([^\]\s;]+)\]?\s*;?\s*$", RegexOptions.IgnoreCase)
        ' Append query: INSERT INTO target SELECT * FROM source, whose fields Jet matches by name.
        Private ReadOnly InsertSelect As New Regex("^\s*INSERT\s+INTO\s+\[?([^\]\s]+)\]?\s+SELECT\s+\*\s+FROM\s+\[?([^\]\s;]+)\]?\s*;?\s*$", RegexOptions.IgnoreCase)
        Private ReadOnly CreateTable As New Regex("^CREATE\s+TABLE\s+(?:""[^""]*""|\[[^\]]*\]|`[^`]*`|'[^']*'|[^\s(]+)", RegexOptions.IgnoreCase)
        Private ReadOnly Token As New Regex("'(?:[^']|'')*'|(?:\[[^\]]*\]|""[^""]*""|\w+)(?:\.(?:\[[^\]]*\]|""[^""]*""|\w+))*|\?|<>|<=|>=|!=|[=<>]|\s+|.", RegexOptions.Singleline)
        Private ReadOnly Comparisons As String() = {"=", "<>", "<", ">", "<=", ">=", "!="}

        ''' <summary>
        ''' The SQLite text of a Jet statement; its ? placeholders become @p0, @p1, ... in order, and
        ''' comparisons get NOCASE because Jet compares text without regard to case.
        ''' </summary>
        Friend Function Translate(ByVal sql As String, ByVal connection As SqliteConnection, ByRef parameterCount As Integer) As String
            parameterCount = 0
            Dim m As Match = SelectInto.Match(sql)
            If m.Success Then
                ' The new table gets the source's column declarations, then its rows.
                Dim schema As String = "main"
                If m.Groups(2).Success Then
                    schema = "jet"
                    Run(connection, "ATTACH DATABASE @p0 AS jet", m.Groups(2).Value.Replace("\"c, Path.DirectorySeparatorChar))
                End If
                Dim create As String = ""
                Using command As New SqliteCommand("SELECT sql FROM " & schema & ".sqlite_master WHERE type = 'table' AND name = @p0 COLLATE NOCASE", connection)
                    command.Parameters.AddWithValue("@p0", m.Groups(3).Value)
                    create = Convert.ToString(command.ExecuteScalar())
                End Using
                Dim head As Match = CreateTable.Match(create)
                If head.Success Then create = "CREATE TABLE [" & m.Groups(1).Value & "]" & create.Substring(head.Length) & ";" & vbCrLf
                Return create & "INSERT INTO main.[" & m.Groups(1).Value & "] SELECT * FROM " & schema & ".[" & m.Groups(3).Value & "]" &
                    If(schema = "jet", ";" & vbCrLf & "DETACH DATABASE jet", "")
            End If
            m = InsertSelect.Match(sql)
            If m.Success Then
                Dim target As List(Of String) = Columns(connection, m.Groups(1).Value)
                Dim names As String = String.Join(", ", Columns(connection, m.Groups(2).Value).
                    Where(Function(c) target.Contains(c, StringComparer.OrdinalIgnoreCase)).Select(Function(c) "[" & c & "]"))
                Return "INSERT INTO [" & m.Groups(1).Value & "] (" & names & ") SELECT " & names & " FROM [" & m.Groups(2).Value & "]"
            End If
            Dim result As New StringBuilder()
            Dim comparison As Boolean = False
            For Each t As Match In Token.Matches(sql)
                Dim text As String = t.Value
                If text = "?" Then
                    text = "@p" & parameterCount
                    parameterCount += 1
                End If
                ' Jet joins text with &, SQLite with ||.
                If text = "&" Then text = "||"
                result.Append(text)
                If text.Trim() = "" Then Continue For
                If comparison AndAlso (t.Value = "?" OrElse text.StartsWith("'") OrElse
                        (Regex.IsMatch(text, "^[\p{L}_\[""]") AndAlso Not {"TRUE", "FALSE", "NULL"}.Contains(text.ToUpperInvariant()))) Then
                    result.Append(" COLLATE NOCASE")
                End If
                comparison = Comparisons.Contains(text)
            Next
            Return result.ToString()
        End Function

        ''' <summary>
        ''' A parameter value as SQLite stores it: dates as sortable text, Decimal as Double.
        ''' </summary>
        Friend Function Value(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            Return v
        End Function

        Private Sub Run(ByVal connection As SqliteConnection, ByVal sql As String, ByVal p0 As String)
            Using command As New SqliteCommand(sql, connection)
                command.Parameters.AddWithValue("@p0", p0)
                command.ExecuteNonQuery()
            End Using
        End Sub

        Private Function Columns(ByVal connection As SqliteConnection, ByVal table As String) As List(Of String)
            Dim names As New List(Of String)
            Using command As New SqliteCommand("SELECT name FROM pragma_table_info(@p0)", connection)
                command.Parameters.AddWithValue("@p0", table)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        names.Add(reader.GetString(0))
                    End While
                End Using
            End Using
            Return names
        End Function

    End Module

End Namespace
