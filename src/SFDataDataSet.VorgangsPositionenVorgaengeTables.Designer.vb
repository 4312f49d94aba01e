Option Strict Off
Option Explicit On

Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VorgangsPositionenDataTable
        Inherits Global.System.Data.TypedTableBase(Of VorgangsPositionenRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgangsPositionenRowChanging As VorgangsPositionenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgangsPositionenRowChanged As VorgangsPositionenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgangsPositionenRowDeleting As VorgangsPositionenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VorgangsPositionenRowDeleted As VorgangsPositionenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVorgangsPositionenRow(ByVal row As VorgangsPositionenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVorgangsPositionenRow( _
                    ByVal Vorgangsnummer As Short, _
                    ByVal Vorgangsart As String, _
                    ByVal PosNummer As Integer, _
                    ByVal ArtikelNr As String, _
                    ByVal Oberbegriff As String, _
                    ByVal Bezeichnung1 As String, _
                    ByVal Bezeichnung2 As String, _
                    ByVal Langtext As String, _
                    ByVal Mengeneinheit As String, _
                    ByVal Menge As Double, _
                    ByVal SteuersatzNr As Short, _
                    ByVal EKNetto As Double, _
                    ByVal KalkFaktor As Double, _
                    ByVal VKNetto As Double, _
                    ByVal VKNettoRab As Double, _
                    ByVal VKNettoGesamt As Double, _
                    ByVal VKBruttoGesamt As Double, _
                    ByVal Ertrag As Double, _
                    ByVal Status As String, _
                    ByVal Rabatt As Double, _
                    ByVal Kunde As Integer, _
                    ByVal Bildpfad As String, _
                    ByVal VKNettoRabGesamt As Double, _
                    ByVal EAN As Decimal) As VorgangsPositionenRow
            Dim rowVorgangsPositionenRow As VorgangsPositionenRow = CType(Me.NewRow,VorgangsPositionenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vorgangsnummer, Vorgangsart, PosNummer, ArtikelNr, Oberbegriff, Bezeichnung1, Bezeichnung2, Langtext, Mengeneinheit, Menge, SteuersatzNr, EKNetto, KalkFaktor, VKNetto, VKNettoRab, VKNettoGesamt, VKBruttoGesamt, Ertrag, Status, Rabatt, Kunde, Bildpfad, VKNettoRabGesamt, EAN}
            rowVorgangsPositionenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVorgangsPositionenRow)
            Return rowVorgangsPositionenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As VorgangsPositionenRow
            Return CType(Me.Rows.Find(New Object() {ID}),VorgangsPositionenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VorgangsPositionenDataTable = CType(MyBase.Clone,VorgangsPositionenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VorgangsPositionenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnVorgangsnummer = MyBase.Columns("Vorgangsnummer")
            Me.columnVorgangsart = MyBase.Columns("Vorgangsart")
            Me.columnPosNummer = MyBase.Columns("PosNummer")
            Me.columnArtikelNr = MyBase.Columns("ArtikelNr")
            Me.columnOberbegriff = MyBase.Columns("Oberbegriff")
            Me.columnBezeichnung1 = MyBase.Columns("Bezeichnung1")
            Me.columnBezeichnung2 = MyBase.Columns("Bezeichnung2")
            Me.columnLangtext = MyBase.Columns("Langtext")
            Me.columnMengeneinheit = MyBase.Columns("Mengeneinheit")
            Me.columnMenge = MyBase.Columns("Menge")
            Me.columnSteuersatzNr = MyBase.Columns("SteuersatzNr")
            Me.columnEKNetto = MyBase.Columns("EKNetto")
            Me.columnKalkFaktor = MyBase.Columns("KalkFaktor")
            Me.columnVKNetto = MyBase.Columns("VKNetto")
            Me.columnVKNettoRab = MyBase.Columns("VKNettoRab")
            Me.columnVKNettoGesamt = MyBase.Columns("VKNettoGesamt")
            Me.columnVKBruttoGesamt = MyBase.Columns("VKBruttoGesamt")
            Me.columnErtrag = MyBase.Columns("Ertrag")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columnKunde = MyBase.Columns("Kunde")
            Me.columnBildpfad = MyBase.Columns("Bildpfad")
            Me.columnVKNettoRabGesamt = MyBase.Columns("VKNettoRabGesamt")
            Me.columnEAN = MyBase.Columns("EAN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnVorgangsnummer = New Global.System.Data.DataColumn("Vorgangsnummer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgangsnummer)
            Me.columnVorgangsart = New Global.System.Data.DataColumn("Vorgangsart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorgangsart)
            Me.columnPosNummer = New Global.System.Data.DataColumn("PosNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosNummer)
            Me.columnArtikelNr = New Global.System.Data.DataColumn("ArtikelNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelNr)
            Me.columnOberbegriff = New Global.System.Data.DataColumn("Oberbegriff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOberbegriff)
            Me.columnBezeichnung1 = New Global.System.Data.DataColumn("Bezeichnung1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung1)
            Me.columnBezeichnung2 = New Global.System.Data.DataColumn("Bezeichnung2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung2)
            Me.columnLangtext = New Global.System.Data.DataColumn("Langtext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLangtext)
            Me.columnMengeneinheit = New Global.System.Data.DataColumn("Mengeneinheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMengeneinheit)
            Me.columnMenge = New Global.System.Data.DataColumn("Menge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenge)
            Me.columnSteuersatzNr = New Global.System.Data.DataColumn("SteuersatzNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuersatzNr)
            Me.columnEKNetto = New Global.System.Data.DataColumn("EKNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKNetto)
            Me.columnKalkFaktor = New Global.System.Data.DataColumn("KalkFaktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalkFaktor)
            Me.columnVKNetto = New Global.System.Data.DataColumn("VKNetto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKNetto)
            Me.columnVKNettoRab = New Global.System.Data.DataColumn("VKNettoRab", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKNettoRab)
            Me.columnVKNettoGesamt = New Global.System.Data.DataColumn("VKNettoGesamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKNettoGesamt)
            Me.columnVKBruttoGesamt = New Global.System.Data.DataColumn("VKBruttoGesamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKBruttoGesamt)
            Me.columnErtrag = New Global.System.Data.DataColumn("Ertrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErtrag)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnRabatt = New Global.System.Data.DataColumn("Rabatt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt)
            Me.columnKunde = New Global.System.Data.DataColumn("Kunde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKunde)
            Me.columnBildpfad = New Global.System.Data.DataColumn("Bildpfad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBildpfad)
            Me.columnVKNettoRabGesamt = New Global.System.Data.DataColumn("VKNettoRabGesamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVKNettoRabGesamt)
            Me.columnEAN = New Global.System.Data.DataColumn("EAN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEAN)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnVorgangsnummer.DefaultValue = CType(0,Short)
            Me.columnVorgangsart.DefaultValue = CType("",String)
            Me.columnVorgangsart.MaxLength = 50
            Me.columnPosNummer.DefaultValue = CType(1,Integer)
            Me.columnArtikelNr.DefaultValue = CType("",String)
            Me.columnArtikelNr.MaxLength = 50
            Me.columnOberbegriff.DefaultValue = CType("",String)
            Me.columnOberbegriff.MaxLength = 50
            Me.columnBezeichnung1.DefaultValue = CType("",String)
            Me.columnBezeichnung1.MaxLength = 50
            Me.columnBezeichnung2.DefaultValue = CType("",String)
            Me.columnBezeichnung2.MaxLength = 50
            Me.columnLangtext.DefaultValue = CType("",String)
            Me.columnLangtext.MaxLength = 536870910
            Me.columnMengeneinheit.DefaultValue = CType("",String)
            Me.columnMengeneinheit.MaxLength = 50
            Me.columnMenge.DefaultValue = CType(1,Double)
            Me.columnSteuersatzNr.DefaultValue = CType(0,Short)
            Me.columnEKNetto.DefaultValue = CType(0,Double)
            Me.columnKalkFaktor.DefaultValue = CType(1,Double)
            Me.columnVKNetto.DefaultValue = CType(0,Double)
            Me.columnVKNettoRab.DefaultValue = CType(0,Double)
            Me.columnVKNettoGesamt.DefaultValue = CType(0,Double)
            Me.columnVKBruttoGesamt.DefaultValue = CType(0,Double)
            Me.columnErtrag.DefaultValue = CType(0,Double)
            Me.columnStatus.DefaultValue = CType("normal",String)
            Me.columnStatus.MaxLength = 50
            Me.columnRabatt.DefaultValue = CType(0,Double)
            Me.columnKunde.DefaultValue = CType(0,Integer)
            Me.columnBildpfad.DefaultValue = CType("",String)
            Me.columnBildpfad.MaxLength = 255
            Me.columnVKNettoRabGesamt.DefaultValue = CType(0,Double)
            Me.columnEAN.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVorgangsPositionenRow() As VorgangsPositionenRow
            Return CType(Me.NewRow,VorgangsPositionenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VorgangsPositionenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VorgangsPositionenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VorgangsPositionenRowChangedEvent) Is Nothing) Then
                RaiseEvent VorgangsPositionenRowChanged(Me, New VorgangsPositionenRowChangeEvent(CType(e.Row,VorgangsPositionenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VorgangsPositionenRowChangingEvent) Is Nothing) Then
                RaiseEvent VorgangsPositionenRowChanging(Me, New VorgangsPositionenRowChangeEvent(CType(e.Row,VorgangsPositionenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VorgangsPositionenRowDeletedEvent) Is Nothing) Then
                RaiseEvent VorgangsPositionenRowDeleted(Me, New VorgangsPositionenRowChangeEvent(CType(e.Row,VorgangsPositionenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VorgangsPositionenRowDeletingEvent) Is Nothing) Then
                RaiseEvent VorgangsPositionenRowDeleting(Me, New VorgangsPositionenRowChangeEvent(CType(e.Row,VorgangsPositionenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVorgangsPositionenRow(ByVal row As VorgangsPositionenRow)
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
            attribute2.FixedValue = "VorgangsPositionenDataTable"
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
    Partial Public Class VorgaengeDataTable
        Inherits Global.System.Data.TypedTableBase(Of VorgaengeRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnVorgangsart As Global.System.Data.DataColumn
        
        Private columnVorgangsDatum As Global.System.Data.DataColumn
        
        Private columnOberbegriff As Global.System.Data.DataColumn
        
        Private columnKundenNr As Global.System.Data.DataColumn
        
        Private columnName1 As Global.System.Data.DataColumn
        
        Private columnName2 As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columngedruckt As Global.System.Data.DataColumn
        
        Private columnDruckDatum As Global.System.Data.DataColumn
        
        Private columnimRABuch As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnZBNr As Global.System.Data.DataColumn
        
        Private columnEKSumme As Global.System.Data.DataColumn
        
        Private columnVKSumme As Global.System.Data.DataColumn
        
        Private columnBruttoKalk As Global.System.Data.DataColumn
        
        Private columnRabatt As Global.System.Data.DataColumn
        
        Private columnSteuerSatzNr As Global.System.Data.DataColumn
        
        Private columnBenutzer As Global.System.Data.DataColumn
        
        Private columnVKSummeRab As Global.System.Data.DataColumn
        
        Private columnRO As Global.System.Data.DataColumn
        
        Private columnVortext As Global.System.Data.DataColumn
        
        Private columnEndtext As Global.System.Data.DataColumn
        
        Private columnSchriftartVT As Global.System.Data.DataColumn
        
        Private columnSchriftstilFettVT As Global.System.Data.DataColumn
        
        Private columnSchriftstilKursivVT As Global.System.Data.DataColumn
        
        Private columnUnterstrichenVT As Global.System.Data.DataColumn
        
        Private columnSchriftartET As Global.System.Data.DataColumn
        
        Private columnSchriftstilFettET As Global.System.Data.DataColumn
        
        Private columnSchriftstilKursivET As Global.System.Data.DataColumn
        
        Private columnUnterstrichenET As Global.System.Data.DataColumn
        
        Private columnSchriftgrösseVT As Global.System.Data.DataColumn
        
        Private columnFarbeVT As Global.System.Data.DataColumn
        
        Private columnSchriftgrösseET As Global.System.Data.DataColumn
        
        Private columnFarbeET As Global.System.Data.DataColumn
        
        Private columnHerkunftNr As Global.System.Data.DataColumn
        
        Private columnHerkunftArt As Global.System.Data.DataColumn
        
        Private columnVorgangsnummer As Global.System.Data.DataColumn
        
        Private columnGebucht As Global.System.Data.DataColumn
        
        Private columnabgeschlossen As Global.System.Data.DataColumn
        
        Private columnoffizielleVorgangsnummer As Global.System.Data.DataColumn
        
        Private columnSteuerbetrag As Global.System.Data.DataColumn
        
        Private columnBruttobetrag As Global.System.Data.DataColumn
        
        Private columnSteuerSatz As Global.System.Data.DataColumn
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnMail As Global.System.Data.DataColumn
        
        Private Shared columnDruckDatum_defaultValue As Date = Date.Parse("2000-01-01T00:00:00")
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vorgaenge"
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
        Public ReadOnly Property VorgangsartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgangsart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VorgangsDatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorgangsDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OberbegriffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOberbegriff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KundenNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKundenNr
            End Get
        End Property
    End Class
    
End Class
