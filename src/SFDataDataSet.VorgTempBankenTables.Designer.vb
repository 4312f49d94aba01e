Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VorgTempDataTable
        Inherits Global.System.Data.TypedTableBase(Of VorgTempRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgTempRowChanging As VorgTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgTempRowChanged As VorgTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgTempRowDeleting As VorgTempRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgTempRowDeleted As VorgTempRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVorgTempRow(ByVal row As VorgTempRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVorgTempRow( _
                    ByVal Vorgangsart As String, _
                    ByVal Vorgangsnummer As Short, _
                    ByVal VorgangsDatum As Date, _
                    ByVal Oberbegriff As String, _
                    ByVal KundenNr As Integer, _
                    ByVal Name1 As String, _
                    ByVal Name2 As String, _
                    ByVal Strasse As String, _
                    ByVal PLZ As String, _
                    ByVal Ort As String, _
                    ByVal gedruckt As Boolean, _
                    ByVal DruckDatum As Date, _
                    ByVal imRABuch As Boolean, _
                    ByVal Status As String, _
                    ByVal Benutzer As String, _
                    ByVal ZBNr As Short, _
                    ByVal EKSumme As Double, _
                    ByVal VKSumme As Double, _
                    ByVal VKSummeRab As Double, _
                    ByVal BruttoKalk As Boolean, _
                    ByVal Rabatt As Double, _
                    ByVal SteuerSatzNr As Integer, _
                    ByVal RO As Boolean, _
                    ByVal Vortext As String, _
                    ByVal SchriftartVT As String, _
                    ByVal SchriftgrösseVT As Single, _
                    ByVal SchriftstilFettVT As Boolean, _
                    ByVal SchriftstilKursivVT As Boolean, _
                    ByVal UnterstrichenVT As Boolean, _
                    ByVal FarbeVT As String, _
                    ByVal Endtext As String, _
                    ByVal SchriftartET As String, _
                    ByVal SchriftgrösseET As Single, _
                    ByVal SchriftstilFettET As Boolean, _
                    ByVal SchriftstilKursivET As Boolean, _
                    ByVal UnterstrichenET As Boolean, _
                    ByVal FarbeET As String, _
                    ByVal HerkunftNr As String, _
                    ByVal HerkunftArt As String, _
                    ByVal Gebucht As Boolean, _
                    ByVal abgeschlossen As Boolean, _
                    ByVal offizielleVorgangsnummer As Short, _
                    ByVal Steuerbetrag As Double, _
                    ByVal Bruttobetrag As Double, _
                    ByVal SteuerSatz As Double, _
                    ByVal Anrede As String, _
                    ByVal Mail As String) As VorgTempRow
            Dim rowVorgTempRow As VorgTempRow = CType(Me.NewRow,VorgTempRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vorgangsart, Vorgangsnummer, VorgangsDatum, Oberbegriff, KundenNr, Name1, Name2, Strasse, PLZ, Ort, gedruckt, DruckDatum, imRABuch, Status, Benutzer, ZBNr, EKSumme, VKSumme, VKSummeRab, BruttoKalk, Rabatt, SteuerSatzNr, RO, Vortext, SchriftartVT, SchriftgrösseVT, SchriftstilFettVT, SchriftstilKursivVT, UnterstrichenVT, FarbeVT, Endtext, SchriftartET, SchriftgrösseET, SchriftstilFettET, SchriftstilKursivET, UnterstrichenET, FarbeET, HerkunftNr, HerkunftArt, Gebucht, abgeschlossen, offizielleVorgangsnummer, Steuerbetrag, Bruttobetrag, SteuerSatz, Anrede, Mail}
            rowVorgTempRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVorgTempRow)
            Return rowVorgTempRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As VorgTempRow
            Return CType(Me.Rows.Find(New Object() {ID}),VorgTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VorgTempDataTable = CType(MyBase.Clone,VorgTempDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VorgTempDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVorgangsart = MyBase.Columns("Vorgangsart")
            Me.columnVorgangsnummer = MyBase.Columns("Vorgangsnummer")
            Me.columnVorgangsDatum = MyBase.Columns("VorgangsDatum")
            Me.columnOberbegriff = MyBase.Columns("Oberbegriff")
            Me.columnKundenNr = MyBase.Columns("KundenNr")
            Me.columnName1 = MyBase.Columns("Name1")
            Me.columnName2 = MyBase.Columns("Name2")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columngedruckt = MyBase.Columns("gedruckt")
            Me.columnDruckDatum = MyBase.Columns("DruckDatum")
            Me.columnimRABuch = MyBase.Columns("imRABuch")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBenutzer = MyBase.Columns("Benutzer")
            Me.columnZBNr = MyBase.Columns("ZBNr")
            Me.columnEKSumme = MyBase.Columns("EKSumme")
            Me.columnVKSumme = MyBase.Columns("VKSumme")
            Me.columnVKSummeRab = MyBase.Columns("VKSummeRab")
            Me.columnBruttoKalk = MyBase.Columns("BruttoKalk")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columnSteuerSatzNr = MyBase.Columns("SteuerSatzNr")
            Me.columnRO = MyBase.Columns("RO")
            Me.columnVortext = MyBase.Columns("Vortext")
            Me.columnSchriftartVT = MyBase.Columns("SchriftartVT")
            Me.columnSchriftgrösseVT = MyBase.Columns("SchriftgrösseVT")
            Me.columnSchriftstilFettVT = MyBase.Columns("SchriftstilFettVT")
            Me.columnSchriftstilKursivVT = MyBase.Columns("SchriftstilKursivVT")
            Me.columnUnterstrichenVT = MyBase.Columns("UnterstrichenVT")
            Me.columnFarbeVT = MyBase.Columns("FarbeVT")
            Me.columnEndtext = MyBase.Columns("Endtext")
            Me.columnSchriftartET = MyBase.Columns("SchriftartET")
            Me.columnSchriftgrösseET = MyBase.Columns("SchriftgrösseET")
            Me.columnSchriftstilFettET = MyBase.Columns("SchriftstilFettET")
            Me.columnSchriftstilKursivET = MyBase.Columns("SchriftstilKursivET")
            Me.columnUnterstrichenET = MyBase.Columns("UnterstrichenET")
            Me.columnFarbeET = MyBase.Columns("FarbeET")
            Me.columnHerkunftNr = MyBase.Columns("HerkunftNr")
            Me.columnHerkunftArt = MyBase.Columns("HerkunftArt")
            Me.columnGebucht = MyBase.Columns("Gebucht")
            Me.columnabgeschlossen = MyBase.Columns("abgeschlossen")
            Me.columnoffizielleVorgangsnummer = MyBase.Columns("offizielleVorgangsnummer")
            Me.columnSteuerbetrag = MyBase.Columns("Steuerbetrag")
            Me.columnBruttobetrag = MyBase.Columns("Bruttobetrag")
            Me.columnSteuerSatz = MyBase.Columns("SteuerSatz")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnMail = MyBase.Columns("Mail")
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
            Me.columnVorgangsDatum = New Global.System.Data.DataColumn("VorgangsDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgangsDatum)
            Me.columnOberbegriff = New Global.System.Data.DataColumn("Oberbegriff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOberbegriff)
            Me.columnKundenNr = New Global.System.Data.DataColumn("KundenNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKundenNr)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnName2 = New Global.System.Data.DataColumn("Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName2)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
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
            Me.columnZBNr = New Global.System.Data.DataColumn("ZBNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZBNr)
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
            Me.columnVortext = New Global.System.Data.DataColumn("Vortext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVortext)
            Me.columnSchriftartVT = New Global.System.Data.DataColumn("SchriftartVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftartVT)
            Me.columnSchriftgrösseVT = New Global.System.Data.DataColumn("SchriftgrösseVT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftgrösseVT)
            Me.columnSchriftstilFettVT = New Global.System.Data.DataColumn("SchriftstilFettVT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftstilFettVT)
            Me.columnSchriftstilKursivVT = New Global.System.Data.DataColumn("SchriftstilKursivVT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftstilKursivVT)
            Me.columnUnterstrichenVT = New Global.System.Data.DataColumn("UnterstrichenVT", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnterstrichenVT)
            Me.columnFarbeVT = New Global.System.Data.DataColumn("FarbeVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFarbeVT)
            Me.columnEndtext = New Global.System.Data.DataColumn("Endtext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndtext)
            Me.columnSchriftartET = New Global.System.Data.DataColumn("SchriftartET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftartET)
            Me.columnSchriftgrösseET = New Global.System.Data.DataColumn("SchriftgrösseET", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftgrösseET)
            Me.columnSchriftstilFettET = New Global.System.Data.DataColumn("SchriftstilFettET", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftstilFettET)
            Me.columnSchriftstilKursivET = New Global.System.Data.DataColumn("SchriftstilKursivET", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchriftstilKursivET)
            Me.columnUnterstrichenET = New Global.System.Data.DataColumn("UnterstrichenET", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnterstrichenET)
            Me.columnFarbeET = New Global.System.Data.DataColumn("FarbeET", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFarbeET)
            Me.columnHerkunftNr = New Global.System.Data.DataColumn("HerkunftNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHerkunftNr)
            Me.columnHerkunftArt = New Global.System.Data.DataColumn("HerkunftArt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHerkunftArt)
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
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnVorgangsart.MaxLength = 50
            Me.columnVorgangsnummer.DefaultValue = CType(0,Short)
            Me.columnOberbegriff.MaxLength = 50
            Me.columnName1.MaxLength = 50
            Me.columnName2.MaxLength = 50
            Me.columnStrasse.MaxLength = 50
            Me.columnPLZ.MaxLength = 50
            Me.columnOrt.MaxLength = 50
            Me.columnStatus.MaxLength = 50
            Me.columnBenutzer.MaxLength = 50
            Me.columnRabatt.DefaultValue = CType(0,Double)
            Me.columnVortext.MaxLength = 536870910
            Me.columnSchriftartVT.MaxLength = 50
            Me.columnFarbeVT.MaxLength = 50
            Me.columnEndtext.MaxLength = 536870910
            Me.columnSchriftartET.MaxLength = 50
            Me.columnFarbeET.MaxLength = 50
            Me.columnHerkunftNr.MaxLength = 50
            Me.columnHerkunftArt.MaxLength = 50
            Me.columnGebucht.DefaultValue = CType(false,Boolean)
            Me.columnabgeschlossen.DefaultValue = CType(false,Boolean)
            Me.columnoffizielleVorgangsnummer.DefaultValue = CType(0,Short)
            Me.columnAnrede.MaxLength = 50
            Me.columnMail.DefaultValue = CType("",String)
            Me.columnMail.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVorgTempRow() As VorgTempRow
            Return CType(Me.NewRow,VorgTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VorgTempRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VorgTempRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VorgTempRowChanged(Me, New VorgTempRowChangeEvent(CType(e.Row,VorgTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VorgTempRowChanging(Me, New VorgTempRowChangeEvent(CType(e.Row,VorgTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VorgTempRowDeleted(Me, New VorgTempRowChangeEvent(CType(e.Row,VorgTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VorgTempRowDeleting(Me, New VorgTempRowChangeEvent(CType(e.Row,VorgTempRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVorgTempRow(ByVal row As VorgTempRow)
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
            attribute2.FixedValue = "VorgTempDataTable"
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
    Partial Public Class BankenDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankenRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNummer As Global.System.Data.DataColumn
        
        Private columnOberbegriff As Global.System.Data.DataColumn
        
        Private columnName1 As Global.System.Data.DataColumn
        
        Private columnName2 As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnTel1 As Global.System.Data.DataColumn
        
        Private columnTel2 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private _columnE_Mail As Global.System.Data.DataColumn
        
        Private columnBIC As Global.System.Data.DataColumn
        
        Private columnIBAN As Global.System.Data.DataColumn
        
        Private columnTyp As Global.System.Data.DataColumn
        
    End Class
    
End Class
