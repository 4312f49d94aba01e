' Stand-in for System.Data.OleDb.OleDbConnection, the connection of the Jet/ACE OLE DB provider
' (MS Access files), which does not exist under Mono. The Access file named by Data Source is a
' SQLite file, opened through Mono.Data.Sqlite; provider and password are ignored.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String = ""

        ''' <summary>
        ''' The file that Data Source names, |DataDirectory| expanded (AppDomain "DataDirectory", else the
        ''' program's folder) and backslashes as separators.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = ConnectionString
                Dim file As Object = Nothing
                If Not builder.TryGetValue("Data Source", file) Then Return ""
                Dim dir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
                Return file.ToString().Replace("|DataDirectory|", dir.TrimEnd("\"c, "/"c)).Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' On a closed connection Inner is Nothing and this throws NullReferenceException, where
        ''' the real OleDbConnection throws InvalidOperationException.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("Die Verbindung ist bereits geöffnet.")
            Dim connection As New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            Try
                connection.Open()
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message & " (" & DataSource & ")", ex)
            End Try
            Inner = connection
        End Sub

        ' Closing a closed connection does nothing, as with Jet.
        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            Inner.Dispose()
            Inner = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' On a closed connection this fails with NullReferenceException, not the real class's
        ''' InvalidOperationException.
        ''' </summary>
        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        ''' <summary>
        ''' The isolation level is ignored and SQLite's default transaction is begun, unlike the
        ''' real class, which passes the level to the provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ''' <summary>
        ''' "Tables": TABLE_NAME and TABLE_TYPE, the user tables as "TABLE" and SQLite's own as
        ''' "SYSTEM TABLE", by name. "Columns": TABLE_NAME, COLUMN_NAME, ORDINAL_POSITION of every table.
        ''' </summary>
        Public Overrides Function GetSchema(ByVal collectionName As String) As DataTable
            ' Only these two collections are served, with no restrictions; the real provider also
            ' offers MetaDataCollections and others, with more columns per row.
            Select Case collectionName
                Case "Tables"
                    Return Query("SELECT name AS TABLE_NAME, CASE WHEN name LIKE 'sqlite%' THEN 'SYSTEM TABLE' ELSE 'TABLE' END AS TABLE_TYPE " &
                                 "FROM sqlite_master WHERE type = 'table' ORDER BY TABLE_TYPE, name")
                Case "Columns"
                    Return Query("SELECT m.name AS TABLE_NAME, p.name AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION " &
                                 "FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table' ORDER BY m.name, p.cid")
            End Select
            Throw New NotSupportedException(collectionName)
        End Function

        Private Function Query(ByVal sql As String) As DataTable
            Dim table As New DataTable()
            Using command As New SqliteCommand(sql, Inner)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    For i As Integer = 0 To reader.FieldCount - 1
                        table.Columns.Add(reader.GetName(i))
                    Next
                    Dim values(reader.FieldCount - 1) As Object
                    While reader.Read()
                        reader.GetValues(values)
                        table.Rows.Add(values)
                    End While
                End Using
            End Using
            Return table
        End Function

    End Class

End Namespace
