Option Strict Off
Option Explicit On

Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BuchungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of BuchungenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBuchungenRow( _
                    ByVal Vorgangsart As String,  _
                    ByVal Vorgangsnummer As Short,  _
                    ByVal KundenNr As Integer,  _
                    ByVal gedruckt As Boolean,  _
                    ByVal DruckDatum As Date,  _
                    ByVal imRABuch As Boolean,  _
                    ByVal Status As String,  _
                    ByVal Benutzer As String,  _
                    ByVal EKSumme As Double,  _
                    ByVal VKSumme As Double,  _
                    ByVal VKSummeRab As Double,  _
                    ByVal BruttoKalk As Boolean,  _
                    ByVal Rabatt As Double,  _
                    ByVal SteuerSatzNr As Integer,  _
                    ByVal RO As Boolean,  _
                    ByVal Gebucht As Boolean,  _
                    ByVal abgeschlossen As Boolean,  _
                    ByVal offizielleVorgangsnummer As Short,  _
                    ByVal Steuerbetrag As Double,  _
                    ByVal Bruttobetrag As Double,  _
                    ByVal SteuerSatz As Double,  _
                    ByVal Mail As String,  _
                    ByVal ZBNr As Short,  _
                    ByVal Text As String,  _
                    ByVal TgNetto As Short,  _
                    ByVal DatumNetto As Date,  _
                    ByVal BetragNetto As Double,  _
                    ByVal TgSkto1 As Short,  _
                    ByVal DatumSKto1 As Date,  _
                    ByVal ProzSkto1 As Double,  _
                    ByVal BetragSkto1 As Double,  _
                    ByVal TgSkto2 As Short,  _
                    ByVal DatumSkto2 As Date,  _
                    ByVal ProzSkto2 As Double,  _
                    ByVal BetragSkto2 As Double,  _
                    ByVal FesterTag As Short,  _
                    ByVal DatumFT As Date,  _
                    ByVal BetragFT As Double,  _
                    ByVal Mahnstufe As Short,  _
                    ByVal Betraggezahlt As Double,  _
                    ByVal BetragOffen As Double,  _
                    ByVal gewSkonti As Double,  _
                    ByVal erledigt As Boolean,  _
                    ByVal bebucht As Boolean,  _
                    ByVal DebiOderKredi As String,  _
                    ByVal Zahldatum As Date,  _
                    ByVal Zahlart As String,  _
                    ByVal Bank As String,  _
                    ByVal Zahlbetrag As Double,  _
                    ByVal BuText As String,  _
                    ByVal ERextBelegNr As String,  _
                    ByVal LetztesMahndatum As Date) As BuchungenRow
            Dim rowBuchungenRow As BuchungenRow = CType(Me.NewRow,BuchungenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vorgangsart, Vorgangsnummer, KundenNr, gedruckt, DruckDatum, imRABuch, Status, Benutzer, EKSumme, VKSumme, VKSummeRab, BruttoKalk, Rabatt, SteuerSatzNr, RO, Gebucht, abgeschlossen, offizielleVorgangsnummer, Steuerbetrag, Bruttobetrag, SteuerSatz, Mail, ZBNr, Text, TgNetto, DatumNetto, BetragNetto, TgSkto1, DatumSKto1, ProzSkto1, BetragSkto1, TgSkto2, DatumSkto2, ProzSkto2, BetragSkto2, FesterTag, DatumFT, BetragFT, Mahnstufe, Betraggezahlt, BetragOffen, gewSkonti, erledigt, bebucht, DebiOderKredi, Zahldatum, Zahlart, Bank, Zahlbetrag, BuText, ERextBelegNr, LetztesMahndatum}
            rowBuchungenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBuchungenRow)
            Return rowBuchungenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As BuchungenRow
            Return CType(Me.Rows.Find(New Object() {ID}),BuchungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BuchungenDataTable = CType(MyBase.Clone,BuchungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BuchungenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVorgangsart = MyBase.Columns("Vorgangsart")
            Me.columnVorgangsnummer = MyBase.Columns("Vorgangsnummer")
            Me.columnKundenNr = MyBase.Columns("KundenNr")
            Me.columngedruckt = MyBase.Columns("gedruckt")
            Me.columnDruckDatum = MyBase.Columns("DruckDatum")
            Me.columnimRABuch = MyBase.Columns("imRABuch")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBenutzer = MyBase.Columns("Benutzer")
            Me.columnEKSumme = MyBase.Columns("EKSumme")
            Me.columnVKSumme = MyBase.Columns("VKSumme")
            Me.columnVKSummeRab = MyBase.Columns("VKSummeRab")
            Me.columnBruttoKalk = MyBase.Columns("BruttoKalk")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columnSteuerSatzNr = MyBase.Columns("SteuerSatzNr")
            Me.columnRO = MyBase.Columns("RO")
            Me.columnGebucht = MyBase.Columns("Gebucht")
            Me.columnabgeschlossen = MyBase.Columns("abgeschlossen")
            Me.columnoffizielleVorgangsnummer = MyBase.Columns("offizielleVorgangsnummer")
            Me.columnSteuerbetrag = MyBase.Columns("Steuerbetrag")
            Me.columnBruttobetrag = MyBase.Columns("Bruttobetrag")
            Me.columnSteuerSatz = MyBase.Columns("SteuerSatz")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnZBNr = MyBase.Columns("ZBNr")
            Me.columnText = MyBase.Columns("Text")
            Me.columnTgNetto = MyBase.Columns("TgNetto")
            Me.columnDatumNetto = MyBase.Columns("DatumNetto")
            Me.columnBetragNetto = MyBase.Columns("BetragNetto")
            Me.columnTgSkto1 = MyBase.Columns("TgSkto1")
            Me.columnDatumSKto1 = MyBase.Columns("DatumSKto1")
            Me.columnProzSkto1 = MyBase.Columns("ProzSkto1")
            Me.columnBetragSkto1 = MyBase.Columns("BetragSkto1")
            Me.columnTgSkto2 = MyBase.Columns("TgSkto2")
            Me.columnDatumSkto2 = MyBase.Columns("DatumSkto2")
            Me.columnProzSkto2 = MyBase.Columns("ProzSkto2")
            Me.columnBetragSkto2 = MyBase.Columns("BetragSkto2")
            Me.columnFesterTag = MyBase.Columns("FesterTag")
            Me.columnDatumFT = MyBase.Columns("DatumFT")
            Me.columnBetragFT = MyBase.Columns("BetragFT")
            Me.columnMahnstufe = MyBase.Columns("Mahnstufe")
            Me.columnBetraggezahlt = MyBase.Columns("Betraggezahlt")
            Me.columnBetragOffen = MyBase.Columns("BetragOffen")
            Me.columngewSkonti = MyBase.Columns("gewSkonti")
            Me.columnerledigt = MyBase.Columns("erledigt")
            Me.columnbebucht = MyBase.Columns("bebucht")
            Me.columnDebiOderKredi = MyBase.Columns("DebiOderKredi")
            Me.columnZahldatum = MyBase.Columns("Zahldatum")
            Me.columnZahlart = MyBase.Columns("Zahlart")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnZahlbetrag = MyBase.Columns("Zahlbetrag")
            Me.columnBuText = MyBase.Columns("BuText")
            Me.columnERextBelegNr = MyBase.Columns("ERextBelegNr")
            Me.columnLetztesMahndatum = MyBase.Columns("LetztesMahndatum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnVorgangsart = New Global.System.Data.DataColumn("Vorgangsart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgangsart)
            Me.columnVorgangsnummer = New Global.System.Data.DataColumn("Vorgangsnummer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgangsnummer)
            Me.columnKundenNr = New Global.System.Data.DataColumn("KundenNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundenNr)
            Me.columngedruckt = New Global.System.Data.DataColumn("gedruckt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngedruckt)
            Me.columnDruckDatum = New Global.System.Data.DataColumn("DruckDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDruckDatum)
            Me.columnimRABuch = New Global.System.Data.DataColumn("imRABuch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimRABuch)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBenutzer = New Global.System.Data.DataColumn("Benutzer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenutzer)
            Me.columnEKSumme = New Global.System.Data.DataColumn("EKSumme", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKSumme)
            Me.columnVKSumme = New Global.System.Data.DataColumn("VKSumme", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKSumme)
            Me.columnVKSummeRab = New Global.System.Data.DataColumn("VKSummeRab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKSummeRab)
            Me.columnBruttoKalk = New Global.System.Data.DataColumn("BruttoKalk", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBruttoKalk)
            Me.columnRabatt = New Global.System.Data.DataColumn("Rabatt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt)
            Me.columnSteuerSatzNr = New Global.System.Data.DataColumn("SteuerSatzNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerSatzNr)
            Me.columnRO = New Global.System.Data.DataColumn("RO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO)
            Me.columnGebucht = New Global.System.Data.DataColumn("Gebucht", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGebucht)
            Me.columnabgeschlossen = New Global.System.Data.DataColumn("abgeschlossen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabgeschlossen)
            Me.columnoffizielleVorgangsnummer = New Global.System.Data.DataColumn("offizielleVorgangsnummer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffizielleVorgangsnummer)
            Me.columnSteuerbetrag = New Global.System.Data.DataColumn("Steuerbetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbetrag)
            Me.columnBruttobetrag = New Global.System.Data.DataColumn("Bruttobetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBruttobetrag)
            Me.columnSteuerSatz = New Global.System.Data.DataColumn("SteuerSatz", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerSatz)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnZBNr = New Global.System.Data.DataColumn("ZBNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBNr)
            Me.columnText = New Global.System.Data.DataColumn("Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText)
            Me.columnTgNetto = New Global.System.Data.DataColumn("TgNetto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTgNetto)
            Me.columnDatumNetto = New Global.System.Data.DataColumn("DatumNetto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumNetto)
            Me.columnBetragNetto = New Global.System.Data.DataColumn("BetragNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragNetto)
            Me.columnTgSkto1 = New Global.System.Data.DataColumn("TgSkto1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTgSkto1)
            Me.columnDatumSKto1 = New Global.System.Data.DataColumn("DatumSKto1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSKto1)
            Me.columnProzSkto1 = New Global.System.Data.DataColumn("ProzSkto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProzSkto1)
            Me.columnBetragSkto1 = New Global.System.Data.DataColumn("BetragSkto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragSkto1)
            Me.columnTgSkto2 = New Global.System.Data.DataColumn("TgSkto2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTgSkto2)
            Me.columnDatumSkto2 = New Global.System.Data.DataColumn("DatumSkto2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumSkto2)
            Me.columnProzSkto2 = New Global.System.Data.DataColumn("ProzSkto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProzSkto2)
            Me.columnBetragSkto2 = New Global.System.Data.DataColumn("BetragSkto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragSkto2)
            Me.columnFesterTag = New Global.System.Data.DataColumn("FesterTag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFesterTag)
            Me.columnDatumFT = New Global.System.Data.DataColumn("DatumFT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumFT)
            Me.columnBetragFT = New Global.System.Data.DataColumn("BetragFT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragFT)
            Me.columnMahnstufe = New Global.System.Data.DataColumn("Mahnstufe", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahnstufe)
            Me.columnBetraggezahlt = New Global.System.Data.DataColumn("Betraggezahlt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetraggezahlt)
            Me.columnBetragOffen = New Global.System.Data.DataColumn("BetragOffen", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetragOffen)
            Me.columngewSkonti = New Global.System.Data.DataColumn("gewSkonti", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngewSkonti)
            Me.columnerledigt = New Global.System.Data.DataColumn("erledigt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnerledigt)
            Me.columnbebucht = New Global.System.Data.DataColumn("bebucht", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbebucht)
            Me.columnDebiOderKredi = New Global.System.Data.DataColumn("DebiOderKredi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebiOderKredi)
            Me.columnZahldatum = New Global.System.Data.DataColumn("Zahldatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahldatum)
            Me.columnZahlart = New Global.System.Data.DataColumn("Zahlart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlart)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnZahlbetrag = New Global.System.Data.DataColumn("Zahlbetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahlbetrag)
            Me.columnBuText = New Global.System.Data.DataColumn("BuText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuText)
            Me.columnERextBelegNr = New Global.System.Data.DataColumn("ERextBelegNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnERextBelegNr)
            Me.columnLetztesMahndatum = New Global.System.Data.DataColumn("LetztesMahndatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetztesMahndatum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnVorgangsart.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnBenutzer.MaxLength = 50
            Me.columnMail.MaxLength = 50
            Me.columnText.MaxLength = 255
            Me.columnDebiOderKredi.MaxLength = 1
            Me.columnZahlart.MaxLength = 50
            Me.columnBank.MaxLength = 50
            Me.columnBuText.MaxLength = 255
            Me.columnERextBelegNr.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBuchungenRow() As BuchungenRow
            Return CType(Me.NewRow,BuchungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BuchungenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BuchungenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BuchungenRowChanged(Me, New BuchungenRowChangeEvent(CType(e.Row,BuchungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BuchungenRowChanging(Me, New BuchungenRowChangeEvent(CType(e.Row,BuchungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BuchungenRowDeleted(Me, New BuchungenRowChangeEvent(CType(e.Row,BuchungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BuchungenRowDeleting(Me, New BuchungenRowChangeEvent(CType(e.Row,BuchungenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBuchungenRow(ByVal row As BuchungenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SFDataDataSet = New SFDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BuchungenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ZahlartenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZahlartenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnZahlart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Zahlarten"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZahlartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZahlart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZahlartenRowChanging As ZahlartenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZahlartenRowChanged As ZahlartenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZahlartenRowDeleting As ZahlartenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ZahlartenRowDeleted As ZahlartenRowChangeEventHandler
        
    End Class
    
End Class
