Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    Partial Public Class BuchungenTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short), ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal gedruckt As Boolean, ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal imRABuch As Boolean, ByVal Status As String, ByVal Benutzer As String, ByVal EKSumme As Global.System.Nullable(Of Double), ByVal VKSumme As Global.System.Nullable(Of Double), ByVal VKSummeRab As Global.System.Nullable(Of Double), ByVal BruttoKalk As Boolean, ByVal Rabatt As Global.System.Nullable(Of Double), ByVal SteuerSatzNr As Integer, ByVal RO As Boolean, ByVal Gebucht As Boolean, ByVal abgeschlossen As Boolean, ByVal offizielleVorgangsnummer As Global.System.Nullable(Of Short), ByVal Steuerbetrag As Global.System.Nullable(Of Double), ByVal Bruttobetrag As Global.System.Nullable(Of Double), ByVal SteuerSatz As Global.System.Nullable(Of Double), ByVal Mail As String, ByVal ZBNr As Global.System.Nullable(Of Short), ByVal Text As String, ByVal TgNetto As Global.System.Nullable(Of Short), ByVal DatumNetto As Global.System.Nullable(Of Date), ByVal BetragNetto As Global.System.Nullable(Of Double), ByVal TgSkto1 As Global.System.Nullable(Of Short), ByVal DatumSKto1 As Global.System.Nullable(Of Date), ByVal ProzSkto1 As Global.System.Nullable(Of Double), ByVal BetragSkto1 As Global.System.Nullable(Of Double), ByVal TgSkto2 As Global.System.Nullable(Of Short), ByVal DatumSkto2 As Global.System.Nullable(Of Date), ByVal ProzSkto2 As Global.System.Nullable(Of Double), ByVal BetragSkto2 As Global.System.Nullable(Of Double), ByVal FesterTag As Global.System.Nullable(Of Short), ByVal DatumFT As Global.System.Nullable(Of Date), ByVal BetragFT As Global.System.Nullable(Of Double), ByVal Mahnstufe As Global.System.Nullable(Of Short), ByVal Betraggezahlt As Global.System.Nullable(Of Double), ByVal BetragOffen As Global.System.Nullable(Of Double), ByVal gewSkonti As Global.System.Nullable(Of Double), ByVal erledigt As Boolean, ByVal bebucht As Boolean, ByVal DebiOderKredi As String, ByVal Zahldatum As Global.System.Nullable(Of Date), ByVal Bank As String, ByVal BuText As String, ByVal ERextBelegNr As String, ByVal Zahlart As String, ByVal Zahlbetrag As Global.System.Nullable(Of Double), ByVal LetztesMahndatum As Global.System.Nullable(Of Date)) As Integer
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (KundenNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(gedruckt,Boolean)
            If (DruckDatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(DruckDatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(imRABuch,Boolean)
            If (Status Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Status,String)
            End If
            If (Benutzer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Benutzer,String)
            End If
            If (EKSumme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(EKSumme.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (VKSumme.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(VKSumme.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VKSummeRab.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(VKSummeRab.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(BruttoKalk,Boolean)
            If (Rabatt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Rabatt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(SteuerSatzNr,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(RO,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Gebucht,Boolean)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(abgeschlossen,Boolean)
            If (offizielleVorgangsnummer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(offizielleVorgangsnummer.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Steuerbetrag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Steuerbetrag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Bruttobetrag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Bruttobetrag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SteuerSatz.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Mail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Mail,String)
            End If
            If (ZBNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ZBNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Text,String)
            End If
            If (TgNetto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(TgNetto.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DatumNetto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DatumNetto.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BetragNetto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(BetragNetto.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TgSkto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(TgSkto1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DatumSKto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(DatumSKto1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(ProzSkto1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(BetragSkto1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TgSkto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(TgSkto2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DatumSkto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DatumSkto2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProzSkto2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BetragSkto2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FesterTag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FesterTag.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DatumFT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DatumFT.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BetragFT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BetragFT.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Mahnstufe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Mahnstufe.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Betraggezahlt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Betraggezahlt.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BetragOffen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(BetragOffen.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (gewSkonti.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(gewSkonti.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(erledigt,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(bebucht,Boolean)
            If (DebiOderKredi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(DebiOderKredi,String)
            End If
            If (Zahldatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Zahldatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Bank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Bank,String)
            End If
            If (BuText Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(BuText,String)
            End If
            If (ERextBelegNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(ERextBelegNr,String)
            End If
            If (Zahlart Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Zahlart,String)
            End If
            If (Zahlbetrag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Zahlbetrag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (LetztesMahndatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(LetztesMahndatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
