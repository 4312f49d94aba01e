Partial Public Class SFDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AnsprechpartnerKunde")) Is Nothing) Then
                MyBase.Tables.Add(New AnsprechpartnerKundeDataTable(ds.Tables("AnsprechpartnerKunde")))
            End If
            If (Not (ds.Tables("Kunden")) Is Nothing) Then
                MyBase.Tables.Add(New KundenDataTable(ds.Tables("Kunden")))
            End If
            If (Not (ds.Tables("SperrKZ")) Is Nothing) Then
                MyBase.Tables.Add(New SperrKZDataTable(ds.Tables("SperrKZ")))
            End If
            If (Not (ds.Tables("SteuerSaetze")) Is Nothing) Then
                MyBase.Tables.Add(New SteuerSaetzeDataTable(ds.Tables("SteuerSaetze")))
            End If
            If (Not (ds.Tables("MEinheiten")) Is Nothing) Then
                MyBase.Tables.Add(New MEinheitenDataTable(ds.Tables("MEinheiten")))
            End If
            If (Not (ds.Tables("Zahlungsbedingungen")) Is Nothing) Then
                MyBase.Tables.Add(New ZahlungsbedingungenDataTable(ds.Tables("Zahlungsbedingungen")))
            End If
            If (Not (ds.Tables("Benutzer")) Is Nothing) Then
                MyBase.Tables.Add(New BenutzerDataTable(ds.Tables("Benutzer")))
            End If
            If (Not (ds.Tables("Firma")) Is Nothing) Then
                MyBase.Tables.Add(New FirmaDataTable(ds.Tables("Firma")))
            End If
            If (Not (ds.Tables("Artikel")) Is Nothing) Then
                MyBase.Tables.Add(New ArtikelDataTable(ds.Tables("Artikel")))
            End If
            If (Not (ds.Tables("Kundenartikel")) Is Nothing) Then
                MyBase.Tables.Add(New KundenartikelDataTable(ds.Tables("Kundenartikel")))
            End If
            If (Not (ds.Tables("VorgangsPositionen")) Is Nothing) Then
                MyBase.Tables.Add(New VorgangsPositionenDataTable(ds.Tables("VorgangsPositionen")))
            End If
            If (Not (ds.Tables("Vorgaenge")) Is Nothing) Then
                MyBase.Tables.Add(New VorgaengeDataTable(ds.Tables("Vorgaenge")))
            End If
            If (Not (ds.Tables("VorgPosTemp")) Is Nothing) Then
                MyBase.Tables.Add(New VorgPosTempDataTable(ds.Tables("VorgPosTemp")))
            End If
            If (Not (ds.Tables("Textbausteine")) Is Nothing) Then
                MyBase.Tables.Add(New TextbausteineDataTable(ds.Tables("Textbausteine")))
            End If
            If (Not (ds.Tables("NetLocks")) Is Nothing) Then
                MyBase.Tables.Add(New NetLocksDataTable(ds.Tables("NetLocks")))
            End If
            If (Not (ds.Tables("VorgTemp")) Is Nothing) Then
                MyBase.Tables.Add(New VorgTempDataTable(ds.Tables("VorgTemp")))
            End If
            If (Not (ds.Tables("Banken")) Is Nothing) Then
                MyBase.Tables.Add(New BankenDataTable(ds.Tables("Banken")))
            End If
            If (Not (ds.Tables("Links")) Is Nothing) Then
                MyBase.Tables.Add(New LinksDataTable(ds.Tables("Links")))
            End If
            If (Not (ds.Tables("PrintConfig")) Is Nothing) Then
                MyBase.Tables.Add(New PrintConfigDataTable(ds.Tables("PrintConfig")))
            End If
            If (Not (ds.Tables("Historie")) Is Nothing) Then
                MyBase.Tables.Add(New HistorieDataTable(ds.Tables("Historie")))
            End If
            If (Not (ds.Tables("ActiveUser")) Is Nothing) Then
                MyBase.Tables.Add(New ActiveUserDataTable(ds.Tables("ActiveUser")))
            End If
            If (Not (ds.Tables("Buchungen")) Is Nothing) Then
                MyBase.Tables.Add(New BuchungenDataTable(ds.Tables("Buchungen")))
            End If
            If (Not (ds.Tables("Zahlarten")) Is Nothing) Then
                MyBase.Tables.Add(New ZahlartenDataTable(ds.Tables("Zahlarten")))
            End If
            If (Not (ds.Tables("Backups")) Is Nothing) Then
                MyBase.Tables.Add(New BackupsDataTable(ds.Tables("Backups")))
            End If
            If (Not (ds.Tables("Abschläge")) Is Nothing) Then
                MyBase.Tables.Add(New AbschlägeDataTable(ds.Tables("Abschläge")))
            End If
            If (Not (ds.Tables("DokArchiv")) Is Nothing) Then
                MyBase.Tables.Add(New DokArchivDataTable(ds.Tables("DokArchiv")))
            End If
            If (Not (ds.Tables("DokArten")) Is Nothing) Then
                MyBase.Tables.Add(New DokArtenDataTable(ds.Tables("DokArten")))
            End If
            If (Not (ds.Tables("Mail")) Is Nothing) Then
                MyBase.Tables.Add(New MailDataTable(ds.Tables("Mail")))
            End If
            If (Not (ds.Tables("SMTPServer")) Is Nothing) Then
                MyBase.Tables.Add(New SMTPServerDataTable(ds.Tables("SMTPServer")))
            End If
            If (Not (ds.Tables("MailJournal")) Is Nothing) Then
                MyBase.Tables.Add(New MailJournalDataTable(ds.Tables("MailJournal")))
            End If
            If (Not (ds.Tables("Lieferanten")) Is Nothing) Then
                MyBase.Tables.Add(New LieferantenDataTable(ds.Tables("Lieferanten")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnsprechpartnerKunde = CType(MyBase.Tables("AnsprechpartnerKunde"),AnsprechpartnerKundeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnsprechpartnerKunde) Is Nothing) Then
                Me.tableAnsprechpartnerKunde.InitVars
            End If
        End If
        Me.tableKunden = CType(MyBase.Tables("Kunden"),KundenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKunden) Is Nothing) Then
                Me.tableKunden.InitVars
            End If
        End If
        Me.tableSperrKZ = CType(MyBase.Tables("SperrKZ"),SperrKZDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSperrKZ) Is Nothing) Then
                Me.tableSperrKZ.InitVars
            End If
        End If
        Me.tableSteuerSaetze = CType(MyBase.Tables("SteuerSaetze"),SteuerSaetzeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSteuerSaetze) Is Nothing) Then
                Me.tableSteuerSaetze.InitVars
            End If
        End If
        Me.tableMEinheiten = CType(MyBase.Tables("MEinheiten"),MEinheitenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMEinheiten) Is Nothing) Then
                Me.tableMEinheiten.InitVars
            End If
        End If
        Me.tableZahlungsbedingungen = CType(MyBase.Tables("Zahlungsbedingungen"),ZahlungsbedingungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZahlungsbedingungen) Is Nothing) Then
                Me.tableZahlungsbedingungen.InitVars
            End If
        End If
        Me.tableBenutzer = CType(MyBase.Tables("Benutzer"),BenutzerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBenutzer) Is Nothing) Then
                Me.tableBenutzer.InitVars
            End If
        End If
        Me.tableFirma = CType(MyBase.Tables("Firma"),FirmaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFirma) Is Nothing) Then
                Me.tableFirma.InitVars
            End If
        End If
        Me.tableArtikel = CType(MyBase.Tables("Artikel"),ArtikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArtikel) Is Nothing) Then
                Me.tableArtikel.InitVars
            End If
        End If
        Me.tableKundenartikel = CType(MyBase.Tables("Kundenartikel"),KundenartikelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKundenartikel) Is Nothing) Then
                Me.tableKundenartikel.InitVars
            End If
        End If
        Me.tableVorgangsPositionen = CType(MyBase.Tables("VorgangsPositionen"),VorgangsPositionenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVorgangsPositionen) Is Nothing) Then
                Me.tableVorgangsPositionen.InitVars
            End If
        End If
        Me.tableVorgaenge = CType(MyBase.Tables("Vorgaenge"),VorgaengeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVorgaenge) Is Nothing) Then
                Me.tableVorgaenge.InitVars
            End If
        End If
        Me.tableVorgPosTemp = CType(MyBase.Tables("VorgPosTemp"),VorgPosTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVorgPosTemp) Is Nothing) Then
                Me.tableVorgPosTemp.InitVars
            End If
        End If
        Me.tableTextbausteine = CType(MyBase.Tables("Textbausteine"),TextbausteineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTextbausteine) Is Nothing) Then
                Me.tableTextbausteine.InitVars
            End If
        End If
        Me.tableNetLocks = CType(MyBase.Tables("NetLocks"),NetLocksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNetLocks) Is Nothing) Then
                Me.tableNetLocks.InitVars
            End If
        End If
        Me.tableVorgTemp = CType(MyBase.Tables("VorgTemp"),VorgTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVorgTemp) Is Nothing) Then
                Me.tableVorgTemp.InitVars
            End If
        End If
        Me.tableBanken = CType(MyBase.Tables("Banken"),BankenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBanken) Is Nothing) Then
                Me.tableBanken.InitVars
            End If
        End If
        Me.tableLinks = CType(MyBase.Tables("Links"),LinksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLinks) Is Nothing) Then
                Me.tableLinks.InitVars
            End If
        End If
        Me.tablePrintConfig = CType(MyBase.Tables("PrintConfig"),PrintConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrintConfig) Is Nothing) Then
                Me.tablePrintConfig.InitVars
            End If
        End If
        Me.tableHistorie = CType(MyBase.Tables("Historie"),HistorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistorie) Is Nothing) Then
                Me.tableHistorie.InitVars
            End If
        End If
        Me.tableActiveUser = CType(MyBase.Tables("ActiveUser"),ActiveUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActiveUser) Is Nothing) Then
                Me.tableActiveUser.InitVars
            End If
        End If
        Me.tableBuchungen = CType(MyBase.Tables("Buchungen"),BuchungenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBuchungen) Is Nothing) Then
                Me.tableBuchungen.InitVars
            End If
        End If
        Me.tableZahlarten = CType(MyBase.Tables("Zahlarten"),ZahlartenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZahlarten) Is Nothing) Then
                Me.tableZahlarten.InitVars
            End If
        End If
        Me.tableBackups = CType(MyBase.Tables("Backups"),BackupsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBackups) Is Nothing) Then
                Me.tableBackups.InitVars
            End If
        End If
        Me.tableAbschläge = CType(MyBase.Tables("Abschläge"),AbschlägeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAbschläge) Is Nothing) Then
                Me.tableAbschläge.InitVars
            End If
        End If
        Me.tableDokArchiv = CType(MyBase.Tables("DokArchiv"),DokArchivDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDokArchiv) Is Nothing) Then
                Me.tableDokArchiv.InitVars
            End If
        End If
        Me.tableDokArten = CType(MyBase.Tables("DokArten"),DokArtenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDokArten) Is Nothing) Then
                Me.tableDokArten.InitVars
            End If
        End If
        Me.tableMail = CType(MyBase.Tables("Mail"),MailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMail) Is Nothing) Then
                Me.tableMail.InitVars
            End If
        End If
        Me.tableSMTPServer = CType(MyBase.Tables("SMTPServer"),SMTPServerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSMTPServer) Is Nothing) Then
                Me.tableSMTPServer.InitVars
            End If
        End If
        Me.tableMailJournal = CType(MyBase.Tables("MailJournal"),MailJournalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailJournal) Is Nothing) Then
                Me.tableMailJournal.InitVars
            End If
        End If
        Me.tableLieferanten = CType(MyBase.Tables("Lieferanten"),LieferantenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLieferanten) Is Nothing) Then
                Me.tableLieferanten.InitVars
            End If
        End If
        Me.relationBuchungen_Abschläge = Me.Relations("Buchungen_Abschläge")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SFDataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SFDataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnsprechpartnerKunde = New AnsprechpartnerKundeDataTable()
        MyBase.Tables.Add(Me.tableAnsprechpartnerKunde)
        Me.tableKunden = New KundenDataTable()
        MyBase.Tables.Add(Me.tableKunden)
        Me.tableSperrKZ = New SperrKZDataTable()
        MyBase.Tables.Add(Me.tableSperrKZ)
        Me.tableSteuerSaetze = New SteuerSaetzeDataTable()
        MyBase.Tables.Add(Me.tableSteuerSaetze)
        Me.tableMEinheiten = New MEinheitenDataTable()
        MyBase.Tables.Add(Me.tableMEinheiten)
        Me.tableZahlungsbedingungen = New ZahlungsbedingungenDataTable()
        MyBase.Tables.Add(Me.tableZahlungsbedingungen)
        Me.tableBenutzer = New BenutzerDataTable()
        MyBase.Tables.Add(Me.tableBenutzer)
        Me.tableFirma = New FirmaDataTable()
        MyBase.Tables.Add(Me.tableFirma)
        Me.tableArtikel = New ArtikelDataTable()
        MyBase.Tables.Add(Me.tableArtikel)
        Me.tableKundenartikel = New KundenartikelDataTable()
        MyBase.Tables.Add(Me.tableKundenartikel)
        Me.tableVorgangsPositionen = New VorgangsPositionenDataTable()
        MyBase.Tables.Add(Me.tableVorgangsPositionen)
        Me.tableVorgaenge = New VorgaengeDataTable()
        MyBase.Tables.Add(Me.tableVorgaenge)
        Me.tableVorgPosTemp = New VorgPosTempDataTable()
        MyBase.Tables.Add(Me.tableVorgPosTemp)
        Me.tableTextbausteine = New TextbausteineDataTable()
        MyBase.Tables.Add(Me.tableTextbausteine)
        Me.tableNetLocks = New NetLocksDataTable()
        MyBase.Tables.Add(Me.tableNetLocks)
        Me.tableVorgTemp = New VorgTempDataTable()
        MyBase.Tables.Add(Me.tableVorgTemp)
        Me.tableBanken = New BankenDataTable()
        MyBase.Tables.Add(Me.tableBanken)
        Me.tableLinks = New LinksDataTable()
        MyBase.Tables.Add(Me.tableLinks)
        Me.tablePrintConfig = New PrintConfigDataTable()
        MyBase.Tables.Add(Me.tablePrintConfig)
        Me.tableHistorie = New HistorieDataTable()
        MyBase.Tables.Add(Me.tableHistorie)
        Me.tableActiveUser = New ActiveUserDataTable()
        MyBase.Tables.Add(Me.tableActiveUser)
        Me.tableBuchungen = New BuchungenDataTable()
        MyBase.Tables.Add(Me.tableBuchungen)
        Me.tableZahlarten = New ZahlartenDataTable()
        MyBase.Tables.Add(Me.tableZahlarten)
        Me.tableBackups = New BackupsDataTable()
        MyBase.Tables.Add(Me.tableBackups)
        Me.tableAbschläge = New AbschlägeDataTable()
        MyBase.Tables.Add(Me.tableAbschläge)
        Me.tableDokArchiv = New DokArchivDataTable()
        MyBase.Tables.Add(Me.tableDokArchiv)
        Me.tableDokArten = New DokArtenDataTable()
        MyBase.Tables.Add(Me.tableDokArten)
        Me.tableMail = New MailDataTable()
        MyBase.Tables.Add(Me.tableMail)
        Me.tableSMTPServer = New SMTPServerDataTable()
        MyBase.Tables.Add(Me.tableSMTPServer)
        Me.tableMailJournal = New MailJournalDataTable()
        MyBase.Tables.Add(Me.tableMailJournal)
        Me.tableLieferanten = New LieferantenDataTable()
        MyBase.Tables.Add(Me.tableLieferanten)
        Me.relationBuchungen_Abschläge = New Global.System.Data.DataRelation("Buchungen_Abschläge", New Global.System.Data.DataColumn() {Me.tableBuchungen.KundenNrColumn, Me.tableBuchungen.offizielleVorgangsnummerColumn}, New Global.System.Data.DataColumn() {Me.tableAbschläge.KundenNrColumn, Me.tableAbschläge.offizielleVorgangsnummerColumn}, False)
        Me.Relations.Add(Me.relationBuchungen_Abschläge)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnsprechpartnerKunde() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKunden() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSperrKZ() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSteuerSaetze() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMEinheiten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZahlungsbedingungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBenutzer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFirma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArtikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKundenartikel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVorgangsPositionen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVorgaenge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVorgPosTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTextbausteine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNetLocks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVorgTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBanken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLinks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrintConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHistorie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeActiveUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBuchungen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZahlarten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBackups() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAbschläge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDokArchiv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDokArten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSMTPServer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMailJournal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLieferanten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
