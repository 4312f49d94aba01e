Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    Partial Public Class BuchungenTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Vorgangsart As String,  _
                    ByVal Vorgangsnummer As Global.System.Nullable(Of Short),  _
                    ByVal KundenNr As Global.System.Nullable(Of Integer),  _
                    ByVal gedruckt As Boolean,  _
                    ByVal DruckDatum As Global.System.Nullable(Of Date),  _
                    ByVal imRABuch As Boolean,  _
                    ByVal Status As String,  _
                    ByVal Benutzer As String,  _
                    ByVal EKSumme As Global.System.Nullable(Of Double),  _
                    ByVal VKSumme As Global.System.Nullable(Of Double),  _
                    ByVal VKSummeRab As Global.System.Nullable(Of Double),  _
                    ByVal BruttoKalk As Boolean,  _
                    ByVal Rabatt As Global.System.Nullable(Of Double),  _
                    ByVal SteuerSatzNr As Integer,  _
                    ByVal RO As Boolean,  _
                    ByVal Gebucht As Boolean,  _
                    ByVal abgeschlossen As Boolean,  _
                    ByVal offizielleVorgangsnummer As Global.System.Nullable(Of Short),  _
                    ByVal Steuerbetrag As Global.System.Nullable(Of Double),  _
                    ByVal Bruttobetrag As Global.System.Nullable(Of Double),  _
                    ByVal SteuerSatz As Global.System.Nullable(Of Double),  _
                    ByVal Mail As String,  _
                    ByVal ZBNr As Global.System.Nullable(Of Short),  _
                    ByVal Text As String,  _
                    ByVal TgNetto As Global.System.Nullable(Of Short),  _
                    ByVal DatumNetto As Global.System.Nullable(Of Date),  _
                    ByVal BetragNetto As Global.System.Nullable(Of Double),  _
                    ByVal TgSkto1 As Global.System.Nullable(Of Short),  _
                    ByVal DatumSKto1 As Global.System.Nullable(Of Date),  _
                    ByVal ProzSkto1 As Global.System.Nullable(Of Double),  _
                    ByVal BetragSkto1 As Global.System.Nullable(Of Double),  _
                    ByVal TgSkto2 As Global.System.Nullable(Of Short),  _
                    ByVal DatumSkto2 As Global.System.Nullable(Of Date),  _
                    ByVal ProzSkto2 As Global.System.Nullable(Of Double),  _
                    ByVal BetragSkto2 As Global.System.Nullable(Of Double),  _
                    ByVal FesterTag As Global.System.Nullable(Of Short),  _
                    ByVal DatumFT As Global.System.Nullable(Of Date),  _
                    ByVal BetragFT As Global.System.Nullable(Of Double),  _
                    ByVal Mahnstufe As Global.System.Nullable(Of Short),  _
                    ByVal Betraggezahlt As Global.System.Nullable(Of Double),  _
                    ByVal BetragOffen As Global.System.Nullable(Of Double),  _
                    ByVal gewSkonti As Global.System.Nullable(Of Double),  _
                    ByVal erledigt As Boolean,  _
                    ByVal bebucht As Boolean,  _
                    ByVal DebiOderKredi As String,  _
                    ByVal Zahldatum As Global.System.Nullable(Of Date),  _
                    ByVal Bank As String,  _
                    ByVal BuText As String,  _
                    ByVal ERextBelegNr As String,  _
                    ByVal Zahlart As String,  _
                    ByVal Zahlbetrag As Global.System.Nullable(Of Double),  _
                    ByVal LetztesMahndatum As Global.System.Nullable(Of Date),  _
                    ByVal Original_ID As Integer,  _
                    ByVal Original_Vorgangsart As String,  _
                    ByVal Original_Vorgangsnummer As Global.System.Nullable(Of Short),  _
                    ByVal Original_KundenNr As Global.System.Nullable(Of Integer),  _
                    ByVal Original_gedruckt As Boolean,  _
                    ByVal Original_DruckDatum As Global.System.Nullable(Of Date),  _
                    ByVal Original_imRABuch As Boolean,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_Benutzer As String,  _
                    ByVal Original_EKSumme As Global.System.Nullable(Of Double),  _
                    ByVal Original_VKSumme As Global.System.Nullable(Of Double),  _
                    ByVal Original_VKSummeRab As Global.System.Nullable(Of Double),  _
                    ByVal Original_BruttoKalk As Boolean,  _
                    ByVal Original_Rabatt As Global.System.Nullable(Of Double),  _
                    ByVal Original_SteuerSatzNr As Integer,  _
                    ByVal Original_RO As Boolean,  _
                    ByVal Original_Gebucht As Boolean,  _
                    ByVal Original_abgeschlossen As Boolean,  _
                    ByVal Original_offizielleVorgangsnummer As Global.System.Nullable(Of Short),  _
                    ByVal Original_Steuerbetrag As Global.System.Nullable(Of Double),  _
                    ByVal Original_Bruttobetrag As Global.System.Nullable(Of Double),  _
                    ByVal Original_SteuerSatz As Global.System.Nullable(Of Double),  _
                    ByVal Original_Mail As String,  _
                    ByVal Original_ZBNr As Global.System.Nullable(Of Short),  _
                    ByVal Original_Text As String,  _
                    ByVal Original_TgNetto As Global.System.Nullable(Of Short),  _
                    ByVal Original_DatumNetto As Global.System.Nullable(Of Date),  _
                    ByVal Original_BetragNetto As Global.System.Nullable(Of Double),  _
                    ByVal Original_TgSkto1 As Global.System.Nullable(Of Short),  _
                    ByVal Original_DatumSKto1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ProzSkto1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BetragSkto1 As Global.System.Nullable(Of Double),  _
                    ByVal Original_TgSkto2 As Global.System.Nullable(Of Short),  _
                    ByVal Original_DatumSkto2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ProzSkto2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_BetragSkto2 As Global.System.Nullable(Of Double),  _
                    ByVal Original_FesterTag As Global.System.Nullable(Of Short),  _
                    ByVal Original_DatumFT As Global.System.Nullable(Of Date),  _
                    ByVal Original_BetragFT As Global.System.Nullable(Of Double),  _
                    ByVal Original_Mahnstufe As Global.System.Nullable(Of Short),  _
                    ByVal Original_Betraggezahlt As Global.System.Nullable(Of Double),  _
                    ByVal Original_BetragOffen As Global.System.Nullable(Of Double),  _
                    ByVal Original_gewSkonti As Global.System.Nullable(Of Double),  _
                    ByVal Original_erledigt As Boolean,  _
                    ByVal Original_bebucht As Boolean,  _
                    ByVal Original_DebiOderKredi As String,  _
                    ByVal Original_Zahldatum As Global.System.Nullable(Of Date),  _
                    ByVal Original_Bank As String,  _
                    ByVal Original_BuText As String,  _
                    ByVal Original_ERextBelegNr As String,  _
                    ByVal Original_Zahlart As String,  _
                    ByVal Original_Zahlbetrag As Global.System.Nullable(Of Double),  _
                    ByVal Original_LetztesMahndatum As Global.System.Nullable(Of Date)) As Integer
            If (Vorgangsart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Vorgangsart,String)
            End If
            If (Vorgangsnummer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (KundenNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(KundenNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(gedruckt,Boolean)
            If (DruckDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(DruckDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(imRABuch,Boolean)
            If (Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Status,String)
            End If
            If (Benutzer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Benutzer,String)
            End If
            If (EKSumme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(EKSumme.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (VKSumme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(VKSumme.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (VKSummeRab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(VKSummeRab.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(BruttoKalk,Boolean)
            If (Rabatt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Rabatt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SteuerSatzNr,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(RO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Gebucht,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(abgeschlossen,Boolean)
            If (offizielleVorgangsnummer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(offizielleVorgangsnummer.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Steuerbetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Steuerbetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Bruttobetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Bruttobetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (SteuerSatz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SteuerSatz.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Mail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Mail,String)
            End If
            If (ZBNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ZBNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Text,String)
            End If
            If (TgNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TgNetto.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DatumNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DatumNetto.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (BetragNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(BetragNetto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TgSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TgSkto1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (DatumSKto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(DatumSKto1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(ProzSkto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(BetragSkto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TgSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TgSkto2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (DatumSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(DatumSkto2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProzSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(ProzSkto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BetragSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(BetragSkto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FesterTag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FesterTag.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DatumFT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DatumFT.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BetragFT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BetragFT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Mahnstufe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Mahnstufe.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Betraggezahlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Betraggezahlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (BetragOffen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(BetragOffen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (gewSkonti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(gewSkonti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(erledigt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(bebucht,Boolean)
            If (DebiOderKredi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(DebiOderKredi,String)
            End If
            If (Zahldatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Zahldatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Bank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Bank,String)
            End If
            If (BuText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(BuText,String)
            End If
            If (ERextBelegNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(ERextBelegNr,String)
            End If
            If (Zahlart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Zahlart,String)
            End If
            If (Zahlbetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Zahlbetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (LetztesMahndatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(LetztesMahndatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_ID,Integer)
            If (Original_Vorgangsart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Vorgangsart,String)
            End If
            If (Original_Vorgangsnummer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Vorgangsnummer.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_KundenNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_KundenNr.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_gedruckt,Boolean)
            If (Original_DruckDatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_DruckDatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_imRABuch,Boolean)
            If (Original_Status Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Status,String)
            End If
            If (Original_Benutzer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Benutzer,String)
            End If
            If (Original_EKSumme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_EKSumme.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_VKSumme.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_VKSumme.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_VKSummeRab.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_VKSummeRab.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_BruttoKalk,Boolean)
            If (Original_Rabatt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Rabatt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_SteuerSatzNr,Integer)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_RO,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Gebucht,Boolean)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_abgeschlossen,Boolean)
            If (Original_offizielleVorgangsnummer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_offizielleVorgangsnummer.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_Steuerbetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Steuerbetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_Bruttobetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Bruttobetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Original_SteuerSatz.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_SteuerSatz.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_Mail Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Mail,String)
            End If
            If (Original_ZBNr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_ZBNr.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (Original_Text Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Text,String)
            End If
            If (Original_TgNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_TgNetto.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (Original_DatumNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_DatumNetto.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (Original_BetragNetto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_BetragNetto.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (Original_TgSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_TgSkto1.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (Original_DatumSKto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_DatumSKto1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (Original_ProzSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_ProzSkto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (Original_BetragSkto1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_BetragSkto1.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_TgSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_TgSkto2.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_DatumSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_DatumSkto2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_ProzSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(Original_ProzSkto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_BetragSkto2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(Original_BetragSkto2.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_FesterTag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(Original_FesterTag.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_DatumFT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(Original_DatumFT.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_BetragFT.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(Original_BetragFT.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_Mahnstufe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(Original_Mahnstufe.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_Betraggezahlt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(Original_Betraggezahlt.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_BetragOffen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(Original_BetragOffen.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_gewSkonti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(Original_gewSkonti.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(Original_erledigt,Boolean)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(Original_bebucht,Boolean)
            If (Original_DebiOderKredi Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(Original_DebiOderKredi,String)
            End If
            If (Original_Zahldatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(Original_Zahldatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_Bank Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(Original_Bank,String)
            End If
            If (Original_BuText Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(Original_BuText,String)
            End If
            If (Original_ERextBelegNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(Original_ERextBelegNr,String)
            End If
            If (Original_Zahlart Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(Original_Zahlart,String)
            End If
            If (Original_Zahlbetrag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_Zahlbetrag.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_LetztesMahndatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_LetztesMahndatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
