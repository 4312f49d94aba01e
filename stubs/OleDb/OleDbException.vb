' Stand-in for System.Data.OleDb.OleDbException (Jet/ACE OLE DB provider): the error of a SQLite
' statement or file, carrying its message.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbException
        Inherits DbException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub

    End Class

End Namespace
