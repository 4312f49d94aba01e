Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    Partial Public Class FirmaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.SFDataConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(29) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID, Mandant, Oberbegriff, Bezeichnung1, Bezeichnung2, Strasse, LKZ, PLZ, O"& _ 
                "rt, Telefon1, Telefon2, Fax, Mail, Web, UstID, Bruttoerfassung, StandardZBNr, nä"& _ 
                "chsteRNr, nächsteAngNr, nächsteAufNr, nächsteLSNr, nächsteGSNr, SteuersatzNr, Hi"& _ 
                "storieFühren, Bemerkungen, Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Au"& _ 
                "swertungpfad, Formularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, let"& _ 
                "ztesBackup, AnzahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, Letz"& _ 
                "teKundenNr, LetzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGue"& _ 
                "ltLiz, Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten,"& _ 
                " SFKundeName, SFKundenNummer, Snr, Zusatzclient FROM Firma ORDER BY Mandant"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT nächsteAngNr, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Fo"& _ 
                "rmularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, Anz"& _ 
                "ahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, Le"& _ 
                "tzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Liefe"& _ 
                "ranten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName"& _ 
                ", SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT nächsteARRNr, Auswertungpfad, Formularpfad, VorgangsArchivpfad, BackupErinn"& _ 
                "erung, Backuppfad, letztesBackup, AnzahlBackups, DokumentenArchivpfad, ErsteKunde"& _ 
                "nNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr, Auswertungen, Bestellwesen, Grund"& _ 
                "modul, Lager, LetzteGueltLiz, Lieferanten, LizenzGesperrt, NaechsteLizPruefung, N"& _ 
                "etzwerk, OffenePosten, SFKundeName, SFKundenNummer, Snr, Zusatzclient FROM Firma"& _ 
                ""
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT nächsteAufNr, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Fo"& _ 
                "rmularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, Anz"& _ 
                "ahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, Le"& _ 
                "tzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Liefe"& _ 
                "ranten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName"& _ 
                ", SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Auswertungpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBackups,"& _ 
                " DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr,"& _ 
                " Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, Lizen"& _ 
                "zGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKundenNum"& _ 
                "mer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Bildpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBackups, Dokume"& _ 
                "ntenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr, Auswert"& _ 
                "ungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, LizenzGespe"& _ 
                "rrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKundenNummer, S"& _ 
                "nr, Zusatzclient FROM Firma"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLie"& _ 
                "fNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten,"& _ 
                " LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKund"& _ 
                "enNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT ErsteKundenNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLi"& _ 
                "z, Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFK"& _ 
                "undeName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT ErsteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz,"& _ 
                " Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKund"& _ 
                "eName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT Formularpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBackups, D"& _ 
                "okumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr, A"& _ 
                "uswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, Lizenz"& _ 
                "Gesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKundenNumm"& _ 
                "er, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT nächsteGSNr, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Form"& _ 
                "ularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, Anzahl"& _ 
                "Backups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, Letzte"& _ 
                "LiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferante"& _ 
                "n, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKu"& _ 
                "ndenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT HistorieFühren, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBackups,"& _ 
                " DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLiefNr,"& _ 
                " Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, Lizen"& _ 
                "zGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKundenNum"& _ 
                "mer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT LetzteKundenNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltL"& _ 
                "iz, Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SF"& _ 
                "KundeName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT LetzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz"& _ 
                ", Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKu"& _ 
                "ndeName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT nächsteLSNr, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Form"& _ 
                "ularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, Anzahl"& _ 
                "Backups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, Letzte"& _ 
                "LiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferante"& _ 
                "n, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKu"& _ 
                "ndenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT nächsteRNr, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Formu"& _ 
                "larpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlB"& _ 
                "ackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteL"& _ 
                "iefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferante"& _ 
                "n, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKu"& _ 
                "ndenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBack"& _ 
                "ups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLief"& _ 
                "Nr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, L"& _ 
                "izenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKunden"& _ 
                "Nummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Formular"& _ 
                "pfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBack"& _ 
                "ups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLief"& _ 
                "Nr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, L"& _ 
                "izenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKunden"& _ 
                "Nummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT Bruttoerfassung, Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswert"& _ 
                "ungpfad, Formularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesB"& _ 
                "ackup, AnzahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKun"& _ 
                "denNr, LetzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLi"& _ 
                "z, Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKu"& _ 
                "ndeName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT HistorieFühren, Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertu"& _ 
                "ngpfad, Formularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBa"& _ 
                "ckup, AnzahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKund"& _ 
                "enNr, LetzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz"& _ 
                ", Lieferanten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKun"& _ 
                "deName, SFKundenNummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad, Formular"& _ 
                "pfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, AnzahlBack"& _ 
                "ups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, LetzteLief"& _ 
                "Nr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lieferanten, L"& _ 
                "izenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName, SFKunden"& _ 
                "Nummer, Snr, Zusatzclient FROM Firma"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT Mandant, Währung, Bildpfad, nächsteArtNummer, nächsteARRNr, Auswertungpfad,"& _ 
                " Formularpfad, VorgangsArchivpfad, BackupErinnerung, Backuppfad, letztesBackup, A"& _ 
                "nzahlBackups, DokumentenArchivpfad, ErsteKundenNr, ErsteLiefNr, LetzteKundenNr, "& _ 
                "LetzteLiefNr, Auswertungen, Bestellwesen, Grundmodul, Lager, LetzteGueltLiz, Lief"& _ 
                "eranten, LizenzGesperrt, NaechsteLizPruefung, Netzwerk, OffenePosten, SFKundeName"& _ 
                ", SFKundenNummer, Snr, Zusatzclient FROM Firma WHERE (Mandant = ?)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Mandant", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Mandant", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(22) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteAngNr = ?"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteAngNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteAngNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(23) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteARRNr = ?"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteARRNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteARRNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(24) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteAufNr = ?"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteAufNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteAufNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                l"& _ 
                "etztesBackup = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (ID = ?)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("letztesBackup", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "letztesBackup", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(26) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteGSNr = ?"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteGSNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteGSNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(27) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteLSNr = ?"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteLSNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteLSNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(28) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                nächsteRNr = ?"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("nächsteRNr", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "nächsteRNr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "UPDATE       Firma"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                S"& _ 
                "FKundenNummer = ?, Grundmodul = ?, Auswertungen = ?, Lieferanten = ?, OffenePost"& _ 
                "en = ?, Bestellwesen = ?, Lager = ?, Snr = ?, Netzwerk = ?, Zusatzclient = ?, SFK"& _ 
                "undeName = ?, NaechsteLizPruefung = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        LetzteGueltLiz = ?, LizenzGesperrt = ?"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SFKundenNummer", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SFKundenNummer", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Grundmodul", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Grundmodul", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Auswertungen", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Auswertungen", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Lieferanten", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lieferanten", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OffenePosten", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OffenePosten", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Bestellwesen", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Bestellwesen", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Lager", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Lager", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Snr", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Snr", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Netzwerk", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Netzwerk", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Zusatzclient", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Zusatzclient", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SFKundeName", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SFKundeName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("NaechsteLizPruefung", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NaechsteLizPruefung", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LetzteGueltLiz", Global.System.Data.OleDb.OleDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LetzteGueltLiz", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LizenzGesperrt", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LizenzGesperrt", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As SFDataDataSet.FirmaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As SFDataDataSet.FirmaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As SFDataDataSet.FirmaDataTable = New SFDataDataSet.FirmaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As SFDataDataSet.FirmaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As SFDataDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Firma")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
