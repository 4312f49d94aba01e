Option Strict Off
Option Explicit On

Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FirmaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Strasse() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.StrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Strasse in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.StrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.LKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LKZ in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.LKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.OrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.Telefon1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Telefon1 in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.Telefon1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telefon2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.Telefon2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Telefon2 in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.Telefon2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fax in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mail in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.MailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Web in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UstID() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.UstIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UstID in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.UstIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bruttoerfassung() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFirma.BruttoerfassungColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bruttoerfassung in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.BruttoerfassungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StandardZBNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.StandardZBNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte StandardZBNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.StandardZBNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteRNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteRNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteRNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteRNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteAngNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteAngNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteAngNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteAngNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteAufNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteAufNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteAufNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteAufNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteLSNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteLSNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteLSNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteLSNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteGSNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteGSNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteGSNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteGSNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuersatzNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.SteuersatzNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteuersatzNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.SteuersatzNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HistorieFühren() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFirma.HistorieFührenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HistorieFühren in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.HistorieFührenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkungen() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.BemerkungenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkungen in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.BemerkungenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Währung() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.WährungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Währung in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.WährungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bildpfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.BildpfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bildpfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.BildpfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteArtNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteArtNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteArtNummer in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteArtNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nächsteARRNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.nächsteARRNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte nächsteARRNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.nächsteARRNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Formularpfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.FormularpfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Formularpfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.FormularpfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Auswertungpfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.AuswertungpfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Auswertungpfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.AuswertungpfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VorgangsArchivpfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.VorgangsArchivpfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VorgangsArchivpfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.VorgangsArchivpfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Backuppfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.BackuppfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Backuppfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.BackuppfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property letztesBackup() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFirma.letztesBackupColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte letztesBackup in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.letztesBackupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupErinnerung() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.BackupErinnerungColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BackupErinnerung in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.BackupErinnerungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnzahlBackups() As Short
            Get
                Try 
                    Return CType(Me(Me.tableFirma.AnzahlBackupsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AnzahlBackups in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.AnzahlBackupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokumentenArchivpfad() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.DokumentenArchivpfadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DokumentenArchivpfad in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.DokumentenArchivpfadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErsteKundenNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFirma.ErsteKundenNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ErsteKundenNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.ErsteKundenNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ErsteLiefNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFirma.ErsteLiefNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ErsteLiefNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.ErsteLiefNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LetzteKundenNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFirma.LetzteKundenNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LetzteKundenNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.LetzteKundenNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LetzteLiefNr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFirma.LetzteLiefNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LetzteLiefNr in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.LetzteLiefNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SFKundenNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFirma.SFKundenNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SFKundenNummer in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.SFKundenNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Grundmodul() As String
            Get
                Try 
                    Return CType(Me(Me.tableFirma.GrundmodulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Grundmodul in Tabelle Firma ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFirma.GrundmodulColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
