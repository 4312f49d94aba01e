Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LizenzAnfordernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.EndeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FastReportBeschreibungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÄnderungsdokumenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ButtonFaktura = New System.Windows.Forms.Button()
        Me.ButtonKundenstamm = New System.Windows.Forms.Button()
        Me.ButtonArtikelstamm = New System.Windows.Forms.Button()
        Me.ButtonLieferantenstamm = New System.Windows.Forms.Button()
        Me.ButtonOP = New System.Windows.Forms.Button()
        Me.ButtonAuswertungen = New System.Windows.Forms.Button()
        Me.ButtonBW = New System.Windows.Forms.Button()
        Me.ButtonFirmenstamm = New System.Windows.Forms.Button()
        Me.ButtonDruckerkonfig = New System.Windows.Forms.Button()
        Me.ButtonSupport = New System.Windows.Forms.Button()
        Me.ButtonBackup = New System.Windows.Forms.Button()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.ComboBoxLinks = New System.Windows.Forms.ComboBox()
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.KDBDataSet = New SimpleFakt.KDBDataSet()
        Me.LizDataSet = New SimpleFakt.LizDataSet()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActiveUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LizenzBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinksTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter()
        Me.ActiveUserTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ActiveUserTableAdapter()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.BackupsTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BackupsTableAdapter()
        Me.MailTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MailTableAdapter()
        Me.KundenTableAdapter = New SimpleFakt.KDBDataSetTableAdapters.KundenTableAdapter()
        Me.LizenzTableAdapter = New SimpleFakt.LizDataSetTableAdapters.LizenzTableAdapter()
        Me.ActiveUserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackupsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DirName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DirDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bildpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Formularpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Auswertungpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsArchivpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Backuppfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.letztesBackup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackupErinnerung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzahlBackups = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokumentenArchivpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErsteKundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErsteLiefNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzteKundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzteLiefNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundenNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Grundmodul = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ModulAuswertungen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lieferanten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffenePosten = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bestellwesen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lager = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Snr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Netzwerk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zusatzclient = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaechsteLizPruefung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzteGueltLiz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundenNummerKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrundmodulKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuswertungenKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantenKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffenePostenKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestellwesenKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LagerKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SnrKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetzwerkKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZusatzclientKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LizenzGesperrtKDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LizenzDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundenNummerLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrundmodulLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuswertungenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffenePostenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestellwesenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LagerLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SnrLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetzwerkLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZusatzclientLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LizenzGesperrtLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundeNameLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaechsteLizPruefungLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzteGueltLizLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ManipulationLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel10 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizenzBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveUserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BackupsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizenzDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(384, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LizenzAnfordernToolStripMenuItem, Me.ToolStripSeparator2, Me.EndeToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'LizenzAnfordernToolStripMenuItem
        '
        Me.LizenzAnfordernToolStripMenuItem.Name = "LizenzAnfordernToolStripMenuItem"
        Me.LizenzAnfordernToolStripMenuItem.Text = "Lizenz anfordern"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'EndeToolStripMenuItem
        '
        Me.EndeToolStripMenuItem.Name = "EndeToolStripMenuItem"
        Me.EndeToolStripMenuItem.Text = "&Ende"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeAnzeigenToolStripMenuItem, Me.FastReportBeschreibungToolStripMenuItem, Me.ÄnderungsdokumenToolStripMenuItem, Me.ToolStripSeparator1, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'HilfeAnzeigenToolStripMenuItem
        '
        Me.HilfeAnzeigenToolStripMenuItem.Name = "HilfeAnzeigenToolStripMenuItem"
        Me.HilfeAnzeigenToolStripMenuItem.Text = "Hilfe anzeigen"
        '
        'FastReportBeschreibungToolStripMenuItem
        '
        Me.FastReportBeschreibungToolStripMenuItem.Name = "FastReportBeschreibungToolStripMenuItem"
        Me.FastReportBeschreibungToolStripMenuItem.Text = "FastReport-Beschreibung"
        '
        'ÄnderungsdokumenToolStripMenuItem
        '
        Me.ÄnderungsdokumenToolStripMenuItem.Name = "ÄnderungsdokumenToolStripMenuItem"
        Me.ÄnderungsdokumenToolStripMenuItem.Text = "Änderungsdokument"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ButtonFaktura
        '
        Me.ButtonFaktura.Location = New System.Drawing.Point(12, 36)
        Me.ButtonFaktura.Name = "ButtonFaktura"
        Me.ButtonFaktura.Size = New System.Drawing.Size(174, 40)
        Me.ButtonFaktura.TabIndex = 1
        Me.ButtonFaktura.Text = "Faktura"
        Me.ButtonFaktura.UseVisualStyleBackColor = True
        '
        'ButtonKundenstamm
        '
        Me.ButtonKundenstamm.Location = New System.Drawing.Point(12, 82)
        Me.ButtonKundenstamm.Name = "ButtonKundenstamm"
        Me.ButtonKundenstamm.Size = New System.Drawing.Size(174, 40)
        Me.ButtonKundenstamm.TabIndex = 2
        Me.ButtonKundenstamm.Text = "Kundenstamm"
        Me.ButtonKundenstamm.UseVisualStyleBackColor = True
        '
        'ButtonArtikelstamm
        '
        Me.ButtonArtikelstamm.Location = New System.Drawing.Point(12, 128)
        Me.ButtonArtikelstamm.Name = "ButtonArtikelstamm"
        Me.ButtonArtikelstamm.Size = New System.Drawing.Size(174, 40)
        Me.ButtonArtikelstamm.TabIndex = 3
        Me.ButtonArtikelstamm.Text = "Artikelstamm"
        Me.ButtonArtikelstamm.UseVisualStyleBackColor = True
        '
        'ButtonLieferantenstamm
        '
        Me.ButtonLieferantenstamm.Location = New System.Drawing.Point(12, 174)
        Me.ButtonLieferantenstamm.Name = "ButtonLieferantenstamm"
        Me.ButtonLieferantenstamm.Size = New System.Drawing.Size(174, 40)
        Me.ButtonLieferantenstamm.TabIndex = 4
        Me.ButtonLieferantenstamm.Text = "Lieferantenstamm"
        Me.ButtonLieferantenstamm.UseVisualStyleBackColor = True
        '
        'ButtonOP
        '
        Me.ButtonOP.Location = New System.Drawing.Point(12, 220)
        Me.ButtonOP.Name = "ButtonOP"
        Me.ButtonOP.Size = New System.Drawing.Size(174, 40)
        Me.ButtonOP.TabIndex = 5
        Me.ButtonOP.Text = "Offene Posten"
        Me.ButtonOP.UseVisualStyleBackColor = True
        '
        'ButtonAuswertungen
        '
        Me.ButtonAuswertungen.Location = New System.Drawing.Point(12, 266)
        Me.ButtonAuswertungen.Name = "ButtonAuswertungen"
        Me.ButtonAuswertungen.Size = New System.Drawing.Size(174, 40)
        Me.ButtonAuswertungen.TabIndex = 6
        Me.ButtonAuswertungen.Text = "Auswertungen"
        Me.ButtonAuswertungen.UseVisualStyleBackColor = True
        '
        'ButtonBW
        '
        Me.ButtonBW.Location = New System.Drawing.Point(198, 36)
        Me.ButtonBW.Name = "ButtonBW"
        Me.ButtonBW.Size = New System.Drawing.Size(174, 40)
        Me.ButtonBW.TabIndex = 7
        Me.ButtonBW.Text = "Bestellwesen"
        Me.ButtonBW.UseVisualStyleBackColor = True
        '
        'ButtonFirmenstamm
        '
        Me.ButtonFirmenstamm.Location = New System.Drawing.Point(198, 82)
        Me.ButtonFirmenstamm.Name = "ButtonFirmenstamm"
        Me.ButtonFirmenstamm.Size = New System.Drawing.Size(174, 40)
        Me.ButtonFirmenstamm.TabIndex = 8
        Me.ButtonFirmenstamm.Text = "Firmenstamm"
        Me.ButtonFirmenstamm.UseVisualStyleBackColor = True
        '
        'ButtonDruckerkonfig
        '
        Me.ButtonDruckerkonfig.Location = New System.Drawing.Point(198, 128)
        Me.ButtonDruckerkonfig.Name = "ButtonDruckerkonfig"
        Me.ButtonDruckerkonfig.Size = New System.Drawing.Size(174, 40)
        Me.ButtonDruckerkonfig.TabIndex = 9
        Me.ButtonDruckerkonfig.Text = "Druckerkonfiguration"
        Me.ButtonDruckerkonfig.UseVisualStyleBackColor = True
        '
        'ButtonSupport
        '
        Me.ButtonSupport.Location = New System.Drawing.Point(198, 174)
        Me.ButtonSupport.Name = "ButtonSupport"
        Me.ButtonSupport.Size = New System.Drawing.Size(174, 40)
        Me.ButtonSupport.TabIndex = 10
        Me.ButtonSupport.Text = "Support"
        Me.ButtonSupport.UseVisualStyleBackColor = True
        '
        'ButtonBackup
        '
        Me.ButtonBackup.Location = New System.Drawing.Point(198, 220)
        Me.ButtonBackup.Name = "ButtonBackup"
        Me.ButtonBackup.Size = New System.Drawing.Size(174, 40)
        Me.ButtonBackup.TabIndex = 11
        Me.ButtonBackup.Text = "Backup"
        Me.ButtonBackup.UseVisualStyleBackColor = True
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Location = New System.Drawing.Point(198, 266)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(174, 40)
        Me.ButtonEnde.TabIndex = 12
        Me.ButtonEnde.Text = "Ende"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'ComboBoxLinks
        '
        Me.ComboBoxLinks.DataSource = Me.LinksBindingSource
        Me.ComboBoxLinks.DisplayMember = "Name"
        Me.ComboBoxLinks.FormattingEnabled = True
        Me.ComboBoxLinks.Location = New System.Drawing.Point(12, 316)
        Me.ComboBoxLinks.Name = "ComboBoxLinks"
        Me.ComboBoxLinks.Size = New System.Drawing.Size(360, 21)
        Me.ComboBoxLinks.TabIndex = 13
        Me.ComboBoxLinks.ValueMember = "Link"
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KDBDataSet
        '
        Me.KDBDataSet.DataSetName = "KDBDataSet"
        Me.KDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LizDataSet
        '
        Me.LizDataSet.DataSetName = "LizDataSet"
        Me.LizDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.SFDataDataSet
        '
        'ActiveUserBindingSource
        '
        Me.ActiveUserBindingSource.DataMember = "ActiveUser"
        Me.ActiveUserBindingSource.DataSource = Me.SFDataDataSet
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'BackupsBindingSource
        '
        Me.BackupsBindingSource.DataMember = "Backups"
        Me.BackupsBindingSource.DataSource = Me.SFDataDataSet
        '
        'MailBindingSource
        '
        Me.MailBindingSource.DataMember = "Mail"
        Me.MailBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.KDBDataSet
        '
        'LizenzBindingSource
        '
        Me.LizenzBindingSource.DataMember = "Lizenz"
        Me.LizenzBindingSource.DataSource = Me.LizDataSet
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'ActiveUserTableAdapter
        '
        Me.ActiveUserTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'BackupsTableAdapter
        '
        Me.BackupsTableAdapter.ClearBeforeFill = True
        '
        'MailTableAdapter
        '
        Me.MailTableAdapter.ClearBeforeFill = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'LizenzTableAdapter
        '
        Me.LizenzTableAdapter.ClearBeforeFill = True
        '
        'ActiveUserDataGridView
        '
        Me.ActiveUserDataGridView.AllowUserToAddRows = False
        Me.ActiveUserDataGridView.AutoGenerateColumns = False
        Me.ActiveUserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ActiveUserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.ActiveUserDataGridView.DataSource = Me.ActiveUserBindingSource
        Me.ActiveUserDataGridView.Location = New System.Drawing.Point(12, 346)
        Me.ActiveUserDataGridView.Name = "ActiveUserDataGridView"
        Me.ActiveUserDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.ActiveUserDataGridView.TabIndex = 14
        Me.ActiveUserDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "user"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "pc"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'BackupsDataGridView
        '
        Me.BackupsDataGridView.AllowUserToAddRows = False
        Me.BackupsDataGridView.AutoGenerateColumns = False
        Me.BackupsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BackupsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DirName, Me.DirDate})
        Me.BackupsDataGridView.DataSource = Me.BackupsBindingSource
        Me.BackupsDataGridView.Location = New System.Drawing.Point(22, 346)
        Me.BackupsDataGridView.Name = "BackupsDataGridView"
        Me.BackupsDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.BackupsDataGridView.TabIndex = 15
        Me.BackupsDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DirName
        '
        Me.DirName.DataPropertyName = "DirName"
        Me.DirName.Name = "DirName"
        '
        'DirDate
        '
        Me.DirDate.DataPropertyName = "DirDate"
        Me.DirDate.Name = "DirDate"
        '
        'FirmaDataGridView
        '
        Me.FirmaDataGridView.AllowUserToAddRows = False
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.Bildpfad, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.Formularpfad, Me.Auswertungpfad, Me.VorgangsArchivpfad, Me.Backuppfad, Me.letztesBackup, Me.BackupErinnerung, Me.AnzahlBackups, Me.DokumentenArchivpfad, Me.ErsteKundenNr, Me.ErsteLiefNr, Me.LetzteKundenNr, Me.LetzteLiefNr, Me.SFKundenNummer, Me.Grundmodul, Me.ModulAuswertungen, Me.Lieferanten, Me.OffenePosten, Me.Bestellwesen, Me.Lager, Me.Snr, Me.Netzwerk, Me.Zusatzclient, Me.NaechsteLizPruefung, Me.LetzteGueltLiz, Me.SFKundeName})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        Me.FirmaDataGridView.Location = New System.Drawing.Point(32, 346)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.FirmaDataGridView.TabIndex = 16
        Me.FirmaDataGridView.Visible = False
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.Name = "ID"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'Bildpfad
        '
        Me.Bildpfad.DataPropertyName = "Bildpfad"
        Me.Bildpfad.Name = "Bildpfad"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'Formularpfad
        '
        Me.Formularpfad.DataPropertyName = "Formularpfad"
        Me.Formularpfad.Name = "Formularpfad"
        '
        'Auswertungpfad
        '
        Me.Auswertungpfad.DataPropertyName = "Auswertungpfad"
        Me.Auswertungpfad.Name = "Auswertungpfad"
        '
        'VorgangsArchivpfad
        '
        Me.VorgangsArchivpfad.DataPropertyName = "VorgangsArchivpfad"
        Me.VorgangsArchivpfad.Name = "VorgangsArchivpfad"
        '
        'Backuppfad
        '
        Me.Backuppfad.DataPropertyName = "Backuppfad"
        Me.Backuppfad.Name = "Backuppfad"
        '
        'letztesBackup
        '
        Me.letztesBackup.DataPropertyName = "letztesBackup"
        Me.letztesBackup.Name = "letztesBackup"
        '
        'BackupErinnerung
        '
        Me.BackupErinnerung.DataPropertyName = "BackupErinnerung"
        Me.BackupErinnerung.Name = "BackupErinnerung"
        '
        'AnzahlBackups
        '
        Me.AnzahlBackups.DataPropertyName = "AnzahlBackups"
        Me.AnzahlBackups.Name = "AnzahlBackups"
        '
        'DokumentenArchivpfad
        '
        Me.DokumentenArchivpfad.DataPropertyName = "DokumentenArchivpfad"
        Me.DokumentenArchivpfad.Name = "DokumentenArchivpfad"
        '
        'ErsteKundenNr
        '
        Me.ErsteKundenNr.DataPropertyName = "ErsteKundenNr"
        Me.ErsteKundenNr.Name = "ErsteKundenNr"
        '
        'ErsteLiefNr
        '
        Me.ErsteLiefNr.DataPropertyName = "ErsteLiefNr"
        Me.ErsteLiefNr.Name = "ErsteLiefNr"
        '
        'LetzteKundenNr
        '
        Me.LetzteKundenNr.DataPropertyName = "LetzteKundenNr"
        Me.LetzteKundenNr.Name = "LetzteKundenNr"
        '
        'LetzteLiefNr
        '
        Me.LetzteLiefNr.DataPropertyName = "LetzteLiefNr"
        Me.LetzteLiefNr.Name = "LetzteLiefNr"
        '
        'SFKundenNummer
        '
        Me.SFKundenNummer.DataPropertyName = "SFKundenNummer"
        Me.SFKundenNummer.Name = "SFKundenNummer"
        '
        'Grundmodul
        '
        Me.Grundmodul.DataPropertyName = "Grundmodul"
        Me.Grundmodul.Name = "Grundmodul"
        '
        'ModulAuswertungen
        '
        Me.ModulAuswertungen.DataPropertyName = "Auswertungen"
        Me.ModulAuswertungen.Name = "ModulAuswertungen"
        '
        'Lieferanten
        '
        Me.Lieferanten.DataPropertyName = "Lieferanten"
        Me.Lieferanten.Name = "Lieferanten"
        '
        'OffenePosten
        '
        Me.OffenePosten.DataPropertyName = "OffenePosten"
        Me.OffenePosten.Name = "OffenePosten"
        '
        'Bestellwesen
        '
        Me.Bestellwesen.DataPropertyName = "Bestellwesen"
        Me.Bestellwesen.Name = "Bestellwesen"
        '
        'Lager
        '
        Me.Lager.DataPropertyName = "Lager"
        Me.Lager.Name = "Lager"
        '
        'Snr
        '
        Me.Snr.DataPropertyName = "Snr"
        Me.Snr.Name = "Snr"
        '
        'Netzwerk
        '
        Me.Netzwerk.DataPropertyName = "Netzwerk"
        Me.Netzwerk.Name = "Netzwerk"
        '
        'Zusatzclient
        '
        Me.Zusatzclient.DataPropertyName = "Zusatzclient"
        Me.Zusatzclient.Name = "Zusatzclient"
        '
        'NaechsteLizPruefung
        '
        Me.NaechsteLizPruefung.DataPropertyName = "NaechsteLizPruefung"
        Me.NaechsteLizPruefung.Name = "NaechsteLizPruefung"
        '
        'LetzteGueltLiz
        '
        Me.LetzteGueltLiz.DataPropertyName = "LetzteGueltLiz"
        Me.LetzteGueltLiz.Name = "LetzteGueltLiz"
        '
        'SFKundeName
        '
        Me.SFKundeName.DataPropertyName = "SFKundeName"
        Me.SFKundeName.Name = "SFKundeName"
        '
        'MailDataGridView
        '
        Me.MailDataGridView.AllowUserToAddRows = False
        Me.MailDataGridView.AutoGenerateColumns = False
        Me.MailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37})
        Me.MailDataGridView.DataSource = Me.MailBindingSource
        Me.MailDataGridView.Location = New System.Drawing.Point(42, 346)
        Me.MailDataGridView.Name = "MailDataGridView"
        Me.MailDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.MailDataGridView.TabIndex = 17
        Me.MailDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Versandadresse"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Signatur"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SMTP- Server-Adresse"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Port"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "SSL"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "E-MailBenutzer"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "E-MailPasswort"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "MailProvider"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'KundenDataGridView
        '
        Me.KundenDataGridView.AllowUserToAddRows = False
        Me.KundenDataGridView.AutoGenerateColumns = False
        Me.KundenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KundenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.FirmaKDB, Me.SFKundenNummerKDB, Me.GrundmodulKDB, Me.AuswertungenKDB, Me.LieferantenKDB, Me.OffenePostenKDB, Me.BestellwesenKDB, Me.LagerKDB, Me.SnrKDB, Me.NetzwerkKDB, Me.ZusatzclientKDB, Me.LizenzGesperrtKDB})
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        Me.KundenDataGridView.Location = New System.Drawing.Point(52, 346)
        Me.KundenDataGridView.Name = "KundenDataGridView"
        Me.KundenDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.KundenDataGridView.TabIndex = 18
        Me.KundenDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'FirmaKDB
        '
        Me.FirmaKDB.DataPropertyName = "Firma"
        Me.FirmaKDB.Name = "FirmaKDB"
        '
        'SFKundenNummerKDB
        '
        Me.SFKundenNummerKDB.DataPropertyName = "SFKundenNummer"
        Me.SFKundenNummerKDB.Name = "SFKundenNummerKDB"
        '
        'GrundmodulKDB
        '
        Me.GrundmodulKDB.DataPropertyName = "Grundmodul"
        Me.GrundmodulKDB.Name = "GrundmodulKDB"
        '
        'AuswertungenKDB
        '
        Me.AuswertungenKDB.DataPropertyName = "Auswertungen"
        Me.AuswertungenKDB.Name = "AuswertungenKDB"
        '
        'LieferantenKDB
        '
        Me.LieferantenKDB.DataPropertyName = "Lieferanten"
        Me.LieferantenKDB.Name = "LieferantenKDB"
        '
        'OffenePostenKDB
        '
        Me.OffenePostenKDB.DataPropertyName = "OffenePosten"
        Me.OffenePostenKDB.Name = "OffenePostenKDB"
        '
        'BestellwesenKDB
        '
        Me.BestellwesenKDB.DataPropertyName = "Bestellwesen"
        Me.BestellwesenKDB.Name = "BestellwesenKDB"
        '
        'LagerKDB
        '
        Me.LagerKDB.DataPropertyName = "Lager"
        Me.LagerKDB.Name = "LagerKDB"
        '
        'SnrKDB
        '
        Me.SnrKDB.DataPropertyName = "Snr"
        Me.SnrKDB.Name = "SnrKDB"
        '
        'NetzwerkKDB
        '
        Me.NetzwerkKDB.DataPropertyName = "Netzwerk"
        Me.NetzwerkKDB.Name = "NetzwerkKDB"
        '
        'ZusatzclientKDB
        '
        Me.ZusatzclientKDB.DataPropertyName = "Zusatzclient"
        Me.ZusatzclientKDB.Name = "ZusatzclientKDB"
        '
        'LizenzGesperrtKDB
        '
        Me.LizenzGesperrtKDB.DataPropertyName = "LizenzGesperrt"
        Me.LizenzGesperrtKDB.Name = "LizenzGesperrtKDB"
        '
        'LizenzDataGridView
        '
        Me.LizenzDataGridView.AllowUserToAddRows = False
        Me.LizenzDataGridView.AutoGenerateColumns = False
        Me.LizenzDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LizenzDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.SFKundenNummerLIZ, Me.GrundmodulLIZ, Me.AuswertungenLIZ, Me.LieferantenLIZ, Me.OffenePostenLIZ, Me.BestellwesenLIZ, Me.LagerLIZ, Me.SnrLIZ, Me.NetzwerkLIZ, Me.ZusatzclientLIZ, Me.LizenzGesperrtLIZ, Me.SFKundeNameLIZ, Me.NaechsteLizPruefungLIZ, Me.LetzteGueltLizLIZ, Me.ManipulationLIZ})
        Me.LizenzDataGridView.DataSource = Me.LizenzBindingSource
        Me.LizenzDataGridView.Location = New System.Drawing.Point(62, 346)
        Me.LizenzDataGridView.Name = "LizenzDataGridView"
        Me.LizenzDataGridView.Size = New System.Drawing.Size(10, 10)
        Me.LizenzDataGridView.TabIndex = 19
        Me.LizenzDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'SFKundenNummerLIZ
        '
        Me.SFKundenNummerLIZ.DataPropertyName = "SFKundenNummer"
        Me.SFKundenNummerLIZ.Name = "SFKundenNummerLIZ"
        '
        'GrundmodulLIZ
        '
        Me.GrundmodulLIZ.DataPropertyName = "Grundmodul"
        Me.GrundmodulLIZ.Name = "GrundmodulLIZ"
        '
        'AuswertungenLIZ
        '
        Me.AuswertungenLIZ.DataPropertyName = "Auswertungen"
        Me.AuswertungenLIZ.Name = "AuswertungenLIZ"
        '
        'LieferantenLIZ
        '
        Me.LieferantenLIZ.DataPropertyName = "Lieferanten"
        Me.LieferantenLIZ.Name = "LieferantenLIZ"
        '
        'OffenePostenLIZ
        '
        Me.OffenePostenLIZ.DataPropertyName = "OffenePosten"
        Me.OffenePostenLIZ.Name = "OffenePostenLIZ"
        '
        'BestellwesenLIZ
        '
        Me.BestellwesenLIZ.DataPropertyName = "Bestellwesen"
        Me.BestellwesenLIZ.Name = "BestellwesenLIZ"
        '
        'LagerLIZ
        '
        Me.LagerLIZ.DataPropertyName = "Lager"
        Me.LagerLIZ.Name = "LagerLIZ"
        '
        'SnrLIZ
        '
        Me.SnrLIZ.DataPropertyName = "Snr"
        Me.SnrLIZ.Name = "SnrLIZ"
        '
        'NetzwerkLIZ
        '
        Me.NetzwerkLIZ.DataPropertyName = "Netzwerk"
        Me.NetzwerkLIZ.Name = "NetzwerkLIZ"
        '
        'ZusatzclientLIZ
        '
        Me.ZusatzclientLIZ.DataPropertyName = "Zusatzclient"
        Me.ZusatzclientLIZ.Name = "ZusatzclientLIZ"
        '
        'LizenzGesperrtLIZ
        '
        Me.LizenzGesperrtLIZ.DataPropertyName = "LizenzGesperrt"
        Me.LizenzGesperrtLIZ.Name = "LizenzGesperrtLIZ"
        '
        'SFKundeNameLIZ
        '
        Me.SFKundeNameLIZ.DataPropertyName = "SFKundeName"
        Me.SFKundeNameLIZ.Name = "SFKundeNameLIZ"
        '
        'NaechsteLizPruefungLIZ
        '
        Me.NaechsteLizPruefungLIZ.DataPropertyName = "NaechsteLizPruefung"
        Me.NaechsteLizPruefungLIZ.Name = "NaechsteLizPruefungLIZ"
        '
        'LetzteGueltLizLIZ
        '
        Me.LetzteGueltLizLIZ.DataPropertyName = "LetzteGueltLiz"
        Me.LetzteGueltLizLIZ.Name = "LetzteGueltLizLIZ"
        '
        'ManipulationLIZ
        '
        Me.ManipulationLIZ.DataPropertyName = "Manipulation"
        Me.ManipulationLIZ.Name = "ManipulationLIZ"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel9, Me.ToolStripStatusLabel10, Me.ToolStripStatusLabel11})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 378)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(384, 22)
        Me.StatusStrip1.TabIndex = 20
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        '
        'ToolStripStatusLabel10
        '
        Me.ToolStripStatusLabel10.Name = "ToolStripStatusLabel10"
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.LizenzDataGridView)
        Me.Controls.Add(Me.KundenDataGridView)
        Me.Controls.Add(Me.MailDataGridView)
        Me.Controls.Add(Me.FirmaDataGridView)
        Me.Controls.Add(Me.BackupsDataGridView)
        Me.Controls.Add(Me.ActiveUserDataGridView)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ComboBoxLinks)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.ButtonBackup)
        Me.Controls.Add(Me.ButtonSupport)
        Me.Controls.Add(Me.ButtonDruckerkonfig)
        Me.Controls.Add(Me.ButtonFirmenstamm)
        Me.Controls.Add(Me.ButtonBW)
        Me.Controls.Add(Me.ButtonAuswertungen)
        Me.Controls.Add(Me.ButtonOP)
        Me.Controls.Add(Me.ButtonLieferantenstamm)
        Me.Controls.Add(Me.ButtonArtikelstamm)
        Me.Controls.Add(Me.ButtonKundenstamm)
        Me.Controls.Add(Me.ButtonFaktura)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hauptmenü"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizenzBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BackupsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizenzDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents KDBDataSet As SimpleFakt.KDBDataSet
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenTableAdapter As SimpleFakt.KDBDataSetTableAdapters.KundenTableAdapter
    Friend WithEvents TableAdapterManager1 As SimpleFakt.KDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KundenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirmaKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundenNummerKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrundmodulKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuswertungenKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantenKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffenePostenKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BestellwesenKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LagerKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SnrKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetzwerkKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZusatzclientKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizenzGesperrtKDB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizDataSet As SimpleFakt.LizDataSet
    Friend WithEvents LizenzBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LizenzTableAdapter As SimpleFakt.LizDataSetTableAdapters.LizenzTableAdapter
    Friend WithEvents TableAdapterManager2 As SimpleFakt.LizDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FirmaDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bildpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Formularpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Auswertungpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VorgangsArchivpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Backuppfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents letztesBackup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BackupErinnerung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnzahlBackups As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DokumentenArchivpfad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErsteKundenNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErsteLiefNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzteKundenNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzteLiefNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundenNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Grundmodul As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModulAuswertungen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lieferanten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffenePosten As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bestellwesen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lager As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Snr As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
