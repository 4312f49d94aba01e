' Runs one stored command from the adapter's command collection, which writes a set of licence
' fields. Each of the fourteen arguments is copied into the command's positional parameter of
' matching index, and Nothing or a missing value becomes DBNull. The connection is then opened if
' needed and the command executed. The connection is restored to closed afterwards only if it was
' closed before the call. The caller receives the count ExecuteNonQuery reports.
Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    Partial Public Class FirmaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' The DataObjectMethod attribute marks this as an update method for data-binding
        ''' designers; false means it is not the default update method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateLizenz(ByVal SFKundenNummer As Global.System.Nullable(Of Integer), ByVal Grundmodul As String, ByVal Auswertungen As String, ByVal Lieferanten As String, ByVal OffenePosten As String, ByVal Bestellwesen As String, ByVal Lager As String, ByVal Snr As String, ByVal Netzwerk As String, ByVal Zusatzclient As String, ByVal SFKundeName As String, ByVal NaechsteLizPruefung As Global.System.Nullable(Of Date), ByVal LetzteGueltLiz As Global.System.Nullable(Of Date), ByVal LizenzGesperrt As String) As Integer
            ' Index 29 ties this method to one entry in CommandCollection. OleDb binds parameters
            ' by position, so parameters 0 through 13 must keep the same order as the placeholders
            ' in that command's text.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(29)
            ' For the nullable integer and date arguments, a missing value is sent as DBNull
            ' rather than as zero or a default date, so the column is written as NULL.
            If (SFKundenNummer.HasValue = true) Then
                command.Parameters(0).Value = CType(SFKundenNummer.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' String arguments follow the same rule: Nothing becomes DBNull. An empty string is
            ' not Nothing, so it is sent as-is.
            If (Grundmodul Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Grundmodul,String)
            End If
            If (Auswertungen Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Auswertungen,String)
            End If
            If (Lieferanten Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Lieferanten,String)
            End If
            If (OffenePosten Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(OffenePosten,String)
            End If
            If (Bestellwesen Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Bestellwesen,String)
            End If
            If (Lager Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Lager,String)
            End If
            If (Snr Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Snr,String)
            End If
            If (Netzwerk Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Netzwerk,String)
            End If
            If (Zusatzclient Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Zusatzclient,String)
            End If
            If (SFKundeName Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(SFKundeName,String)
            End If
            If (NaechsteLizPruefung.HasValue = true) Then
                command.Parameters(11).Value = CType(NaechsteLizPruefung.Value,Date)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (LetzteGueltLiz.HasValue = true) Then
                command.Parameters(12).Value = CType(LetzteGueltLiz.Value,Date)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (LizenzGesperrt Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(LizenzGesperrt,String)
            End If
            ' The state is captured before opening so the Finally block can tell whether this
            ' method or the caller owns the open connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' The bitwise test treats any state that includes the Open flag as already open. For
            ' example, Open combined with Executing skips the Open call.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' If execution throws, the exception propagates to the caller after the Finally
                ' block has run. In that case returnValue is never returned.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only when it started Closed. If a caller passed in an
                ' already open connection, that connection stays open, even after an exception.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' ExecuteNonQuery reports the number of rows affected. For example, 0 means no row
            ' matched the command's condition.
            Return returnValue
        End Function
    End Class
    
End Namespace
