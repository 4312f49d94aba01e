Option Strict Off
Option Explicit On

Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LieferantenDataTable
        Inherits Global.System.Data.TypedTableBase(Of LieferantenRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LieferantenRowChanged As LieferantenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LieferantenRowDeleting As LieferantenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LieferantenRowDeleted As LieferantenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLieferantenRow(ByVal row As LieferantenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLieferantenRow( _
                    ByVal LNr As Integer,  _
                    ByVal Oberbegriff As String,  _
                    ByVal Name1 As String,  _
                    ByVal Name2 As String,  _
                    ByVal Anrede As String,  _
                    ByVal Strasse As String,  _
                    ByVal LKZ As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal PLZPostfach As String,  _
                    ByVal Postfach As String,  _
                    ByVal Tel1 As String,  _
                    ByVal Tel2 As String,  _
                    ByVal Funk As String,  _
                    ByVal Fax As String,  _
                    ByVal Mail As String,  _
                    ByVal Web As String,  _
                    ByVal UstId As String,  _
                    ByVal Bruttoerfassung As Boolean,  _
                    ByVal StandardZBNr As Short,  _
                    ByVal SteuersatzNr As Short,  _
                    ByVal Rabatt As Double,  _
                    ByVal eigenKnr As Integer,  _
                    ByVal Web1Name As String,  _
                    ByVal Web1Domain As String,  _
                    ByVal web1User As String,  _
                    ByVal Web1PW As String,  _
                    ByVal Web2Name As String,  _
                    ByVal Web2Domain As String,  _
                    ByVal web2User As String,  _
                    ByVal Web2PW As String,  _
                    ByVal Web3Name As String,  _
                    ByVal Web3Domain As String,  _
                    ByVal web3User As String,  _
                    ByVal Web3PW As String) As LieferantenRow
            Dim rowLieferantenRow As LieferantenRow = CType(Me.NewRow,LieferantenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LNr, Oberbegriff, Name1, Name2, Anrede, Strasse, LKZ, PLZ, Ort, PLZPostfach, Postfach, Tel1, Tel2, Funk, Fax, Mail, Web, UstId, Bruttoerfassung, StandardZBNr, SteuersatzNr, Rabatt, eigenKnr, Web1Name, Web1Domain, web1User, Web1PW, Web2Name, Web2Domain, web2User, Web2PW, Web3Name, Web3Domain, web3User, Web3PW}
            rowLieferantenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLieferantenRow)
            Return rowLieferantenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As LieferantenRow
            Return CType(Me.Rows.Find(New Object() {ID}),LieferantenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LieferantenDataTable = CType(MyBase.Clone,LieferantenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LieferantenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLNr = MyBase.Columns("LNr")
            Me.columnOberbegriff = MyBase.Columns("Oberbegriff")
            Me.columnName1 = MyBase.Columns("Name1")
            Me.columnName2 = MyBase.Columns("Name2")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnLKZ = MyBase.Columns("LKZ")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnPLZPostfach = MyBase.Columns("PLZPostfach")
            Me.columnPostfach = MyBase.Columns("Postfach")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnFunk = MyBase.Columns("Funk")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnUstId = MyBase.Columns("UstId")
            Me.columnBruttoerfassung = MyBase.Columns("Bruttoerfassung")
            Me.columnStandardZBNr = MyBase.Columns("StandardZBNr")
            Me.columnSteuersatzNr = MyBase.Columns("SteuersatzNr")
            Me.columnRabatt = MyBase.Columns("Rabatt")
            Me.columneigenKnr = MyBase.Columns("eigenKnr")
            Me.columnWeb1Name = MyBase.Columns("Web1Name")
            Me.columnWeb1Domain = MyBase.Columns("Web1Domain")
            Me.columnweb1User = MyBase.Columns("web1User")
            Me.columnWeb1PW = MyBase.Columns("Web1PW")
            Me.columnWeb2Name = MyBase.Columns("Web2Name")
            Me.columnWeb2Domain = MyBase.Columns("Web2Domain")
            Me.columnweb2User = MyBase.Columns("web2User")
            Me.columnWeb2PW = MyBase.Columns("Web2PW")
            Me.columnWeb3Name = MyBase.Columns("Web3Name")
            Me.columnWeb3Domain = MyBase.Columns("Web3Domain")
            Me.columnweb3User = MyBase.Columns("web3User")
            Me.columnWeb3PW = MyBase.Columns("Web3PW")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLNr = New Global.System.Data.DataColumn("LNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNr)
            Me.columnOberbegriff = New Global.System.Data.DataColumn("Oberbegriff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOberbegriff)
            Me.columnName1 = New Global.System.Data.DataColumn("Name1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName1)
            Me.columnName2 = New Global.System.Data.DataColumn("Name2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName2)
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnLKZ = New Global.System.Data.DataColumn("LKZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLKZ)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnPLZPostfach = New Global.System.Data.DataColumn("PLZPostfach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZPostfach)
            Me.columnPostfach = New Global.System.Data.DataColumn("Postfach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostfach)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnFunk = New Global.System.Data.DataColumn("Funk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunk)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnUstId = New Global.System.Data.DataColumn("UstId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUstId)
            Me.columnBruttoerfassung = New Global.System.Data.DataColumn("Bruttoerfassung", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBruttoerfassung)
            Me.columnStandardZBNr = New Global.System.Data.DataColumn("StandardZBNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardZBNr)
            Me.columnSteuersatzNr = New Global.System.Data.DataColumn("SteuersatzNr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuersatzNr)
            Me.columnRabatt = New Global.System.Data.DataColumn("Rabatt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabatt)
            Me.columneigenKnr = New Global.System.Data.DataColumn("eigenKnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneigenKnr)
            Me.columnWeb1Name = New Global.System.Data.DataColumn("Web1Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb1Name)
            Me.columnWeb1Domain = New Global.System.Data.DataColumn("Web1Domain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb1Domain)
            Me.columnweb1User = New Global.System.Data.DataColumn("web1User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb1User)
            Me.columnWeb1PW = New Global.System.Data.DataColumn("Web1PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb1PW)
            Me.columnWeb2Name = New Global.System.Data.DataColumn("Web2Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb2Name)
            Me.columnWeb2Domain = New Global.System.Data.DataColumn("Web2Domain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb2Domain)
            Me.columnweb2User = New Global.System.Data.DataColumn("web2User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb2User)
            Me.columnWeb2PW = New Global.System.Data.DataColumn("Web2PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb2PW)
            Me.columnWeb3Name = New Global.System.Data.DataColumn("Web3Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb3Name)
            Me.columnWeb3Domain = New Global.System.Data.DataColumn("Web3Domain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb3Domain)
            Me.columnweb3User = New Global.System.Data.DataColumn("web3User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnweb3User)
            Me.columnWeb3PW = New Global.System.Data.DataColumn("Web3PW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb3PW)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOberbegriff.MaxLength = 50
            Me.columnName1.MaxLength = 50
            Me.columnName2.MaxLength = 50
            Me.columnAnrede.MaxLength = 50
            Me.columnStrasse.MaxLength = 50
            Me.columnLKZ.MaxLength = 50
            Me.columnPLZ.MaxLength = 50
            Me.columnOrt.MaxLength = 50
            Me.columnPLZPostfach.MaxLength = 50
            Me.columnPostfach.MaxLength = 50
            Me.columnTel1.MaxLength = 50
            Me.columnTel2.MaxLength = 50
            Me.columnFunk.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnMail.MaxLength = 50
            Me.columnWeb.MaxLength = 50
            Me.columnUstId.MaxLength = 50
            Me.columnStandardZBNr.DefaultValue = CType(0,Short)
            Me.columnSteuersatzNr.DefaultValue = CType(0,Short)
            Me.columnWeb1Name.MaxLength = 255
            Me.columnWeb1Domain.MaxLength = 255
            Me.columnweb1User.MaxLength = 255
            Me.columnWeb1PW.MaxLength = 255
            Me.columnWeb2Name.MaxLength = 255
            Me.columnWeb2Domain.MaxLength = 255
            Me.columnweb2User.MaxLength = 255
            Me.columnWeb2PW.MaxLength = 255
            Me.columnWeb3Name.MaxLength = 255
            Me.columnWeb3Domain.MaxLength = 255
            Me.columnweb3User.MaxLength = 255
            Me.columnWeb3PW.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLieferantenRow() As LieferantenRow
            Return CType(Me.NewRow,LieferantenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LieferantenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LieferantenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LieferantenRowChanged(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LieferantenRowChanging(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LieferantenRowDeleted(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LieferantenRowDeleting(Me, New LieferantenRowChangeEvent(CType(e.Row,LieferantenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLieferantenRow(ByVal row As LieferantenRow)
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
            attribute2.FixedValue = "LieferantenDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnsprechpartnerKundeRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnsprechpartnerKunde As AnsprechpartnerKundeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnsprechpartnerKunde = CType(Me.Table,AnsprechpartnerKundeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAnsprechpartnerKunde.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Oberbegriff() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.OberbegriffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Oberbegriff in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.OberbegriffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.Name1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name1 in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.Name1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.Name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name2 in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.Name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Anrede() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.AnredeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anrede in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.AnredeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.LKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LKZ in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.LKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.PLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLZ in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.PLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ort() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnsprechpartnerKunde.OrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Ort in Tabelle AnsprechpartnerKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnsprechpartnerKunde.OrtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
