' Stand-in for System.Data.OleDb.OleDbCommand (Jet/ACE OLE DB provider): runs its Jet statement,
' translated by JetSql, as a SQLite command on the connection's file, the ? parameters bound in order.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' Run never reads CommandTimeout or CommandType, so every command goes out as text,
        ''' whereas the real OleDbCommand honours the timeout and StoredProcedure or TableDirect.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction
        Public Shadows ReadOnly Property Parameters As New OleDbParameterCollection()

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(ByVal value As DbTransaction)
                Transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parameters
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run(Function(command) command.ExecuteNonQuery(), False)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Run(Function(command) command.ExecuteScalar(), False)
        End Function

        ' Serves DbDataAdapter.Fill; the adapter closes the connection itself.
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            ' Unlike the real OleDbCommand, CloseConnection is removed from the behaviour, so
            ' closing the reader leaves the connection open.
            Return Run(Function(command) command.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), True)
        End Function

        ' A reader keeps its SQLite command; otherwise the command is released at once, so that no
        ' unfinished statement holds the file.
        Private Function Run(Of T)(ByVal execute As Func(Of SqliteCommand, T), ByVal keep As Boolean) As T
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("Die Verbindung ist nicht geöffnet.")
            End If
            Dim command As New SqliteCommand(Nothing, Connection.Inner)
            Try
                Dim count As Integer
                command.CommandText = JetSql.Translate(CommandText, Connection.Inner, count)
                If Transaction IsNot Nothing Then command.Transaction = Transaction.Inner
                For i As Integer = 0 To Math.Min(count, Parameters.Count) - 1
                    command.Parameters.AddWithValue("@p" & i, JetSql.Value(Parameters(i).Value))
                Next
                Return execute(command)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            Finally
                If Not keep Then command.Dispose()
            End Try
        End Function

        ''' <summary>
        ''' Cancel and Prepare have empty bodies here, unlike the real class, which passes both on
        ''' to the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter(Nothing, OleDbType.Empty, 0, ParameterDirection.Input, 0, 0, Nothing, DataRowVersion.Current, False, Nothing)
        End Function

    End Class

End Namespace
