Option Strict Off
Option Explicit On

Namespace SFDataDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _abschlägeTableAdapter As AbschlägeTableAdapter
        
        Private _activeUserTableAdapter As ActiveUserTableAdapter
        
        Private _ansprechpartnerKundeTableAdapter As AnsprechpartnerKundeTableAdapter
        
        Private _artikelTableAdapter As ArtikelTableAdapter
        
        Private _backupsTableAdapter As BackupsTableAdapter
        
        Private _bankenTableAdapter As BankenTableAdapter
        
        Private _benutzerTableAdapter As BenutzerTableAdapter
        
        Private _buchungenTableAdapter As BuchungenTableAdapter
        
        Private _dokArchivTableAdapter As DokArchivTableAdapter
        
        Private _dokArtenTableAdapter As DokArtenTableAdapter
        
        Private _firmaTableAdapter As FirmaTableAdapter
        
        Private _historieTableAdapter As HistorieTableAdapter
        
        Private _kundenartikelTableAdapter As KundenartikelTableAdapter
        
        Private _kundenTableAdapter As KundenTableAdapter
        
        Private _lieferantenTableAdapter As LieferantenTableAdapter
        
        Private _linksTableAdapter As LinksTableAdapter
        
        Private _mailJournalTableAdapter As MailJournalTableAdapter
        
        Private _mailTableAdapter As MailTableAdapter
        
        Private _mEinheitenTableAdapter As MEinheitenTableAdapter
        
        Private _netLocksTableAdapter As NetLocksTableAdapter
        
        Private _printConfigTableAdapter As PrintConfigTableAdapter
        
        Private _sMTPServerTableAdapter As SMTPServerTableAdapter
        
        Private _sperrKZTableAdapter As SperrKZTableAdapter
        
        Private _steuerSaetzeTableAdapter As SteuerSaetzeTableAdapter
        
        Private _textbausteineTableAdapter As TextbausteineTableAdapter
        
        Private _vorgaengeTableAdapter As VorgaengeTableAdapter
        
        Private _vorgangsPositionenTableAdapter As VorgangsPositionenTableAdapter
        
        Private _vorgPosTempTableAdapter As VorgPosTempTableAdapter
        
        Private _vorgTempTableAdapter As VorgTempTableAdapter
        
        Private _zahlartenTableAdapter As ZahlartenTableAdapter
        
        Private _zahlungsbedingungenTableAdapter As ZahlungsbedingungenTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbschlägeTableAdapter() As AbschlägeTableAdapter
            Get
                Return Me._abschlägeTableAdapter
            End Get
            Set
                Me._abschlägeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActiveUserTableAdapter() As ActiveUserTableAdapter
            Get
                Return Me._activeUserTableAdapter
            End Get
            Set
                Me._activeUserTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnsprechpartnerKundeTableAdapter() As AnsprechpartnerKundeTableAdapter
            Get
                Return Me._ansprechpartnerKundeTableAdapter
            End Get
            Set
                Me._ansprechpartnerKundeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArtikelTableAdapter() As ArtikelTableAdapter
            Get
                Return Me._artikelTableAdapter
            End Get
            Set
                Me._artikelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupsTableAdapter() As BackupsTableAdapter
            Get
                Return Me._backupsTableAdapter
            End Get
            Set
                Me._backupsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BankenTableAdapter() As BankenTableAdapter
            Get
                Return Me._bankenTableAdapter
            End Get
            Set
                Me._bankenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BenutzerTableAdapter() As BenutzerTableAdapter
            Get
                Return Me._benutzerTableAdapter
            End Get
            Set
                Me._benutzerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BuchungenTableAdapter() As BuchungenTableAdapter
            Get
                Return Me._buchungenTableAdapter
            End Get
            Set
                Me._buchungenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokArchivTableAdapter() As DokArchivTableAdapter
            Get
                Return Me._dokArchivTableAdapter
            End Get
            Set
                Me._dokArchivTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DokArtenTableAdapter() As DokArtenTableAdapter
            Get
                Return Me._dokArtenTableAdapter
            End Get
            Set
                Me._dokArtenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirmaTableAdapter() As FirmaTableAdapter
            Get
                Return Me._firmaTableAdapter
            End Get
            Set
                Me._firmaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HistorieTableAdapter() As HistorieTableAdapter
            Get
                Return Me._historieTableAdapter
            End Get
            Set
                Me._historieTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KundenartikelTableAdapter() As KundenartikelTableAdapter
            Get
                Return Me._kundenartikelTableAdapter
            End Get
            Set
                Me._kundenartikelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KundenTableAdapter() As KundenTableAdapter
            Get
                Return Me._kundenTableAdapter
            End Get
            Set
                Me._kundenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LieferantenTableAdapter() As LieferantenTableAdapter
            Get
                Return Me._lieferantenTableAdapter
            End Get
            Set
                Me._lieferantenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LinksTableAdapter() As LinksTableAdapter
            Get
                Return Me._linksTableAdapter
            End Get
            Set
                Me._linksTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailJournalTableAdapter() As MailJournalTableAdapter
            Get
                Return Me._mailJournalTableAdapter
            End Get
            Set
                Me._mailJournalTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MailTableAdapter() As MailTableAdapter
            Get
                Return Me._mailTableAdapter
            End Get
            Set
                Me._mailTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MEinheitenTableAdapter() As MEinheitenTableAdapter
            Get
                Return Me._mEinheitenTableAdapter
            End Get
            Set
                Me._mEinheitenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NetLocksTableAdapter() As NetLocksTableAdapter
            Get
                Return Me._netLocksTableAdapter
            End Get
            Set
                Me._netLocksTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrintConfigTableAdapter() As PrintConfigTableAdapter
            Get
                Return Me._printConfigTableAdapter
            End Get
            Set
                Me._printConfigTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMTPServerTableAdapter() As SMTPServerTableAdapter
            Get
                Return Me._sMTPServerTableAdapter
            End Get
            Set
                Me._sMTPServerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SperrKZTableAdapter() As SperrKZTableAdapter
            Get
                Return Me._sperrKZTableAdapter
            End Get
            Set
                Me._sperrKZTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerSaetzeTableAdapter() As SteuerSaetzeTableAdapter
            Get
                Return Me._steuerSaetzeTableAdapter
            End Get
            Set
                Me._steuerSaetzeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TextbausteineTableAdapter() As TextbausteineTableAdapter
            Get
                Return Me._textbausteineTableAdapter
            End Get
            Set
                Me._textbausteineTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VorgaengeTableAdapter() As VorgaengeTableAdapter
            Get
                Return Me._vorgaengeTableAdapter
            End Get
            Set
                Me._vorgaengeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VorgangsPositionenTableAdapter() As VorgangsPositionenTableAdapter
            Get
                Return Me._vorgangsPositionenTableAdapter
            End Get
            Set
                Me._vorgangsPositionenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VorgPosTempTableAdapter() As VorgPosTempTableAdapter
            Get
                Return Me._vorgPosTempTableAdapter
            End Get
            Set
                Me._vorgPosTempTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VorgTempTableAdapter() As VorgTempTableAdapter
            Get
                Return Me._vorgTempTableAdapter
            End Get
            Set
                Me._vorgTempTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZahlartenTableAdapter() As ZahlartenTableAdapter
            Get
                Return Me._zahlartenTableAdapter
            End Get
            Set
                Me._zahlartenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZahlungsbedingungenTableAdapter() As ZahlungsbedingungenTableAdapter
            Get
                Return Me._zahlungsbedingungenTableAdapter
            End Get
            Set
                Me._zahlungsbedingungenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._abschlägeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._abschlägeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._abschlägeTableAdapter.Connection
                End If
                If ((Not (Me._activeUserTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._activeUserTableAdapter.Connection) Is Nothing)) Then
                    Return Me._activeUserTableAdapter.Connection
                End If
                If ((Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ansprechpartnerKundeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ansprechpartnerKundeTableAdapter.Connection
                End If
                If ((Not (Me._artikelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._artikelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._artikelTableAdapter.Connection
                End If
                If ((Not (Me._backupsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._backupsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._backupsTableAdapter.Connection
                End If
                If ((Not (Me._bankenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._bankenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._bankenTableAdapter.Connection
                End If
                If ((Not (Me._benutzerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._benutzerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._benutzerTableAdapter.Connection
                End If
                If ((Not (Me._buchungenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._buchungenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._buchungenTableAdapter.Connection
                End If
                If ((Not (Me._dokArchivTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dokArchivTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dokArchivTableAdapter.Connection
                End If
                If ((Not (Me._dokArtenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dokArtenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dokArtenTableAdapter.Connection
                End If
                If ((Not (Me._firmaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._firmaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._firmaTableAdapter.Connection
                End If
                If ((Not (Me._historieTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._historieTableAdapter.Connection) Is Nothing)) Then
                    Return Me._historieTableAdapter.Connection
                End If
                If ((Not (Me._kundenartikelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kundenartikelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kundenartikelTableAdapter.Connection
                End If
                If ((Not (Me._kundenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._kundenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._kundenTableAdapter.Connection
                End If
                If ((Not (Me._lieferantenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lieferantenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lieferantenTableAdapter.Connection
                End If
                If ((Not (Me._linksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._linksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._linksTableAdapter.Connection
                End If
                If ((Not (Me._mailJournalTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mailJournalTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mailJournalTableAdapter.Connection
                End If
                If ((Not (Me._mailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mailTableAdapter.Connection
                End If
                If ((Not (Me._mEinheitenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mEinheitenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mEinheitenTableAdapter.Connection
                End If
                If ((Not (Me._netLocksTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._netLocksTableAdapter.Connection) Is Nothing)) Then
                    Return Me._netLocksTableAdapter.Connection
                End If
                If ((Not (Me._printConfigTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._printConfigTableAdapter.Connection) Is Nothing)) Then
                    Return Me._printConfigTableAdapter.Connection
                End If
                If ((Not (Me._sMTPServerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sMTPServerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sMTPServerTableAdapter.Connection
                End If
                If ((Not (Me._sperrKZTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sperrKZTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sperrKZTableAdapter.Connection
                End If
                If ((Not (Me._steuerSaetzeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._steuerSaetzeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._steuerSaetzeTableAdapter.Connection
                End If
                If ((Not (Me._textbausteineTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._textbausteineTableAdapter.Connection) Is Nothing)) Then
                    Return Me._textbausteineTableAdapter.Connection
                End If
                If ((Not (Me._vorgaengeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vorgaengeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vorgaengeTableAdapter.Connection
                End If
                If ((Not (Me._vorgangsPositionenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vorgangsPositionenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vorgangsPositionenTableAdapter.Connection
                End If
                If ((Not (Me._vorgPosTempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vorgPosTempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vorgPosTempTableAdapter.Connection
                End If
                If ((Not (Me._vorgTempTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vorgTempTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vorgTempTableAdapter.Connection
                End If
                If ((Not (Me._zahlartenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zahlartenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zahlartenTableAdapter.Connection
                End If
                If ((Not (Me._zahlungsbedingungenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zahlungsbedingungenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zahlungsbedingungenTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As SFDataDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._buchungenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Buchungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._buchungenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._abschlägeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Abschläge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._abschlägeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._activeUserTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.ActiveUser.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._activeUserTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AnsprechpartnerKunde.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ansprechpartnerKundeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._artikelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Artikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._artikelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._backupsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Backups.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._backupsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._bankenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Banken.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._bankenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Benutzer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._benutzerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dokArchivTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DokArchiv.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dokArchivTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dokArtenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DokArten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dokArtenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._firmaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Firma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._firmaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._historieTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Historie.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._historieTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kundenartikelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Kundenartikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kundenartikelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._kundenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Kunden.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._kundenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lieferantenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Lieferanten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lieferantenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._linksTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Links.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._linksTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mailJournalTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MailJournal.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mailJournalTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mailTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Mail.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mailTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mEinheitenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MEinheiten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mEinheitenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._netLocksTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.NetLocks.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._netLocksTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._printConfigTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PrintConfig.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._printConfigTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sMTPServerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SMTPServer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sMTPServerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sperrKZTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SperrKZ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sperrKZTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._steuerSaetzeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SteuerSaetze.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._steuerSaetzeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._textbausteineTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Textbausteine.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._textbausteineTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vorgaengeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Vorgaenge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vorgaengeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vorgangsPositionenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VorgangsPositionen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vorgangsPositionenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vorgPosTempTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VorgPosTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vorgPosTempTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._vorgTempTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.VorgTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._vorgTempTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._zahlartenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Zahlarten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._zahlartenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._zahlungsbedingungenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Zahlungsbedingungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._zahlungsbedingungenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As SFDataDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._buchungenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Buchungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._buchungenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._abschlägeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Abschläge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._abschlägeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._activeUserTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.ActiveUser.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._activeUserTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.AnsprechpartnerKunde.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ansprechpartnerKundeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._artikelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Artikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._artikelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._backupsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Backups.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._backupsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._bankenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Banken.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._bankenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Benutzer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._benutzerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dokArchivTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DokArchiv.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dokArchivTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dokArtenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DokArten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dokArtenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._firmaTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Firma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._firmaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._historieTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Historie.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._historieTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kundenartikelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Kundenartikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kundenartikelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._kundenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Kunden.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._kundenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lieferantenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Lieferanten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lieferantenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._linksTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Links.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._linksTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mailJournalTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MailJournal.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mailJournalTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mailTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Mail.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mailTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mEinheitenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MEinheiten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mEinheitenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._netLocksTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.NetLocks.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._netLocksTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._printConfigTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PrintConfig.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._printConfigTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sMTPServerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SMTPServer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sMTPServerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sperrKZTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SperrKZ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sperrKZTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._steuerSaetzeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SteuerSaetze.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._steuerSaetzeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._textbausteineTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Textbausteine.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._textbausteineTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._vorgaengeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Vorgaenge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._vorgaengeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._vorgangsPositionenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.VorgangsPositionen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._vorgangsPositionenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._vorgPosTempTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.VorgPosTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._vorgPosTempTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._vorgTempTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.VorgTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._vorgTempTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._zahlartenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Zahlarten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._zahlartenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._zahlungsbedingungenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Zahlungsbedingungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._zahlungsbedingungenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As SFDataDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._zahlungsbedingungenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Zahlungsbedingungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._zahlungsbedingungenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._zahlartenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Zahlarten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._zahlartenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vorgTempTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.VorgTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vorgTempTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vorgPosTempTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.VorgPosTemp.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vorgPosTempTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vorgangsPositionenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.VorgangsPositionen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vorgangsPositionenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._vorgaengeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Vorgaenge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._vorgaengeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._textbausteineTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Textbausteine.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._textbausteineTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._steuerSaetzeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SteuerSaetze.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._steuerSaetzeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sperrKZTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SperrKZ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sperrKZTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sMTPServerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SMTPServer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sMTPServerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._printConfigTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PrintConfig.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._printConfigTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._netLocksTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.NetLocks.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._netLocksTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mEinheitenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MEinheiten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mEinheitenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mailTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Mail.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mailTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mailJournalTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MailJournal.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mailJournalTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._linksTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Links.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._linksTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._lieferantenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Lieferanten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lieferantenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._kundenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Kunden.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kundenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._kundenartikelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Kundenartikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._kundenartikelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._historieTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Historie.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._historieTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._firmaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Firma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._firmaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dokArtenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DokArten.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dokArtenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dokArchivTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DokArchiv.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dokArchivTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Benutzer.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._benutzerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._bankenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Banken.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._bankenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._backupsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Backups.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._backupsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._artikelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Artikel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._artikelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.AnsprechpartnerKunde.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ansprechpartnerKundeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._activeUserTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.ActiveUser.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._activeUserTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._abschlägeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Abschläge.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._abschlägeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._buchungenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Buchungen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._buchungenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As SFDataDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._abschlägeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._abschlägeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._activeUserTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._activeUserTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ansprechpartnerKundeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._artikelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._artikelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._backupsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._backupsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._bankenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._bankenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._benutzerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._benutzerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._buchungenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._buchungenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._dokArchivTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dokArchivTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._dokArtenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dokArtenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._firmaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._firmaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._historieTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._historieTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._kundenartikelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kundenartikelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._kundenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._kundenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._lieferantenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lieferantenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._linksTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._linksTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._mailJournalTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mailJournalTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._mailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._mEinheitenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mEinheitenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._netLocksTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._netLocksTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._printConfigTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._printConfigTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._sMTPServerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sMTPServerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._sperrKZTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sperrKZTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._steuerSaetzeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._steuerSaetzeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._textbausteineTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._textbausteineTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._vorgaengeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vorgaengeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._vorgangsPositionenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vorgangsPositionenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._vorgPosTempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vorgPosTempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._vorgTempTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vorgTempTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._zahlartenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zahlartenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            If ((Not (Me._zahlungsbedingungenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zahlungsbedingungenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Für alle von einem TableAdapterManager verwalteten TableAdapters muss dieselbe Verbindungszeichenfolge "& _ 
                        "verwendet werden.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager enthält keine Verbindungsinformationen. Legen Sie jede TableAda"& _ 
                        "pterManager TableAdapter-Eigenschaft auf eine gültige TableAdapter-Instanz fest.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("Die Transaktion kann nicht gestartet werden. Die aktuelle Datenverbindung unterstü"& _ 
                        "tzt keine Transaktionen, oder der aktuelle Zustand lässt das Starten der Transak"& _ 
                        "tion nicht zu.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._abschlägeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._abschlägeTableAdapter, Me._abschlägeTableAdapter.Connection)
                    Me._abschlägeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._abschlägeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._abschlägeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._abschlägeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._abschlägeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._activeUserTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._activeUserTableAdapter, Me._activeUserTableAdapter.Connection)
                    Me._activeUserTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._activeUserTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._activeUserTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._activeUserTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._activeUserTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ansprechpartnerKundeTableAdapter, Me._ansprechpartnerKundeTableAdapter.Connection)
                    Me._ansprechpartnerKundeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._ansprechpartnerKundeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._ansprechpartnerKundeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ansprechpartnerKundeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ansprechpartnerKundeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._artikelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._artikelTableAdapter, Me._artikelTableAdapter.Connection)
                    Me._artikelTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._artikelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._artikelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._artikelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._artikelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._backupsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._backupsTableAdapter, Me._backupsTableAdapter.Connection)
                    Me._backupsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._backupsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._backupsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._backupsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._backupsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._bankenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._bankenTableAdapter, Me._bankenTableAdapter.Connection)
                    Me._bankenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._bankenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._bankenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._bankenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._bankenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._benutzerTableAdapter, Me._benutzerTableAdapter.Connection)
                    Me._benutzerTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._benutzerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._benutzerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._benutzerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._benutzerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._buchungenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._buchungenTableAdapter, Me._buchungenTableAdapter.Connection)
                    Me._buchungenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._buchungenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._buchungenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._buchungenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._buchungenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dokArchivTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dokArchivTableAdapter, Me._dokArchivTableAdapter.Connection)
                    Me._dokArchivTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dokArchivTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dokArchivTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dokArchivTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dokArchivTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dokArtenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dokArtenTableAdapter, Me._dokArtenTableAdapter.Connection)
                    Me._dokArtenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dokArtenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dokArtenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dokArtenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dokArtenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._firmaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._firmaTableAdapter, Me._firmaTableAdapter.Connection)
                    Me._firmaTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._firmaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._firmaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._firmaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._firmaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._historieTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._historieTableAdapter, Me._historieTableAdapter.Connection)
                    Me._historieTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._historieTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._historieTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._historieTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._historieTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kundenartikelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kundenartikelTableAdapter, Me._kundenartikelTableAdapter.Connection)
                    Me._kundenartikelTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._kundenartikelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._kundenartikelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kundenartikelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kundenartikelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._kundenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._kundenTableAdapter, Me._kundenTableAdapter.Connection)
                    Me._kundenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._kundenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._kundenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._kundenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._kundenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lieferantenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lieferantenTableAdapter, Me._lieferantenTableAdapter.Connection)
                    Me._lieferantenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._lieferantenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._lieferantenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lieferantenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lieferantenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._linksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._linksTableAdapter, Me._linksTableAdapter.Connection)
                    Me._linksTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._linksTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._linksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._linksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._linksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mailJournalTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mailJournalTableAdapter, Me._mailJournalTableAdapter.Connection)
                    Me._mailJournalTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mailJournalTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mailJournalTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mailJournalTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mailJournalTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mailTableAdapter, Me._mailTableAdapter.Connection)
                    Me._mailTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mEinheitenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mEinheitenTableAdapter, Me._mEinheitenTableAdapter.Connection)
                    Me._mEinheitenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mEinheitenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mEinheitenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mEinheitenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mEinheitenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._netLocksTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._netLocksTableAdapter, Me._netLocksTableAdapter.Connection)
                    Me._netLocksTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._netLocksTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._netLocksTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._netLocksTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._netLocksTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._printConfigTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._printConfigTableAdapter, Me._printConfigTableAdapter.Connection)
                    Me._printConfigTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._printConfigTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._printConfigTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._printConfigTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._printConfigTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sMTPServerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sMTPServerTableAdapter, Me._sMTPServerTableAdapter.Connection)
                    Me._sMTPServerTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sMTPServerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sMTPServerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sMTPServerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sMTPServerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sperrKZTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sperrKZTableAdapter, Me._sperrKZTableAdapter.Connection)
                    Me._sperrKZTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sperrKZTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sperrKZTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sperrKZTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sperrKZTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._steuerSaetzeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._steuerSaetzeTableAdapter, Me._steuerSaetzeTableAdapter.Connection)
                    Me._steuerSaetzeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._steuerSaetzeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._steuerSaetzeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._steuerSaetzeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._steuerSaetzeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._textbausteineTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._textbausteineTableAdapter, Me._textbausteineTableAdapter.Connection)
                    Me._textbausteineTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._textbausteineTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._textbausteineTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._textbausteineTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._textbausteineTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vorgaengeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vorgaengeTableAdapter, Me._vorgaengeTableAdapter.Connection)
                    Me._vorgaengeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgaengeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vorgaengeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vorgaengeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vorgaengeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vorgangsPositionenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vorgangsPositionenTableAdapter, Me._vorgangsPositionenTableAdapter.Connection)
                    Me._vorgangsPositionenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgangsPositionenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vorgangsPositionenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vorgangsPositionenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vorgangsPositionenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vorgPosTempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vorgPosTempTableAdapter, Me._vorgPosTempTableAdapter.Connection)
                    Me._vorgPosTempTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgPosTempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vorgPosTempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vorgPosTempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vorgPosTempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vorgTempTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vorgTempTableAdapter, Me._vorgTempTableAdapter.Connection)
                    Me._vorgTempTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgTempTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vorgTempTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vorgTempTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vorgTempTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zahlartenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zahlartenTableAdapter, Me._zahlartenTableAdapter.Connection)
                    Me._zahlartenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._zahlartenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._zahlartenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zahlartenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zahlartenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zahlungsbedingungenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zahlungsbedingungenTableAdapter, Me._zahlungsbedingungenTableAdapter.Connection)
                    Me._zahlungsbedingungenTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._zahlungsbedingungenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._zahlungsbedingungenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zahlungsbedingungenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zahlungsbedingungenTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._abschlägeTableAdapter) Is Nothing) Then
                    Me._abschlägeTableAdapter.Connection = CType(revertConnections(Me._abschlägeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._abschlägeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._activeUserTableAdapter) Is Nothing) Then
                    Me._activeUserTableAdapter.Connection = CType(revertConnections(Me._activeUserTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._activeUserTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ansprechpartnerKundeTableAdapter) Is Nothing) Then
                    Me._ansprechpartnerKundeTableAdapter.Connection = CType(revertConnections(Me._ansprechpartnerKundeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._ansprechpartnerKundeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._artikelTableAdapter) Is Nothing) Then
                    Me._artikelTableAdapter.Connection = CType(revertConnections(Me._artikelTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._artikelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._backupsTableAdapter) Is Nothing) Then
                    Me._backupsTableAdapter.Connection = CType(revertConnections(Me._backupsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._backupsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._bankenTableAdapter) Is Nothing) Then
                    Me._bankenTableAdapter.Connection = CType(revertConnections(Me._bankenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._bankenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._benutzerTableAdapter) Is Nothing) Then
                    Me._benutzerTableAdapter.Connection = CType(revertConnections(Me._benutzerTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._benutzerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._buchungenTableAdapter) Is Nothing) Then
                    Me._buchungenTableAdapter.Connection = CType(revertConnections(Me._buchungenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._buchungenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dokArchivTableAdapter) Is Nothing) Then
                    Me._dokArchivTableAdapter.Connection = CType(revertConnections(Me._dokArchivTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dokArchivTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dokArtenTableAdapter) Is Nothing) Then
                    Me._dokArtenTableAdapter.Connection = CType(revertConnections(Me._dokArtenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dokArtenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._firmaTableAdapter) Is Nothing) Then
                    Me._firmaTableAdapter.Connection = CType(revertConnections(Me._firmaTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._firmaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._historieTableAdapter) Is Nothing) Then
                    Me._historieTableAdapter.Connection = CType(revertConnections(Me._historieTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._historieTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kundenartikelTableAdapter) Is Nothing) Then
                    Me._kundenartikelTableAdapter.Connection = CType(revertConnections(Me._kundenartikelTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._kundenartikelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._kundenTableAdapter) Is Nothing) Then
                    Me._kundenTableAdapter.Connection = CType(revertConnections(Me._kundenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._kundenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lieferantenTableAdapter) Is Nothing) Then
                    Me._lieferantenTableAdapter.Connection = CType(revertConnections(Me._lieferantenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._lieferantenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._linksTableAdapter) Is Nothing) Then
                    Me._linksTableAdapter.Connection = CType(revertConnections(Me._linksTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._linksTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mailJournalTableAdapter) Is Nothing) Then
                    Me._mailJournalTableAdapter.Connection = CType(revertConnections(Me._mailJournalTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mailJournalTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mailTableAdapter) Is Nothing) Then
                    Me._mailTableAdapter.Connection = CType(revertConnections(Me._mailTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mEinheitenTableAdapter) Is Nothing) Then
                    Me._mEinheitenTableAdapter.Connection = CType(revertConnections(Me._mEinheitenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mEinheitenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._netLocksTableAdapter) Is Nothing) Then
                    Me._netLocksTableAdapter.Connection = CType(revertConnections(Me._netLocksTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._netLocksTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._printConfigTableAdapter) Is Nothing) Then
                    Me._printConfigTableAdapter.Connection = CType(revertConnections(Me._printConfigTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._printConfigTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sMTPServerTableAdapter) Is Nothing) Then
                    Me._sMTPServerTableAdapter.Connection = CType(revertConnections(Me._sMTPServerTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sMTPServerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sperrKZTableAdapter) Is Nothing) Then
                    Me._sperrKZTableAdapter.Connection = CType(revertConnections(Me._sperrKZTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sperrKZTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._steuerSaetzeTableAdapter) Is Nothing) Then
                    Me._steuerSaetzeTableAdapter.Connection = CType(revertConnections(Me._steuerSaetzeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._steuerSaetzeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._textbausteineTableAdapter) Is Nothing) Then
                    Me._textbausteineTableAdapter.Connection = CType(revertConnections(Me._textbausteineTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._textbausteineTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vorgaengeTableAdapter) Is Nothing) Then
                    Me._vorgaengeTableAdapter.Connection = CType(revertConnections(Me._vorgaengeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgaengeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vorgangsPositionenTableAdapter) Is Nothing) Then
                    Me._vorgangsPositionenTableAdapter.Connection = CType(revertConnections(Me._vorgangsPositionenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgangsPositionenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vorgPosTempTableAdapter) Is Nothing) Then
                    Me._vorgPosTempTableAdapter.Connection = CType(revertConnections(Me._vorgPosTempTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgPosTempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vorgTempTableAdapter) Is Nothing) Then
                    Me._vorgTempTableAdapter.Connection = CType(revertConnections(Me._vorgTempTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vorgTempTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zahlartenTableAdapter) Is Nothing) Then
                    Me._zahlartenTableAdapter.Connection = CType(revertConnections(Me._zahlartenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._zahlartenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zahlungsbedingungenTableAdapter) Is Nothing) Then
                    Me._zahlungsbedingungenTableAdapter.Connection = CType(revertConnections(Me._zahlungsbedingungenTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._zahlungsbedingungenTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
