Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters

    Partial Public Class VorgaengeTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' UpdateVorgang as Positionserfassung calls it, with the cells of its document grid: their
        ''' values (Double, Single, DBNull) cannot be unboxed into the Decimal? and Short? parameters,
        ''' so each is converted to its parameter's type first.
        ''' </summary>
        Public Overloads Function UpdateVorgang(ByVal Vorgangsart As Object, ByVal VorgangsDatum As Object, ByVal Oberbegriff As Object, ByVal KundenNr As Object, ByVal Name1 As Object, ByVal Name2 As Object, ByVal Strasse As Object, ByVal PLZ As Object, ByVal Ort As Object, ByVal Vorgangsnummer As Object, ByVal Anrede As Object, ByVal gedruckt As Object, ByVal DruckDatum As Object, ByVal imRABuch As Object, ByVal Status As Object, ByVal Benutzer As Object, ByVal ZBNr As Object, ByVal EKSumme As Object, ByVal VKSumme As Object, ByVal VKSummeRab As Object, ByVal BruttoKalk As Object, ByVal Rabatt As Object, ByVal SteuerSatzNr As Object, ByVal RO As Object, ByVal Vortext As Object, ByVal SchriftartVT As Object, ByVal SchriftgrösseVT As Object, ByVal SchriftstilFettVT As Object, ByVal SchriftstilKursivVT As Object, ByVal UnterstrichenVT As Object, ByVal FarbeVT As Object, ByVal SchriftartET As Object, ByVal Endtext As Object, ByVal SchriftgrösseET As Object, ByVal SchriftstilFettET As Object, ByVal SchriftstilKursivET As Object, ByVal UnterstrichenET As Object, ByVal FarbeET As Object, ByVal HerkunftNr As Object, ByVal HerkunftArt As Object, ByVal Gebucht As Object, ByVal abgeschlossen As Object, ByVal offizielleVorgangsnummer As Object, ByVal Steuerbetrag As Object, ByVal Bruttobetrag As Object, ByVal SteuerSatz As Object, ByVal Mail As Object, ByVal Original_ID As Object) As Integer
            ' Each argument goes through the helper that matches its parameter. Text handles
            ' strings, Wert(Of T) handles nullable dates and numbers, and CInt or CBool are used
            ' directly for the ID, the tax rate number and the flags. A grid cell holding the
            ' Double 12.0 for KundenNr therefore arrives as an Integer? of 12 instead of failing
            ' to unbox.
            Return UpdateVorgang(Text(Vorgangsart), Wert(Of Date)(VorgangsDatum), Text(Oberbegriff), Wert(Of Integer)(KundenNr), Text(Name1), Text(Name2), Text(Strasse), Text(PLZ), Text(Ort), Wert(Of Short)(Vorgangsnummer), Text(Anrede), CBool(gedruckt), Wert(Of Date)(DruckDatum), CBool(imRABuch), Text(Status), Text(Benutzer), Wert(Of Short)(ZBNr), Wert(Of Decimal)(EKSumme), Wert(Of Decimal)(VKSumme), Wert(Of Decimal)(VKSummeRab), CBool(BruttoKalk), Wert(Of Decimal)(Rabatt), CInt(SteuerSatzNr), CBool(RO), Text(Vortext), Text(SchriftartVT), Wert(Of Decimal)(SchriftgrösseVT), CBool(SchriftstilFettVT), CBool(SchriftstilKursivVT), CBool(UnterstrichenVT), Text(FarbeVT), Text(SchriftartET), Text(Endtext), Wert(Of Decimal)(SchriftgrösseET), CBool(SchriftstilFettET), CBool(SchriftstilKursivET), CBool(UnterstrichenET), Text(FarbeET), Text(HerkunftNr), Text(HerkunftArt), CBool(Gebucht), CBool(abgeschlossen), Wert(Of Short)(offizielleVorgangsnummer), Wert(Of Decimal)(Steuerbetrag), Wert(Of Decimal)(Bruttobetrag), Wert(Of Decimal)(SteuerSatz), Text(Mail), CInt(Original_ID))
        End Function

        ''' <summary>
        ''' Turns a cell value into a T?. Nothing, DBNull and the empty string all give a result
        ''' without a value. Anything else goes through Convert.ChangeType, so a Single 19.5 becomes
        ''' the Decimal 19.5 and a Double 3.0 becomes the Short 3.
        ''' </summary>
        Private Shared Function Wert(Of T As Structure)(ByVal v As Object) As Global.System.Nullable(Of T)
            ' The empty string is caught here because Convert.ChangeType throws a FormatException
            ' when asked to turn "" into a number or a date.
            If v Is Nothing OrElse IsDBNull(v) OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then Return Nothing
            Return CType(Convert.ChangeType(v, GetType(T)), T)
        End Function

        ''' <summary>
        ''' Unlike Wert, this keeps an empty string as an empty string. Only Nothing and DBNull
        ''' become Nothing, and any other value, such as a Double, is turned into its text by CStr.
        ''' </summary>
        Private Shared Function Text(ByVal v As Object) As String
            If v Is Nothing OrElse IsDBNull(v) Then Return Nothing
            Return CStr(v)
        End Function

    End Class

End Namespace
