Namespace SFDataDataSetTableAdapters
    
    Partial Public Class BuchungenTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function AnzahlOP() As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function AnzahlOPFällig(ByVal DatumNetto As Global.System.Nullable(Of Date)) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (DatumNetto.HasValue = true) Then
                command.Parameters(0).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function AnzahlOPNichtFällig(ByVal DatumNetto As Global.System.Nullable(Of Date)) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            If (DatumNetto.HasValue = true) Then
                command.Parameters(0).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overridable Function InsertBuchungNeu(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short), ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal gedruckt As Global.System.Nullable(Of Boolean), ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal imRABuch As Global.System.Nullable(Of Boolean), ByVal Status As String, ByVal Benutzer As String, ByVal EKSumme As Global.System.Nullable(Of Decimal), ByVal VKSumme As Global.System.Nullable(Of Decimal), ByVal VKSummeRab As Global.System.Nullable(Of Decimal), ByVal BruttoKalk As Global.System.Nullable(Of Boolean), ByVal Rabatt As Global.System.Nullable(Of Decimal), ByVal SteuerSatzNr As Global.System.Nullable(Of Integer), ByVal RO As Global.System.Nullable(Of Boolean), ByVal Gebucht As Global.System.Nullable(Of Boolean), ByVal abgeschlossen As Global.System.Nullable(Of Boolean), ByVal offizielleVorgangsnummer As Global.System.Nullable(Of Short), ByVal Steuerbetrag As Global.System.Nullable(Of Decimal), ByVal Bruttobetrag As Global.System.Nullable(Of Decimal), ByVal SteuerSatz As Global.System.Nullable(Of Decimal), ByVal Mail As String, ByVal ZBNr As Global.System.Nullable(Of Short), ByVal Text As String, ByVal TgNetto As Global.System.Nullable(Of Short), ByVal DatumNetto As Global.System.Nullable(Of Date), ByVal BetragNetto As Global.System.Nullable(Of Decimal), ByVal TgSkto1 As Global.System.Nullable(Of Short), ByVal DatumSKto1 As Global.System.Nullable(Of Date), ByVal ProzSkto1 As Global.System.Nullable(Of Decimal), ByVal BetragSkto1 As Global.System.Nullable(Of Decimal), ByVal TgSkto2 As Global.System.Nullable(Of Short), ByVal DatumSkto2 As Global.System.Nullable(Of Date), ByVal ProzSkto2 As Global.System.Nullable(Of Decimal), ByVal BetragSkto2 As Global.System.Nullable(Of Decimal), ByVal FesterTag As Global.System.Nullable(Of Short), ByVal DatumFT As Global.System.Nullable(Of Date), ByVal BetragFT As Global.System.Nullable(Of Decimal), ByVal Mahnstufe As Global.System.Nullable(Of Short), ByVal Betraggezahlt As Global.System.Nullable(Of Decimal), ByVal BetragOffen As Global.System.Nullable(Of Decimal), ByVal gewSkonti As Global.System.Nullable(Of Decimal), ByVal erledigt As Global.System.Nullable(Of Boolean), ByVal bebucht As Global.System.Nullable(Of Boolean), ByVal DebiOderKredi As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(12)
            If (Vorgangsart Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = true) Then
                command.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (KundenNr.HasValue = true) Then
                command.Parameters(2).Value = CType(KundenNr.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (gedruckt.HasValue = true) Then
                command.Parameters(3).Value = CType(gedruckt.Value,Boolean)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DruckDatum.HasValue = true) Then
                command.Parameters(4).Value = CType(DruckDatum.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (imRABuch.HasValue = true) Then
                command.Parameters(5).Value = CType(imRABuch.Value,Boolean)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Status,String)
            End If
            If (Benutzer Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Benutzer,String)
            End If
            If (EKSumme.HasValue = true) Then
                command.Parameters(8).Value = CType(EKSumme.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (VKSumme.HasValue = true) Then
                command.Parameters(9).Value = CType(VKSumme.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VKSummeRab.HasValue = true) Then
                command.Parameters(10).Value = CType(VKSummeRab.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BruttoKalk.HasValue = true) Then
                command.Parameters(11).Value = CType(BruttoKalk.Value,Boolean)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Rabatt.HasValue = true) Then
                command.Parameters(12).Value = CType(Rabatt.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatzNr.HasValue = true) Then
                command.Parameters(13).Value = CType(SteuerSatzNr.Value,Integer)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RO.HasValue = true) Then
                command.Parameters(14).Value = CType(RO.Value,Boolean)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Gebucht.HasValue = true) Then
                command.Parameters(15).Value = CType(Gebucht.Value,Boolean)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (abgeschlossen.HasValue = true) Then
                command.Parameters(16).Value = CType(abgeschlossen.Value,Boolean)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (offizielleVorgangsnummer.HasValue = true) Then
                command.Parameters(17).Value = CType(offizielleVorgangsnummer.Value,Short)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Steuerbetrag.HasValue = true) Then
                command.Parameters(18).Value = CType(Steuerbetrag.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Bruttobetrag.HasValue = true) Then
                command.Parameters(19).Value = CType(Bruttobetrag.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatz.HasValue = true) Then
                command.Parameters(20).Value = CType(SteuerSatz.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Mail Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(Mail,String)
            End If
            If (ZBNr.HasValue = true) Then
                command.Parameters(22).Value = CType(ZBNr.Value,Short)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(Text,String)
            End If
            If (TgNetto.HasValue = true) Then
                command.Parameters(24).Value = CType(TgNetto.Value,Short)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DatumNetto.HasValue = true) Then
                command.Parameters(25).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BetragNetto.HasValue = true) Then
                command.Parameters(26).Value = CType(BetragNetto.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TgSkto1.HasValue = true) Then
                command.Parameters(27).Value = CType(TgSkto1.Value,Short)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DatumSKto1.HasValue = true) Then
                command.Parameters(28).Value = CType(DatumSKto1.Value,Date)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto1.HasValue = true) Then
                command.Parameters(29).Value = CType(ProzSkto1.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto1.HasValue = true) Then
                command.Parameters(30).Value = CType(BetragSkto1.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TgSkto2.HasValue = true) Then
                command.Parameters(31).Value = CType(TgSkto2.Value,Short)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DatumSkto2.HasValue = true) Then
                command.Parameters(32).Value = CType(DatumSkto2.Value,Date)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto2.HasValue = true) Then
                command.Parameters(33).Value = CType(ProzSkto2.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto2.HasValue = true) Then
                command.Parameters(34).Value = CType(BetragSkto2.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FesterTag.HasValue = true) Then
                command.Parameters(35).Value = CType(FesterTag.Value,Short)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DatumFT.HasValue = true) Then
                command.Parameters(36).Value = CType(DatumFT.Value,Date)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BetragFT.HasValue = true) Then
                command.Parameters(37).Value = CType(BetragFT.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Mahnstufe.HasValue = true) Then
                command.Parameters(38).Value = CType(Mahnstufe.Value,Short)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Betraggezahlt.HasValue = true) Then
                command.Parameters(39).Value = CType(Betraggezahlt.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BetragOffen.HasValue = true) Then
                command.Parameters(40).Value = CType(BetragOffen.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (gewSkonti.HasValue = true) Then
                command.Parameters(41).Value = CType(gewSkonti.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (erledigt.HasValue = true) Then
                command.Parameters(42).Value = CType(erledigt.Value,Boolean)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (bebucht.HasValue = true) Then
                command.Parameters(43).Value = CType(bebucht.Value,Boolean)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DebiOderKredi Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(DebiOderKredi,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function SummeOP() As Global.System.Nullable(Of Double)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(13)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Double)()
            Else
                Return New Global.System.Nullable(Of Double)(CType(returnValue,Double))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function SummeOPFällig(ByVal DatumNetto As Global.System.Nullable(Of Date)) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(14)
            If (DatumNetto.HasValue = true) Then
                command.Parameters(0).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function SummeOPNichtFällig(ByVal DatumNetto As Global.System.Nullable(Of Date)) As Global.System.Nullable(Of Double)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(15)
            If (DatumNetto.HasValue = true) Then
                command.Parameters(0).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Double)()
            Else
                Return New Global.System.Nullable(Of Double)(CType(returnValue,Double))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overridable Function UpdateBuchung(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short), ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal gedruckt As Global.System.Nullable(Of Boolean), ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal imRABuch As Global.System.Nullable(Of Boolean), ByVal Status As String, ByVal Benutzer As String, ByVal EKSumme As Global.System.Nullable(Of Decimal), ByVal VKSumme As Global.System.Nullable(Of Decimal), ByVal VKSummeRab As Global.System.Nullable(Of Decimal), ByVal BruttoKalk As Global.System.Nullable(Of Boolean), ByVal Rabatt As Global.System.Nullable(Of Decimal), ByVal SteuerSatzNr As Global.System.Nullable(Of Integer), ByVal RO As Global.System.Nullable(Of Boolean), ByVal Gebucht As Global.System.Nullable(Of Boolean), ByVal abgeschlossen As Global.System.Nullable(Of Boolean), ByVal offizielleVorgangsnummer As Global.System.Nullable(Of Short), ByVal Steuerbetrag As Global.System.Nullable(Of Decimal), ByVal Bruttobetrag As Global.System.Nullable(Of Decimal), ByVal SteuerSatz As Global.System.Nullable(Of Decimal), ByVal Mail As String, ByVal ZBNr As Global.System.Nullable(Of Short), ByVal Text As String, ByVal TgNetto As Global.System.Nullable(Of Short), ByVal DatumNetto As Global.System.Nullable(Of Date), ByVal BetragNetto As Global.System.Nullable(Of Decimal), ByVal TgSkto1 As Global.System.Nullable(Of Short), ByVal DatumSKto1 As Global.System.Nullable(Of Date), ByVal ProzSkto1 As Global.System.Nullable(Of Decimal), ByVal BetragSkto1 As Global.System.Nullable(Of Decimal), ByVal TgSkto2 As Global.System.Nullable(Of Short), ByVal DatumSkto2 As Global.System.Nullable(Of Date), ByVal ProzSkto2 As Global.System.Nullable(Of Decimal), ByVal BetragSkto2 As Global.System.Nullable(Of Decimal), ByVal FesterTag As Global.System.Nullable(Of Short), ByVal DatumFT As Global.System.Nullable(Of Date), ByVal BetragFT As Global.System.Nullable(Of Decimal), ByVal Mahnstufe As Global.System.Nullable(Of Short), ByVal Betraggezahlt As Global.System.Nullable(Of Decimal), ByVal BetragOffen As Global.System.Nullable(Of Decimal), ByVal gewSkonti As Global.System.Nullable(Of Decimal), ByVal erledigt As Global.System.Nullable(Of Boolean), ByVal bebucht As Global.System.Nullable(Of Boolean), ByVal DebiOderKredi As String, ByVal Original_ID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(16)
            If (Vorgangsart Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = true) Then
                command.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (KundenNr.HasValue = true) Then
                command.Parameters(2).Value = CType(KundenNr.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (gedruckt.HasValue = true) Then
                command.Parameters(3).Value = CType(gedruckt.Value,Boolean)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DruckDatum.HasValue = true) Then
                command.Parameters(4).Value = CType(DruckDatum.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (imRABuch.HasValue = true) Then
                command.Parameters(5).Value = CType(imRABuch.Value,Boolean)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Status Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Status,String)
            End If
            If (Benutzer Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Benutzer,String)
            End If
            If (EKSumme.HasValue = true) Then
                command.Parameters(8).Value = CType(EKSumme.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (VKSumme.HasValue = true) Then
                command.Parameters(9).Value = CType(VKSumme.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VKSummeRab.HasValue = true) Then
                command.Parameters(10).Value = CType(VKSummeRab.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (BruttoKalk.HasValue = true) Then
                command.Parameters(11).Value = CType(BruttoKalk.Value,Boolean)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Rabatt.HasValue = true) Then
                command.Parameters(12).Value = CType(Rabatt.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatzNr.HasValue = true) Then
                command.Parameters(13).Value = CType(SteuerSatzNr.Value,Integer)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (RO.HasValue = true) Then
                command.Parameters(14).Value = CType(RO.Value,Boolean)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Gebucht.HasValue = true) Then
                command.Parameters(15).Value = CType(Gebucht.Value,Boolean)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (abgeschlossen.HasValue = true) Then
                command.Parameters(16).Value = CType(abgeschlossen.Value,Boolean)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (offizielleVorgangsnummer.HasValue = true) Then
                command.Parameters(17).Value = CType(offizielleVorgangsnummer.Value,Short)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Steuerbetrag.HasValue = true) Then
                command.Parameters(18).Value = CType(Steuerbetrag.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Bruttobetrag.HasValue = true) Then
                command.Parameters(19).Value = CType(Bruttobetrag.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatz.HasValue = true) Then
                command.Parameters(20).Value = CType(SteuerSatz.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Mail Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(Mail,String)
            End If
            If (ZBNr.HasValue = true) Then
                command.Parameters(22).Value = CType(ZBNr.Value,Short)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(Text,String)
            End If
            If (TgNetto.HasValue = true) Then
                command.Parameters(24).Value = CType(TgNetto.Value,Short)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DatumNetto.HasValue = true) Then
                command.Parameters(25).Value = CType(DatumNetto.Value,Date)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BetragNetto.HasValue = true) Then
                command.Parameters(26).Value = CType(BetragNetto.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TgSkto1.HasValue = true) Then
                command.Parameters(27).Value = CType(TgSkto1.Value,Short)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DatumSKto1.HasValue = true) Then
                command.Parameters(28).Value = CType(DatumSKto1.Value,Date)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto1.HasValue = true) Then
                command.Parameters(29).Value = CType(ProzSkto1.Value,Decimal)
            Else
                command.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto1.HasValue = true) Then
                command.Parameters(30).Value = CType(BetragSkto1.Value,Decimal)
            Else
                command.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TgSkto2.HasValue = true) Then
                command.Parameters(31).Value = CType(TgSkto2.Value,Short)
            Else
                command.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DatumSkto2.HasValue = true) Then
                command.Parameters(32).Value = CType(DatumSkto2.Value,Date)
            Else
                command.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto2.HasValue = true) Then
                command.Parameters(33).Value = CType(ProzSkto2.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto2.HasValue = true) Then
                command.Parameters(34).Value = CType(BetragSkto2.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FesterTag.HasValue = true) Then
                command.Parameters(35).Value = CType(FesterTag.Value,Short)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DatumFT.HasValue = true) Then
                command.Parameters(36).Value = CType(DatumFT.Value,Date)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BetragFT.HasValue = true) Then
                command.Parameters(37).Value = CType(BetragFT.Value,Decimal)
            Else
                command.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Mahnstufe.HasValue = true) Then
                command.Parameters(38).Value = CType(Mahnstufe.Value,Short)
            Else
                command.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Betraggezahlt.HasValue = true) Then
                command.Parameters(39).Value = CType(Betraggezahlt.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BetragOffen.HasValue = true) Then
                command.Parameters(40).Value = CType(BetragOffen.Value,Decimal)
            Else
                command.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (gewSkonti.HasValue = true) Then
                command.Parameters(41).Value = CType(gewSkonti.Value,Decimal)
            Else
                command.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (erledigt.HasValue = true) Then
                command.Parameters(42).Value = CType(erledigt.Value,Boolean)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (bebucht.HasValue = true) Then
                command.Parameters(43).Value = CType(bebucht.Value,Boolean)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (DebiOderKredi Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(DebiOderKredi,String)
            End If
            command.Parameters(45).Value = CType(Original_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
