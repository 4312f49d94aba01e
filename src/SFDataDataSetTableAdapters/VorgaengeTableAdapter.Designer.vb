Namespace SFDataDataSetTableAdapters
    
    Partial Public Class VorgaengeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertVorgangNeu(ByVal Vorgangsart As String) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(15)
            If (Vorgangsart Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Vorgangsart,String)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function LoeschenVorgang(ByVal Vorgangsnummer As Global.System.Nullable(Of Integer), ByVal Vorgangsart As String, ByVal KundenNr As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(16)
            If (Vorgangsnummer.HasValue = true) Then
                command.Parameters(0).Value = CType(Vorgangsnummer.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Vorgangsart Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Vorgangsart,String)
            End If
            If (KundenNr.HasValue = true) Then
                command.Parameters(2).Value = CType(KundenNr.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function PrüfenKundeHatVorgänge(ByVal KundenNr As Global.System.Nullable(Of Integer)) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(17)
            If (KundenNr.HasValue = true) Then
                command.Parameters(0).Value = CType(KundenNr.Value,Integer)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function PrüfenVorhandenseinVorgangsnummer(ByVal Vorgangsart As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short)) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(18)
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
                Return returnValue
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function ROSetzen(ByVal RO As Boolean, ByVal Original_ID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(19)
            command.Parameters(0).Value = CType(RO,Boolean)
            command.Parameters(1).Value = CType(Original_ID,Integer)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateVorgang(ByVal Vorgangsart As String, ByVal VorgangsDatum As Global.System.Nullable(Of Date), ByVal Oberbegriff As String, ByVal KundenNr As Global.System.Nullable(Of Integer), ByVal Name1 As String, ByVal Name2 As String, ByVal Strasse As String, ByVal PLZ As String, ByVal Ort As String, ByVal Vorgangsnummer As Global.System.Nullable(Of Short), ByVal Anrede As String, ByVal gedruckt As Boolean, ByVal DruckDatum As Global.System.Nullable(Of Date), ByVal imRABuch As Boolean, ByVal Status As String, ByVal Benutzer As String, ByVal ZBNr As Global.System.Nullable(Of Short), ByVal EKSumme As Global.System.Nullable(Of Decimal), ByVal VKSumme As Global.System.Nullable(Of Decimal), ByVal VKSummeRab As Global.System.Nullable(Of Decimal), ByVal BruttoKalk As Boolean, ByVal Rabatt As Global.System.Nullable(Of Decimal), ByVal SteuerSatzNr As Integer, ByVal RO As Boolean, ByVal Vortext As String, ByVal SchriftartVT As String, ByVal SchriftgrösseVT As Global.System.Nullable(Of Decimal), ByVal SchriftstilFettVT As Boolean, ByVal SchriftstilKursivVT As Boolean, ByVal UnterstrichenVT As Boolean, ByVal FarbeVT As String, ByVal SchriftartET As String, ByVal Endtext As String, ByVal SchriftgrösseET As Global.System.Nullable(Of Decimal), ByVal SchriftstilFettET As Boolean, ByVal SchriftstilKursivET As Boolean, ByVal UnterstrichenET As Boolean, ByVal FarbeET As String, ByVal HerkunftNr As String, ByVal HerkunftArt As String, ByVal Gebucht As Boolean, ByVal abgeschlossen As Boolean, ByVal offizielleVorgangsnummer As Global.System.Nullable(Of Short), ByVal Steuerbetrag As Global.System.Nullable(Of Decimal), ByVal Bruttobetrag As Global.System.Nullable(Of Decimal), ByVal SteuerSatz As Global.System.Nullable(Of Decimal), ByVal Mail As String, ByVal Original_ID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(22)
            If (Vorgangsart Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (VorgangsDatum.HasValue = true) Then
                command.Parameters(1).Value = CType(VorgangsDatum.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Oberbegriff Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Oberbegriff,String)
            End If
            If (KundenNr.HasValue = true) Then
                command.Parameters(3).Value = CType(KundenNr.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Name1 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Name1,String)
            End If
            If (Name2 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Name2,String)
            End If
            If (Strasse Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Strasse,String)
            End If
            If (PLZ Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(PLZ,String)
            End If
            If (Ort Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Ort,String)
            End If
            If (Vorgangsnummer.HasValue = true) Then
                command.Parameters(9).Value = CType(Vorgangsnummer.Value,Short)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Anrede Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Anrede,String)
            End If
            command.Parameters(11).Value = CType(gedruckt,Boolean)
            If (DruckDatum.HasValue = true) Then
                command.Parameters(12).Value = CType(DruckDatum.Value,Date)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            command.Parameters(13).Value = CType(imRABuch,Boolean)
            If (Status Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(Status,String)
            End If
            If (Benutzer Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(Benutzer,String)
            End If
            If (ZBNr.HasValue = true) Then
                command.Parameters(16).Value = CType(ZBNr.Value,Short)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (EKSumme.HasValue = true) Then
                command.Parameters(17).Value = CType(EKSumme.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (VKSumme.HasValue = true) Then
                command.Parameters(18).Value = CType(VKSumme.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (VKSummeRab.HasValue = true) Then
                command.Parameters(19).Value = CType(VKSummeRab.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            command.Parameters(20).Value = CType(BruttoKalk,Boolean)
            If (Rabatt.HasValue = true) Then
                command.Parameters(21).Value = CType(Rabatt.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            command.Parameters(22).Value = CType(SteuerSatzNr,Integer)
            command.Parameters(23).Value = CType(RO,Boolean)
            If (Vortext Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(Vortext,String)
            End If
            If (SchriftartVT Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(SchriftartVT,String)
            End If
            If (SchriftgrösseVT.HasValue = true) Then
                command.Parameters(26).Value = CType(SchriftgrösseVT.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            command.Parameters(27).Value = CType(SchriftstilFettVT,Boolean)
            command.Parameters(28).Value = CType(SchriftstilKursivVT,Boolean)
            command.Parameters(29).Value = CType(UnterstrichenVT,Boolean)
            If (FarbeVT Is Nothing) Then
                command.Parameters(30).Value = Global.System.DBNull.Value
            Else
                command.Parameters(30).Value = CType(FarbeVT,String)
            End If
            If (SchriftartET Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(SchriftartET,String)
            End If
            If (Endtext Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(Endtext,String)
            End If
            If (SchriftgrösseET.HasValue = true) Then
                command.Parameters(33).Value = CType(SchriftgrösseET.Value,Decimal)
            Else
                command.Parameters(33).Value = Global.System.DBNull.Value
            End If
            command.Parameters(34).Value = CType(SchriftstilFettET,Boolean)
            command.Parameters(35).Value = CType(SchriftstilKursivET,Boolean)
            command.Parameters(36).Value = CType(UnterstrichenET,Boolean)
            If (FarbeET Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(FarbeET,String)
            End If
            If (HerkunftNr Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(HerkunftNr,String)
            End If
            If (HerkunftArt Is Nothing) Then
                command.Parameters(39).Value = Global.System.DBNull.Value
            Else
                command.Parameters(39).Value = CType(HerkunftArt,String)
            End If
            command.Parameters(40).Value = CType(Gebucht,Boolean)
            command.Parameters(41).Value = CType(abgeschlossen,Boolean)
            If (offizielleVorgangsnummer.HasValue = true) Then
                command.Parameters(42).Value = CType(offizielleVorgangsnummer.Value,Short)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Steuerbetrag.HasValue = true) Then
                command.Parameters(43).Value = CType(Steuerbetrag.Value,Decimal)
            Else
                command.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Bruttobetrag.HasValue = true) Then
                command.Parameters(44).Value = CType(Bruttobetrag.Value,Decimal)
            Else
                command.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatz.HasValue = true) Then
                command.Parameters(45).Value = CType(SteuerSatz.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Mail Is Nothing) Then
                command.Parameters(46).Value = Global.System.DBNull.Value
            Else
                command.Parameters(46).Value = CType(Mail,String)
            End If
            command.Parameters(47).Value = CType(Original_ID,Integer)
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
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function VorgangAbgeschlossenSetzen(ByVal Original_ID As Integer) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(23)
            command.Parameters(0).Value = CType(Original_ID,Integer)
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
