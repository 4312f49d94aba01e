' Stand-in for System.Data.OleDb.OleDbDataAdapter (Jet/ACE OLE DB provider): System.Data's
' DbDataAdapter does Fill and Update through the OleDbCommand stand-ins; an inserted row gets the
' number the database gave it, as Access answers SELECT @@IDENTITY on the same connection.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        ''' <summary>
        ''' After an insert the row's AutoIncrement key holds the database's number (last_insert_rowid
        ''' on the inserting connection), so that a later update or delete finds the stored row.
        ''' </summary>
        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            If value.StatementType = StatementType.Insert AndAlso value.Status = UpdateStatus.Continue Then
                Dim command As OleDbCommand = DirectCast(value.Command, OleDbCommand)
                Dim identity As New OleDbCommand With {.CommandText = "SELECT last_insert_rowid()", .Connection = command.Connection, .Transaction = command.Transaction}
                For Each column As DataColumn In value.Row.Table.Columns
                    If column.AutoIncrement Then value.Row(column) = identity.ExecuteScalar()
                Next
            End If
            MyBase.OnRowUpdated(value)
        End Sub

    End Class

End Namespace
