Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    Partial Public Class FirmaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Mandant As Global.System.Nullable(Of Short), ByVal Oberbegriff As String, ByVal Bezeichnung1 As String, ByVal Bezeichnung2 As String, ByVal Strasse As String, ByVal LKZ As String, ByVal PLZ As String, ByVal Ort As String, ByVal Telefon1 As String, ByVal Telefon2 As String, ByVal Fax As String, ByVal Mail As String, ByVal Web As String, ByVal UstID As String, ByVal Bruttoerfassung As Boolean, ByVal StandardZBNr As Global.System.Nullable(Of Short), ByVal nächsteRNr As Global.System.Nullable(Of Short), ByVal nächsteAngNr As Global.System.Nullable(Of Short), ByVal nächsteAufNr As Global.System.Nullable(Of Short), ByVal nächsteLSNr As Global.System.Nullable(Of Short), ByVal nächsteGSNr As Global.System.Nullable(Of Short), ByVal SteuersatzNr As Global.System.Nullable(Of Short), ByVal HistorieFühren As Boolean, ByVal Bemerkungen As String, ByVal Währung As String, ByVal Bildpfad As String, ByVal nächsteArtNummer As String, ByVal nächsteARRNr As Global.System.Nullable(Of Short), ByVal Auswertungpfad As String, ByVal Formularpfad As String, ByVal VorgangsArchivpfad As String, ByVal BackupErinnerung As Global.System.Nullable(Of Short), ByVal Backuppfad As String, ByVal letztesBackup As Global.System.Nullable(Of Date), ByVal AnzahlBackups As Global.System.Nullable(Of Short), ByVal DokumentenArchivpfad As String, ByVal ErsteKundenNr As Global.System.Nullable(Of Integer), ByVal ErsteLiefNr As Global.System.Nullable(Of Integer), ByVal LetzteKundenNr As Global.System.Nullable(Of Integer), ByVal LetzteLiefNr As Global.System.Nullable(Of Integer), ByVal Auswertungen As String, ByVal Bestellwesen As String, ByVal Grundmodul As String, ByVal Lager As String, ByVal LetzteGueltLiz As Global.System.Nullable(Of Date), ByVal Lieferanten As String, ByVal LizenzGesperrt As String, ByVal NaechsteLizPruefung As Global.System.Nullable(Of Date), ByVal Netzwerk As String, ByVal OffenePosten As String, ByVal SFKundeName As String, ByVal SFKundenNummer As Global.System.Nullable(Of Integer), ByVal Snr As String, ByVal Zusatzclient As String) As Integer

            If (Mandant.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Mandant.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Oberbegriff Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Oberbegriff,String)
            End If
            If (Bezeichnung1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Bezeichnung1,String)
            End If
            If (Bezeichnung2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Bezeichnung2,String)
            End If
            If (Strasse Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Strasse,String)
            End If
            If (LKZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(LKZ,String)
            End If
            If (PLZ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(PLZ,String)
            End If
            If (Ort Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Ort,String)
            End If
            If (Telefon1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Telefon1,String)
            End If
            If (Telefon2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Telefon2,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Fax,String)
            End If
            If (Mail Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Mail,String)
            End If
            If (Web Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Web,String)
            End If
            If (UstID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UstID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Bruttoerfassung,Boolean)
            If (StandardZBNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(StandardZBNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (nächsteRNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(nächsteRNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (nächsteAngNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(nächsteAngNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (nächsteAufNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(nächsteAufNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (nächsteLSNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(nächsteLSNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (nächsteGSNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(nächsteGSNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (SteuersatzNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(SteuersatzNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(HistorieFühren,Boolean)
            If (Bemerkungen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Bemerkungen,String)
            End If
            If (Währung Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Währung,String)
            End If
            If (Bildpfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Bildpfad,String)
            End If
            If (nächsteArtNummer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(nächsteArtNummer,String)
            End If
            If (nächsteARRNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(nächsteARRNr.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Auswertungpfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Auswertungpfad,String)
            End If
            If (Formularpfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Formularpfad,String)
            End If
            If (VorgangsArchivpfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(VorgangsArchivpfad,String)
            End If
            If (BackupErinnerung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BackupErinnerung.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Backuppfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Backuppfad,String)
            End If
            If (letztesBackup.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(letztesBackup.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (AnzahlBackups.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(AnzahlBackups.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DokumentenArchivpfad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DokumentenArchivpfad,String)
            End If
            If (ErsteKundenNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(ErsteKundenNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (ErsteLiefNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ErsteLiefNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (LetzteKundenNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(LetzteKundenNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (LetzteLiefNr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(LetzteLiefNr.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Auswertungen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Auswertungen,String)
            End If
            If (Bestellwesen Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Bestellwesen,String)
            End If
            If (Grundmodul Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Grundmodul,String)
            End If
            If (Lager Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Lager,String)
            End If
            If (LetzteGueltLiz.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(LetzteGueltLiz.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Lieferanten Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Lieferanten,String)
            End If
            If (LizenzGesperrt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(LizenzGesperrt,String)
            End If
            If (NaechsteLizPruefung.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(NaechsteLizPruefung.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Netzwerk Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Netzwerk,String)
            End If
            If (OffenePosten Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(OffenePosten,String)
            End If
            If (SFKundeName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(SFKundeName,String)
            End If
            If (SFKundenNummer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(SFKundenNummer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Snr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Snr,String)
            End If
            If (Zusatzclient Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Zusatzclient,String)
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
