Option Strict Off
Option Explicit On

Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuchungenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumNetto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.DatumNettoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DatumNetto in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.DatumNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetragNetto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetragNettoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BetragNetto in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetragNettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TgSkto1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.TgSkto1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TgSkto1 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.TgSkto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumSKto1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.DatumSKto1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DatumSKto1 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.DatumSKto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProzSkto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ProzSkto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ProzSkto1 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ProzSkto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetragSkto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetragSkto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BetragSkto1 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetragSkto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TgSkto2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.TgSkto2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TgSkto2 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.TgSkto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumSkto2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.DatumSkto2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DatumSkto2 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.DatumSkto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProzSkto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ProzSkto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ProzSkto2 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ProzSkto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetragSkto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetragSkto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BetragSkto2 in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetragSkto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FesterTag() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.FesterTagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FesterTag in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.FesterTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DatumFT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.DatumFTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DatumFT in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.DatumFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetragFT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetragFTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BetragFT in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetragFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mahnstufe() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.MahnstufeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mahnstufe in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.MahnstufeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Betraggezahlt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetraggezahltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Betraggezahlt in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetraggezahltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BetragOffen() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BetragOffenColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BetragOffen in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BetragOffenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gewSkonti() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.gewSkontiColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte gewSkonti in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.gewSkontiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property erledigt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.erledigtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte erledigt in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.erledigtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bebucht() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.bebuchtColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte bebucht in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.bebuchtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DebiOderKredi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.DebiOderKrediColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DebiOderKredi in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.DebiOderKrediColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zahldatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ZahldatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zahldatum in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ZahldatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zahlart() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ZahlartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zahlart in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ZahlartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bank in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zahlbetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ZahlbetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zahlbetrag in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ZahlbetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuText() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.BuTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BuText in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.BuTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ERextBelegNr() As String
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.ERextBelegNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ERextBelegNr in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.ERextBelegNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LetztesMahndatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBuchungen.LetztesMahndatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LetztesMahndatum in Tabelle Buchungen ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBuchungen.LetztesMahndatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVorgangsartNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.VorgangsartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVorgangsartNull()
            Me(Me.tableBuchungen.VorgangsartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVorgangsnummerNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.VorgangsnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVorgangsnummerNull()
            Me(Me.tableBuchungen.VorgangsnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKundenNrNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.KundenNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKundenNrNull()
            Me(Me.tableBuchungen.KundenNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsgedrucktNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.gedrucktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetgedrucktNull()
            Me(Me.tableBuchungen.gedrucktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDruckDatumNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.DruckDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDruckDatumNull()
            Me(Me.tableBuchungen.DruckDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsimRABuchNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.imRABuchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetimRABuchNull()
            Me(Me.tableBuchungen.imRABuchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatusNull()
            Me(Me.tableBuchungen.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBenutzerNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.BenutzerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBenutzerNull()
            Me(Me.tableBuchungen.BenutzerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEKSummeNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.EKSummeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEKSummeNull()
            Me(Me.tableBuchungen.EKSummeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVKSummeNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.VKSummeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVKSummeNull()
            Me(Me.tableBuchungen.VKSummeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVKSummeRabNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.VKSummeRabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVKSummeRabNull()
            Me(Me.tableBuchungen.VKSummeRabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBruttoKalkNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.BruttoKalkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBruttoKalkNull()
            Me(Me.tableBuchungen.BruttoKalkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRabattNull() As Boolean
            Return Me.IsNull(Me.tableBuchungen.RabattColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRabattNull()
            Me(Me.tableBuchungen.RabattColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
