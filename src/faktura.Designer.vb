Partial Class Faktura
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AbgeschlossenLabel As System.Windows.Forms.Label
        Dim BruttoKalkLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DesignerRestrictions2 As FastReport.Design.DesignerRestrictions
        Dim DesignerSettings2 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings()
        DesignerRestrictions2 = New FastReport.Design.DesignerRestrictions()
        Dim EmailSettings2 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings()
        Dim GebuchtLabel As System.Windows.Forms.Label
        Dim GedrucktLabel As System.Windows.Forms.Label
        Dim HerkunftArtLabel As System.Windows.Forms.Label
        Dim HerkunftNrLabel As System.Windows.Forms.Label
        Dim ImRABuchLabel As System.Windows.Forms.Label
        Dim KundenNrLabel As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim OberbegriffLabel As System.Windows.Forms.Label
        Dim OffizielleVorgangsnummerLabel As System.Windows.Forms.Label
        Dim PreviewSettings2 As FastReport.PreviewSettings = New FastReport.PreviewSettings()
        Dim RabattLabel As System.Windows.Forms.Label
        Dim ReportSettings2 As FastReport.ReportSettings
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Faktura))
        ReportSettings2 = New FastReport.ReportSettings()
        Dim ROLabel As System.Windows.Forms.Label
        Dim VKSummeLabel As System.Windows.Forms.Label
        Dim VKSummeRabLabel As System.Windows.Forms.Label
        Dim VorgangsnummerLabel As System.Windows.Forms.Label
        Me.EKSummeLabel = New System.Windows.Forms.Label()
        Me.DataGridViewPos = New System.Windows.Forms.DataGridView()
        Me.PosNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangtextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengeneinheitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoRab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoGesamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKBruttoGesamtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErtragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bildpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsPositionenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SFDataDataSet()
        Me.DataGridViewVorg = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSumme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gedruckt = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ImRABuch = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BruttoKalk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Strasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKSumme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatzNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRabDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VortextDGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftartVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftgrösseVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftstilFettVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftstilKursivVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnterstrichenVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FarbeVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndtextDGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftartET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftgrösseET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftstilFettET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftstilKursivET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnterstrichenET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FarbeET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HerkunftNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HerkunftArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gebucht = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.abgeschlossen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuerbetrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bruttobetrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anrede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgaengeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ButtonVorgSpeichern = New System.Windows.Forms.Button()
        Me.VorgangsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.KundenNrTextBox = New System.Windows.Forms.TextBox()
        Me.GedrucktCheckBox = New System.Windows.Forms.CheckBox()
        Me.ImRABuchCheckBox = New System.Windows.Forms.CheckBox()
        Me.EKSummeTextBox = New System.Windows.Forms.TextBox()
        Me.VKSummeTextBox = New System.Windows.Forms.TextBox()
        Me.BruttoKalkCheckBox = New System.Windows.Forms.CheckBox()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.VKSummeRabTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxAbschläge = New System.Windows.Forms.TextBox()
        Me.BebuchtCheckBox = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.ButtonTempPos = New System.Windows.Forms.Button()
        Me.ButtonRefreshNachNeu = New System.Windows.Forms.Button()
        Me.ButtonNetLocks = New System.Windows.Forms.Button()
        Me.OffizielleVorgangsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.AbgeschlossenCheckBox = New System.Windows.Forms.CheckBox()
        Me.VorgKopierenButton = New System.Windows.Forms.Button()
        Me.GebuchtCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuchBoxVorg = New System.Windows.Forms.GroupBox()
        Me.CheckBoxOhneAbgeschl = New System.Windows.Forms.CheckBox()
        Me.FragmentTextBox = New System.Windows.Forms.TextBox()
        Me.HerkunftArtTextBox = New System.Windows.Forms.TextBox()
        Me.HerkunftNrTextBox = New System.Windows.Forms.TextBox()
        Me.NetlockCheckBox = New System.Windows.Forms.CheckBox()
        Me.VorgLöschButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErtragTextBox = New System.Windows.Forms.TextBox()
        Me.LabelRO = New System.Windows.Forms.Label()
        Me.KFTextBox = New System.Windows.Forms.TextBox()
        Me.ROCheckBox = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.AusblendButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewTempVorg = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.offizielleVorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonFortführen = New System.Windows.Forms.Button()
        Me.VorgaengeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.VorgaengeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter()
        Me.VorgangsPositionenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgangsPositionenTableAdapter()
        Me.VorgPosTempTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgPosTempTableAdapter()
        Me.VorgBearbButton = New System.Windows.Forms.Button()
        Me.VorgNeuButton = New System.Windows.Forms.Button()
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.Report1 = New FastReport.Report()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.VorgTempTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgTempTableAdapter()
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.VorgPosTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings()
        Me.DataGridViewTempPos = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.VKNettoRabGesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsnummerTemp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonAkualisieren = New System.Windows.Forms.Button()
        Me.NetLocksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NetLocksTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.NetLocksTableAdapter()
        Me.NetLocksDataGridView = New System.Windows.Forms.DataGridView()
        Me.VorgangsnummerLck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsartLck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LockPC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinksTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter()
        Me.BuchungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuchungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter()
        Me.AbschlägeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AbschlägeTableAdapter()
        VorgangsnummerLabel = New System.Windows.Forms.Label()
        OberbegriffLabel = New System.Windows.Forms.Label()
        KundenNrLabel = New System.Windows.Forms.Label()
        GedrucktLabel = New System.Windows.Forms.Label()
        ImRABuchLabel = New System.Windows.Forms.Label()
        VKSummeLabel = New System.Windows.Forms.Label()
        BruttoKalkLabel = New System.Windows.Forms.Label()
        RabattLabel = New System.Windows.Forms.Label()
        VKSummeRabLabel = New System.Windows.Forms.Label()
        ROLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        HerkunftNrLabel = New System.Windows.Forms.Label()
        HerkunftArtLabel = New System.Windows.Forms.Label()
        GebuchtLabel = New System.Windows.Forms.Label()
        AbgeschlossenLabel = New System.Windows.Forms.Label()
        OffizielleVorgangsnummerLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgangsPositionenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewVorg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBoxVorg.SuspendLayout()
        CType(Me.DataGridViewTempVorg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgaengeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgPosTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTempPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetLocksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetLocksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VorgangsnummerLabel
        '
        VorgangsnummerLabel.AutoSize = True
        VorgangsnummerLabel.Location = New System.Drawing.Point(6, 22)
        VorgangsnummerLabel.Name = "VorgangsnummerLabel"
        VorgangsnummerLabel.Size = New System.Drawing.Size(92, 13)
        VorgangsnummerLabel.TabIndex = 217
        VorgangsnummerLabel.Text = "Vorgangsnummer:"
        '
        'OberbegriffLabel
        '
        OberbegriffLabel.AutoSize = True
        OberbegriffLabel.Location = New System.Drawing.Point(5, 42)
        OberbegriffLabel.Name = "OberbegriffLabel"
        OberbegriffLabel.Size = New System.Drawing.Size(62, 13)
        OberbegriffLabel.TabIndex = 221
        OberbegriffLabel.Text = "Oberbegriff:"
        '
        'KundenNrLabel
        '
        KundenNrLabel.AutoSize = True
        KundenNrLabel.Location = New System.Drawing.Point(6, 62)
        KundenNrLabel.Name = "KundenNrLabel"
        KundenNrLabel.Size = New System.Drawing.Size(61, 13)
        KundenNrLabel.TabIndex = 223
        KundenNrLabel.Text = "Kunden Nr:"
        '
        'GedrucktLabel
        '
        GedrucktLabel.AutoSize = True
        GedrucktLabel.Location = New System.Drawing.Point(256, 22)
        GedrucktLabel.Name = "GedrucktLabel"
        GedrucktLabel.Size = New System.Drawing.Size(52, 13)
        GedrucktLabel.TabIndex = 235
        GedrucktLabel.Text = "gedruckt:"
        '
        'ImRABuchLabel
        '
        ImRABuchLabel.AutoSize = True
        ImRABuchLabel.Location = New System.Drawing.Point(256, 42)
        ImRABuchLabel.Name = "ImRABuchLabel"
        ImRABuchLabel.Size = New System.Drawing.Size(63, 13)
        ImRABuchLabel.TabIndex = 239
        ImRABuchLabel.Text = "im RABuch:"
        '
        'VKSummeLabel
        '
        VKSummeLabel.AutoSize = True
        VKSummeLabel.Location = New System.Drawing.Point(385, 22)
        VKSummeLabel.Name = "VKSummeLabel"
        VKSummeLabel.Size = New System.Drawing.Size(59, 13)
        VKSummeLabel.TabIndex = 247
        VKSummeLabel.Text = "VKSumme:"
        '
        'BruttoKalkLabel
        '
        BruttoKalkLabel.AutoSize = True
        BruttoKalkLabel.Location = New System.Drawing.Point(256, 62)
        BruttoKalkLabel.Name = "BruttoKalkLabel"
        BruttoKalkLabel.Size = New System.Drawing.Size(62, 13)
        BruttoKalkLabel.TabIndex = 249
        BruttoKalkLabel.Text = "Brutto Kalk:"
        BruttoKalkLabel.Visible = False
        '
        'RabattLabel
        '
        RabattLabel.AutoSize = True
        RabattLabel.Location = New System.Drawing.Point(385, 42)
        RabattLabel.Name = "RabattLabel"
        RabattLabel.Size = New System.Drawing.Size(42, 13)
        RabattLabel.TabIndex = 251
        RabattLabel.Text = "Rabatt:"
        '
        'VKSummeRabLabel
        '
        VKSummeRabLabel.AutoSize = True
        VKSummeRabLabel.Location = New System.Drawing.Point(385, 62)
        VKSummeRabLabel.Name = "VKSummeRabLabel"
        VKSummeRabLabel.Size = New System.Drawing.Size(82, 13)
        VKSummeRabLabel.TabIndex = 257
        VKSummeRabLabel.Text = "VKSumme Rab:"
        '
        'ROLabel
        '
        ROLabel.AutoSize = True
        ROLabel.Location = New System.Drawing.Point(227, 111)
        ROLabel.Name = "ROLabel"
        ROLabel.Size = New System.Drawing.Size(123, 13)
        ROLabel.TabIndex = 349
        ROLabel.Text = "Schreibschutz Vorgang :"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(385, 111)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(50, 13)
        Label5.TabIndex = 352
        Label5.Text = "Netlock :"
        '
        'HerkunftNrLabel
        '
        HerkunftNrLabel.AutoSize = True
        HerkunftNrLabel.Location = New System.Drawing.Point(583, 41)
        HerkunftNrLabel.Name = "HerkunftNrLabel"
        HerkunftNrLabel.Size = New System.Drawing.Size(94, 13)
        HerkunftNrLabel.TabIndex = 353
        HerkunftNrLabel.Text = "Herkunftsvorg. Nr:"
        '
        'HerkunftArtLabel
        '
        HerkunftArtLabel.AutoSize = True
        HerkunftArtLabel.Location = New System.Drawing.Point(583, 61)
        HerkunftArtLabel.Name = "HerkunftArtLabel"
        HerkunftArtLabel.Size = New System.Drawing.Size(96, 13)
        HerkunftArtLabel.TabIndex = 354
        HerkunftArtLabel.Text = "Herkunftsvorg. Art:"
        '
        'GebuchtLabel
        '
        GebuchtLabel.AutoSize = True
        GebuchtLabel.Enabled = False
        GebuchtLabel.Location = New System.Drawing.Point(480, 111)
        GebuchtLabel.Name = "GebuchtLabel"
        GebuchtLabel.Size = New System.Drawing.Size(51, 13)
        GebuchtLabel.TabIndex = 355
        GebuchtLabel.Text = "Gebucht:"
        '
        'AbgeschlossenLabel
        '
        AbgeschlossenLabel.AutoSize = True
        AbgeschlossenLabel.Location = New System.Drawing.Point(570, 109)
        AbgeschlossenLabel.Name = "AbgeschlossenLabel"
        AbgeschlossenLabel.Size = New System.Drawing.Size(81, 13)
        AbgeschlossenLabel.TabIndex = 356
        AbgeschlossenLabel.Text = "abgeschlossen:"
        '
        'OffizielleVorgangsnummerLabel
        '
        OffizielleVorgangsnummerLabel.AutoSize = True
        OffizielleVorgangsnummerLabel.Location = New System.Drawing.Point(583, 81)
        OffizielleVorgangsnummerLabel.Name = "OffizielleVorgangsnummerLabel"
        OffizielleVorgangsnummerLabel.Size = New System.Drawing.Size(89, 13)
        OffizielleVorgangsnummerLabel.TabIndex = 357
        OffizielleVorgangsnummerLabel.Text = "offizielle Nummer:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(683, 109)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(49, 13)
        Label6.TabIndex = 369
        Label6.Text = "bebucht:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(583, 21)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(60, 13)
        Label7.TabIndex = 371
        Label7.Text = "Abschläge:"
        '
        'EKSummeLabel
        '
        Me.EKSummeLabel.AutoSize = True
        Me.EKSummeLabel.Location = New System.Drawing.Point(385, 80)
        Me.EKSummeLabel.Name = "EKSummeLabel"
        Me.EKSummeLabel.Size = New System.Drawing.Size(59, 13)
        Me.EKSummeLabel.TabIndex = 245
        Me.EKSummeLabel.Text = "EKSumme:"
        Me.EKSummeLabel.Visible = False
        '
        'DataGridViewPos
        '
        Me.DataGridViewPos.AllowUserToAddRows = False
        Me.DataGridViewPos.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewPos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewPos.AutoGenerateColumns = False
        Me.DataGridViewPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PosNummerDataGridViewTextBoxColumn, Me.ArtikelNr, Me.OberbegriffDataGridViewTextBoxColumn, Me.Bezeichnung1DataGridViewTextBoxColumn, Me.Bezeichnung2DataGridViewTextBoxColumn, Me.LangtextDataGridViewTextBoxColumn, Me.MengeneinheitDataGridViewTextBoxColumn, Me.MengeDataGridViewTextBoxColumn, Me.SteuersatzNrDataGridViewTextBoxColumn, Me.EKNettoDataGridViewTextBoxColumn, Me.KalkFaktorDataGridViewTextBoxColumn, Me.VKNettoDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.VKNettoRab, Me.VKNettoGesamtDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn58, Me.VKBruttoGesamtDataGridViewTextBoxColumn, Me.ErtragDataGridViewTextBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.VorgangsnummerDataGridViewTextBoxColumn, Me.VorgangsartDataGridViewTextBoxColumn, Me.Kunde, Me.Bildpfad, Me.EAN})
        Me.DataGridViewPos.DataSource = Me.VorgangsPositionenBindingSource
        Me.DataGridViewPos.Location = New System.Drawing.Point(1, 543)
        Me.DataGridViewPos.MultiSelect = False
        Me.DataGridViewPos.Name = "DataGridViewPos"
        Me.DataGridViewPos.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Me.DataGridViewPos.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewPos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewPos.Size = New System.Drawing.Size(1261, 182)
        Me.DataGridViewPos.TabIndex = 210
        '
        'PosNummerDataGridViewTextBoxColumn
        '
        Me.PosNummerDataGridViewTextBoxColumn.DataPropertyName = "PosNummer"
        Me.PosNummerDataGridViewTextBoxColumn.HeaderText = "PosNummer"
        Me.PosNummerDataGridViewTextBoxColumn.Name = "PosNummerDataGridViewTextBoxColumn"
        Me.PosNummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ArtikelNr
        '
        Me.ArtikelNr.DataPropertyName = "ArtikelNr"
        Me.ArtikelNr.HeaderText = "ArtikelNr"
        Me.ArtikelNr.Name = "ArtikelNr"
        Me.ArtikelNr.ReadOnly = True
        '
        'OberbegriffDataGridViewTextBoxColumn
        '
        Me.OberbegriffDataGridViewTextBoxColumn.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.HeaderText = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.Name = "OberbegriffDataGridViewTextBoxColumn"
        Me.OberbegriffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Bezeichnung1DataGridViewTextBoxColumn
        '
        Me.Bezeichnung1DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1DataGridViewTextBoxColumn.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1DataGridViewTextBoxColumn.Name = "Bezeichnung1DataGridViewTextBoxColumn"
        Me.Bezeichnung1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Bezeichnung2DataGridViewTextBoxColumn
        '
        Me.Bezeichnung2DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2DataGridViewTextBoxColumn.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2DataGridViewTextBoxColumn.Name = "Bezeichnung2DataGridViewTextBoxColumn"
        Me.Bezeichnung2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'LangtextDataGridViewTextBoxColumn
        '
        Me.LangtextDataGridViewTextBoxColumn.DataPropertyName = "Langtext"
        Me.LangtextDataGridViewTextBoxColumn.HeaderText = "Langtext"
        Me.LangtextDataGridViewTextBoxColumn.Name = "LangtextDataGridViewTextBoxColumn"
        Me.LangtextDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MengeneinheitDataGridViewTextBoxColumn
        '
        Me.MengeneinheitDataGridViewTextBoxColumn.DataPropertyName = "Mengeneinheit"
        Me.MengeneinheitDataGridViewTextBoxColumn.HeaderText = "Mengeneinheit"
        Me.MengeneinheitDataGridViewTextBoxColumn.Name = "MengeneinheitDataGridViewTextBoxColumn"
        Me.MengeneinheitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MengeDataGridViewTextBoxColumn
        '
        Me.MengeDataGridViewTextBoxColumn.DataPropertyName = "Menge"
        Me.MengeDataGridViewTextBoxColumn.HeaderText = "Menge"
        Me.MengeDataGridViewTextBoxColumn.Name = "MengeDataGridViewTextBoxColumn"
        Me.MengeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuersatzNrDataGridViewTextBoxColumn
        '
        Me.SteuersatzNrDataGridViewTextBoxColumn.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.Name = "SteuersatzNrDataGridViewTextBoxColumn"
        Me.SteuersatzNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKNettoDataGridViewTextBoxColumn
        '
        Me.EKNettoDataGridViewTextBoxColumn.DataPropertyName = "EKNetto"
        Me.EKNettoDataGridViewTextBoxColumn.HeaderText = "EKNetto"
        Me.EKNettoDataGridViewTextBoxColumn.Name = "EKNettoDataGridViewTextBoxColumn"
        Me.EKNettoDataGridViewTextBoxColumn.ReadOnly = True
        Me.EKNettoDataGridViewTextBoxColumn.Width = 5
        '
        'KalkFaktorDataGridViewTextBoxColumn
        '
        Me.KalkFaktorDataGridViewTextBoxColumn.DataPropertyName = "KalkFaktor"
        Me.KalkFaktorDataGridViewTextBoxColumn.HeaderText = "KalkFaktor"
        Me.KalkFaktorDataGridViewTextBoxColumn.Name = "KalkFaktorDataGridViewTextBoxColumn"
        Me.KalkFaktorDataGridViewTextBoxColumn.ReadOnly = True
        Me.KalkFaktorDataGridViewTextBoxColumn.Width = 5
        '
        'VKNettoDataGridViewTextBoxColumn
        '
        Me.VKNettoDataGridViewTextBoxColumn.DataPropertyName = "VKNetto"
        Me.VKNettoDataGridViewTextBoxColumn.HeaderText = "VKNetto"
        Me.VKNettoDataGridViewTextBoxColumn.Name = "VKNettoDataGridViewTextBoxColumn"
        Me.VKNettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'VKNettoRab
        '
        Me.VKNettoRab.DataPropertyName = "VKNettoRab"
        Me.VKNettoRab.HeaderText = "VKNettoRab"
        Me.VKNettoRab.Name = "VKNettoRab"
        Me.VKNettoRab.ReadOnly = True
        '
        'VKNettoGesamtDataGridViewTextBoxColumn
        '
        Me.VKNettoGesamtDataGridViewTextBoxColumn.DataPropertyName = "VKNettoGesamt"
        Me.VKNettoGesamtDataGridViewTextBoxColumn.HeaderText = "VKNettoGesamt"
        Me.VKNettoGesamtDataGridViewTextBoxColumn.Name = "VKNettoGesamtDataGridViewTextBoxColumn"
        Me.VKNettoGesamtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn58.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'VKBruttoGesamtDataGridViewTextBoxColumn
        '
        Me.VKBruttoGesamtDataGridViewTextBoxColumn.DataPropertyName = "VKBruttoGesamt"
        Me.VKBruttoGesamtDataGridViewTextBoxColumn.HeaderText = "VKBruttoGesamt"
        Me.VKBruttoGesamtDataGridViewTextBoxColumn.Name = "VKBruttoGesamtDataGridViewTextBoxColumn"
        Me.VKBruttoGesamtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ErtragDataGridViewTextBoxColumn
        '
        Me.ErtragDataGridViewTextBoxColumn.DataPropertyName = "Ertrag"
        Me.ErtragDataGridViewTextBoxColumn.HeaderText = "Ertrag"
        Me.ErtragDataGridViewTextBoxColumn.Name = "ErtragDataGridViewTextBoxColumn"
        Me.ErtragDataGridViewTextBoxColumn.ReadOnly = True
        Me.ErtragDataGridViewTextBoxColumn.Width = 5
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgangsnummerDataGridViewTextBoxColumn
        '
        Me.VorgangsnummerDataGridViewTextBoxColumn.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerDataGridViewTextBoxColumn.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerDataGridViewTextBoxColumn.Name = "VorgangsnummerDataGridViewTextBoxColumn"
        Me.VorgangsnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgangsartDataGridViewTextBoxColumn
        '
        Me.VorgangsartDataGridViewTextBoxColumn.DataPropertyName = "Vorgangsart"
        Me.VorgangsartDataGridViewTextBoxColumn.HeaderText = "Vorgangsart"
        Me.VorgangsartDataGridViewTextBoxColumn.Name = "VorgangsartDataGridViewTextBoxColumn"
        Me.VorgangsartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Kunde
        '
        Me.Kunde.DataPropertyName = "Kunde"
        Me.Kunde.HeaderText = "Kunde"
        Me.Kunde.Name = "Kunde"
        Me.Kunde.ReadOnly = True
        '
        'Bildpfad
        '
        Me.Bildpfad.DataPropertyName = "Bildpfad"
        Me.Bildpfad.HeaderText = "Bildpfad"
        Me.Bildpfad.Name = "Bildpfad"
        Me.Bildpfad.ReadOnly = True
        '
        'EAN
        '
        Me.EAN.DataPropertyName = "EAN"
        Me.EAN.HeaderText = "EAN"
        Me.EAN.Name = "EAN"
        Me.EAN.ReadOnly = True
        '
        'VorgangsPositionenBindingSource
        '
        Me.VorgangsPositionenBindingSource.DataMember = "VorgangsPositionen"
        Me.VorgangsPositionenBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewVorg
        '
        Me.DataGridViewVorg.AllowUserToAddRows = False
        Me.DataGridViewVorg.AllowUserToDeleteRows = False
        Me.DataGridViewVorg.AllowUserToOrderColumns = True
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewVorg.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewVorg.AutoGenerateColumns = False
        Me.DataGridViewVorg.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewVorg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVorg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Vorgangsnummer, Me.KundenNr, Me.VorgangsDatum, Me.Name1, Me.Name2, Me.Oberbegriff, Me.VKSumme, Me.VKSummeRab, Me.Gedruckt, Me.RO, Me.ImRABuch, Me.BruttoKalk, Me.Strasse, Me.PLZ, Me.Ort, Me.DruckDatum, Me.Status, Me.ZBNr, Me.EKSumme, Me.Rabatt, Me.SteuerSatzNr, Me.VKSummeRabDataGridViewTextBoxColumn, Me.VortextDGV, Me.SchriftartVT, Me.SchriftgrösseVT, Me.SchriftstilFettVT, Me.SchriftstilKursivVT, Me.UnterstrichenVT, Me.FarbeVT, Me.EndtextDGV, Me.SchriftartET, Me.SchriftgrösseET, Me.SchriftstilFettET, Me.SchriftstilKursivET, Me.UnterstrichenET, Me.FarbeET, Me.Vorgangsart, Me.Benutzer, Me.HerkunftNr, Me.HerkunftArt, Me.Gebucht, Me.abgeschlossen, Me.DataGridViewTextBoxColumn54, Me.Steuerbetrag, Me.Bruttobetrag, Me.SteuerSatz, Me.Anrede, Me.Mail})
        Me.DataGridViewVorg.DataSource = Me.VorgaengeBindingSource
        Me.DataGridViewVorg.Location = New System.Drawing.Point(1, 173)
        Me.DataGridViewVorg.MultiSelect = False
        Me.DataGridViewVorg.Name = "DataGridViewVorg"
        Me.DataGridViewVorg.ReadOnly = True
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridViewVorg.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewVorg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewVorg.Size = New System.Drawing.Size(1260, 338)
        Me.DataGridViewVorg.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.DataGridViewVorg, "Click auf den Spaltenkopf sortiert die Tabelle nach dieser Spalte!")
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Width = 43
        '
        'Vorgangsnummer
        '
        Me.Vorgangsnummer.DataPropertyName = "Vorgangsnummer"
        Me.Vorgangsnummer.HeaderText = "Vorgangsnummer"
        Me.Vorgangsnummer.Name = "Vorgangsnummer"
        Me.Vorgangsnummer.ReadOnly = True
        Me.Vorgangsnummer.Width = 114
        '
        'KundenNr
        '
        Me.KundenNr.DataPropertyName = "KundenNr"
        Me.KundenNr.HeaderText = "KundenNr"
        Me.KundenNr.Name = "KundenNr"
        Me.KundenNr.ReadOnly = True
        Me.KundenNr.Width = 80
        '
        'VorgangsDatum
        '
        Me.VorgangsDatum.DataPropertyName = "VorgangsDatum"
        Me.VorgangsDatum.HeaderText = "VorgangsDatum"
        Me.VorgangsDatum.Name = "VorgangsDatum"
        Me.VorgangsDatum.ReadOnly = True
        Me.VorgangsDatum.Width = 108
        '
        'Name1
        '
        Me.Name1.DataPropertyName = "Name1"
        Me.Name1.HeaderText = "Name1"
        Me.Name1.Name = "Name1"
        Me.Name1.ReadOnly = True
        Me.Name1.Width = 66
        '
        'Name2
        '
        Me.Name2.DataPropertyName = "Name2"
        Me.Name2.HeaderText = "Name2"
        Me.Name2.Name = "Name2"
        Me.Name2.ReadOnly = True
        Me.Name2.Width = 66
        '
        'Oberbegriff
        '
        Me.Oberbegriff.DataPropertyName = "Oberbegriff"
        Me.Oberbegriff.HeaderText = "Oberbegriff"
        Me.Oberbegriff.Name = "Oberbegriff"
        Me.Oberbegriff.ReadOnly = True
        Me.Oberbegriff.Width = 84
        '
        'VKSumme
        '
        Me.VKSumme.DataPropertyName = "VKSumme"
        Me.VKSumme.HeaderText = "VKSumme"
        Me.VKSumme.Name = "VKSumme"
        Me.VKSumme.ReadOnly = True
        Me.VKSumme.Width = 81
        '
        'VKSummeRab
        '
        Me.VKSummeRab.DataPropertyName = "VKSummeRab"
        Me.VKSummeRab.HeaderText = "VKSummeRab"
        Me.VKSummeRab.Name = "VKSummeRab"
        Me.VKSummeRab.ReadOnly = True
        Me.VKSummeRab.Width = 101
        '
        'Gedruckt
        '
        Me.Gedruckt.DataPropertyName = "gedruckt"
        Me.Gedruckt.HeaderText = "gedruckt"
        Me.Gedruckt.Name = "Gedruckt"
        Me.Gedruckt.ReadOnly = True
        Me.Gedruckt.Width = 55
        '
        'RO
        '
        Me.RO.DataPropertyName = "RO"
        Me.RO.HeaderText = "RO"
        Me.RO.Name = "RO"
        Me.RO.ReadOnly = True
        Me.RO.Width = 29
        '
        'ImRABuch
        '
        Me.ImRABuch.DataPropertyName = "imRABuch"
        Me.ImRABuch.HeaderText = "imRABuch"
        Me.ImRABuch.Name = "ImRABuch"
        Me.ImRABuch.ReadOnly = True
        Me.ImRABuch.Width = 63
        '
        'BruttoKalk
        '
        Me.BruttoKalk.DataPropertyName = "BruttoKalk"
        Me.BruttoKalk.HeaderText = "BruttoKalk"
        Me.BruttoKalk.Name = "BruttoKalk"
        Me.BruttoKalk.ReadOnly = True
        Me.BruttoKalk.Width = 62
        '
        'Strasse
        '
        Me.Strasse.DataPropertyName = "Strasse"
        Me.Strasse.HeaderText = "Strasse"
        Me.Strasse.Name = "Strasse"
        Me.Strasse.ReadOnly = True
        Me.Strasse.Width = 67
        '
        'PLZ
        '
        Me.PLZ.DataPropertyName = "PLZ"
        Me.PLZ.HeaderText = "PLZ"
        Me.PLZ.Name = "PLZ"
        Me.PLZ.ReadOnly = True
        Me.PLZ.Width = 52
        '
        'Ort
        '
        Me.Ort.DataPropertyName = "Ort"
        Me.Ort.HeaderText = "Ort"
        Me.Ort.Name = "Ort"
        Me.Ort.ReadOnly = True
        Me.Ort.Width = 46
        '
        'DruckDatum
        '
        Me.DruckDatum.DataPropertyName = "DruckDatum"
        Me.DruckDatum.HeaderText = "DruckDatum"
        Me.DruckDatum.Name = "DruckDatum"
        Me.DruckDatum.ReadOnly = True
        Me.DruckDatum.Width = 92
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Width = 62
        '
        'ZBNr
        '
        Me.ZBNr.DataPropertyName = "ZBNr"
        Me.ZBNr.HeaderText = "ZBNr"
        Me.ZBNr.Name = "ZBNr"
        Me.ZBNr.ReadOnly = True
        Me.ZBNr.Width = 57
        '
        'EKSumme
        '
        Me.EKSumme.DataPropertyName = "EKSumme"
        Me.EKSumme.HeaderText = "EKSumme"
        Me.EKSumme.Name = "EKSumme"
        Me.EKSumme.ReadOnly = True
        Me.EKSumme.Width = 81
        '
        'Rabatt
        '
        Me.Rabatt.DataPropertyName = "Rabatt"
        Me.Rabatt.HeaderText = "Rabatt"
        Me.Rabatt.Name = "Rabatt"
        Me.Rabatt.ReadOnly = True
        Me.Rabatt.Width = 64
        '
        'SteuerSatzNr
        '
        Me.SteuerSatzNr.DataPropertyName = "SteuerSatzNr"
        Me.SteuerSatzNr.HeaderText = "SteuerSatzNr"
        Me.SteuerSatzNr.Name = "SteuerSatzNr"
        Me.SteuerSatzNr.ReadOnly = True
        Me.SteuerSatzNr.Width = 95
        '
        'VKSummeRabDataGridViewTextBoxColumn
        '
        Me.VKSummeRabDataGridViewTextBoxColumn.DataPropertyName = "VKSummeRab"
        Me.VKSummeRabDataGridViewTextBoxColumn.HeaderText = "VKSummeRab"
        Me.VKSummeRabDataGridViewTextBoxColumn.Name = "VKSummeRabDataGridViewTextBoxColumn"
        Me.VKSummeRabDataGridViewTextBoxColumn.ReadOnly = True
        Me.VKSummeRabDataGridViewTextBoxColumn.Width = 101
        '
        'VortextDGV
        '
        Me.VortextDGV.DataPropertyName = "Vortext"
        Me.VortextDGV.HeaderText = "Vortext"
        Me.VortextDGV.Name = "VortextDGV"
        Me.VortextDGV.ReadOnly = True
        Me.VortextDGV.Width = 65
        '
        'SchriftartVT
        '
        Me.SchriftartVT.DataPropertyName = "SchriftartVT"
        Me.SchriftartVT.HeaderText = "SchriftartVT"
        Me.SchriftartVT.Name = "SchriftartVT"
        Me.SchriftartVT.ReadOnly = True
        Me.SchriftartVT.Width = 88
        '
        'SchriftgrösseVT
        '
        Me.SchriftgrösseVT.DataPropertyName = "SchriftgrösseVT"
        Me.SchriftgrösseVT.HeaderText = "SchriftgrösseVT"
        Me.SchriftgrösseVT.Name = "SchriftgrösseVT"
        Me.SchriftgrösseVT.ReadOnly = True
        Me.SchriftgrösseVT.Width = 107
        '
        'SchriftstilFettVT
        '
        Me.SchriftstilFettVT.DataPropertyName = "SchriftstilFettVT"
        Me.SchriftstilFettVT.HeaderText = "SchriftstilFettVT"
        Me.SchriftstilFettVT.Name = "SchriftstilFettVT"
        Me.SchriftstilFettVT.ReadOnly = True
        Me.SchriftstilFettVT.Width = 87
        '
        'SchriftstilKursivVT
        '
        Me.SchriftstilKursivVT.DataPropertyName = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.HeaderText = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.Name = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.ReadOnly = True
        Me.SchriftstilKursivVT.Width = 98
        '
        'UnterstrichenVT
        '
        Me.UnterstrichenVT.DataPropertyName = "UnterstrichenVT"
        Me.UnterstrichenVT.HeaderText = "UnterstrichenVT"
        Me.UnterstrichenVT.Name = "UnterstrichenVT"
        Me.UnterstrichenVT.ReadOnly = True
        Me.UnterstrichenVT.Width = 90
        '
        'FarbeVT
        '
        Me.FarbeVT.DataPropertyName = "FarbeVT"
        Me.FarbeVT.HeaderText = "FarbeVT"
        Me.FarbeVT.Name = "FarbeVT"
        Me.FarbeVT.ReadOnly = True
        Me.FarbeVT.Width = 73
        '
        'EndtextDGV
        '
        Me.EndtextDGV.DataPropertyName = "Endtext"
        Me.EndtextDGV.HeaderText = "Endtext"
        Me.EndtextDGV.Name = "EndtextDGV"
        Me.EndtextDGV.ReadOnly = True
        Me.EndtextDGV.Width = 68
        '
        'SchriftartET
        '
        Me.SchriftartET.DataPropertyName = "SchriftartET"
        Me.SchriftartET.HeaderText = "SchriftartET"
        Me.SchriftartET.Name = "SchriftartET"
        Me.SchriftartET.ReadOnly = True
        Me.SchriftartET.Width = 88
        '
        'SchriftgrösseET
        '
        Me.SchriftgrösseET.DataPropertyName = "SchriftgrösseET"
        Me.SchriftgrösseET.HeaderText = "SchriftgrösseET"
        Me.SchriftgrösseET.Name = "SchriftgrösseET"
        Me.SchriftgrösseET.ReadOnly = True
        Me.SchriftgrösseET.Width = 107
        '
        'SchriftstilFettET
        '
        Me.SchriftstilFettET.DataPropertyName = "SchriftstilFettET"
        Me.SchriftstilFettET.HeaderText = "SchriftstilFettET"
        Me.SchriftstilFettET.Name = "SchriftstilFettET"
        Me.SchriftstilFettET.ReadOnly = True
        Me.SchriftstilFettET.Width = 87
        '
        'SchriftstilKursivET
        '
        Me.SchriftstilKursivET.DataPropertyName = "SchriftstilKursivET"
        Me.SchriftstilKursivET.HeaderText = "SchriftstilKursivET"
        Me.SchriftstilKursivET.Name = "SchriftstilKursivET"
        Me.SchriftstilKursivET.ReadOnly = True
        Me.SchriftstilKursivET.Width = 98
        '
        'UnterstrichenET
        '
        Me.UnterstrichenET.DataPropertyName = "UnterstrichenET"
        Me.UnterstrichenET.HeaderText = "UnterstrichenET"
        Me.UnterstrichenET.Name = "UnterstrichenET"
        Me.UnterstrichenET.ReadOnly = True
        Me.UnterstrichenET.Width = 90
        '
        'FarbeET
        '
        Me.FarbeET.DataPropertyName = "FarbeET"
        Me.FarbeET.HeaderText = "FarbeET"
        Me.FarbeET.Name = "FarbeET"
        Me.FarbeET.ReadOnly = True
        Me.FarbeET.Width = 73
        '
        'Vorgangsart
        '
        Me.Vorgangsart.DataPropertyName = "Vorgangsart"
        Me.Vorgangsart.HeaderText = "Vorgangsart"
        Me.Vorgangsart.Name = "Vorgangsart"
        Me.Vorgangsart.ReadOnly = True
        Me.Vorgangsart.Width = 89
        '
        'Benutzer
        '
        Me.Benutzer.DataPropertyName = "Benutzer"
        Me.Benutzer.HeaderText = "Benutzer"
        Me.Benutzer.Name = "Benutzer"
        Me.Benutzer.ReadOnly = True
        Me.Benutzer.Width = 74
        '
        'HerkunftNr
        '
        Me.HerkunftNr.DataPropertyName = "HerkunftNr"
        Me.HerkunftNr.HeaderText = "HerkunftNr"
        Me.HerkunftNr.Name = "HerkunftNr"
        Me.HerkunftNr.ReadOnly = True
        Me.HerkunftNr.Width = 84
        '
        'HerkunftArt
        '
        Me.HerkunftArt.DataPropertyName = "HerkunftArt"
        Me.HerkunftArt.HeaderText = "HerkunftArt"
        Me.HerkunftArt.Name = "HerkunftArt"
        Me.HerkunftArt.ReadOnly = True
        Me.HerkunftArt.Width = 86
        '
        'Gebucht
        '
        Me.Gebucht.DataPropertyName = "Gebucht"
        Me.Gebucht.HeaderText = "Gebucht"
        Me.Gebucht.Name = "Gebucht"
        Me.Gebucht.ReadOnly = True
        Me.Gebucht.Width = 54
        '
        'abgeschlossen
        '
        Me.abgeschlossen.DataPropertyName = "abgeschlossen"
        Me.abgeschlossen.HeaderText = "abgeschlossen"
        Me.abgeschlossen.Name = "abgeschlossen"
        Me.abgeschlossen.ReadOnly = True
        Me.abgeschlossen.Width = 84
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn54.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        Me.DataGridViewTextBoxColumn54.Width = 151
        '
        'Steuerbetrag
        '
        Me.Steuerbetrag.DataPropertyName = "Steuerbetrag"
        Me.Steuerbetrag.HeaderText = "Steuerbetrag"
        Me.Steuerbetrag.Name = "Steuerbetrag"
        Me.Steuerbetrag.ReadOnly = True
        Me.Steuerbetrag.Width = 93
        '
        'Bruttobetrag
        '
        Me.Bruttobetrag.DataPropertyName = "Bruttobetrag"
        Me.Bruttobetrag.HeaderText = "Bruttobetrag"
        Me.Bruttobetrag.Name = "Bruttobetrag"
        Me.Bruttobetrag.ReadOnly = True
        Me.Bruttobetrag.Width = 90
        '
        'SteuerSatz
        '
        Me.SteuerSatz.DataPropertyName = "SteuerSatz"
        Me.SteuerSatz.HeaderText = "SteuerSatz"
        Me.SteuerSatz.Name = "SteuerSatz"
        Me.SteuerSatz.ReadOnly = True
        Me.SteuerSatz.Width = 84
        '
        'Anrede
        '
        Me.Anrede.DataPropertyName = "Anrede"
        Me.Anrede.HeaderText = "Anrede"
        Me.Anrede.Name = "Anrede"
        Me.Anrede.ReadOnly = True
        Me.Anrede.Width = 66
        '
        'Mail
        '
        Me.Mail.DataPropertyName = "Mail"
        Me.Mail.HeaderText = "Mail"
        Me.Mail.Name = "Mail"
        Me.Mail.ReadOnly = True
        Me.Mail.Width = 51
        '
        'VorgaengeBindingSource
        '
        Me.VorgaengeBindingSource.DataMember = "Vorgaenge"
        Me.VorgaengeBindingSource.DataSource = Me.SFDataDataSet
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Blue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 24
        Me.ListBox1.Items.AddRange(New Object() {"Angebot", "Auftrag", "Lieferschein", "Rechnung", "Gutschrift"})
        Me.ListBox1.Location = New System.Drawing.Point(0, 1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox1.Size = New System.Drawing.Size(121, 124)
        Me.ListBox1.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Wählen Sie hier die Vorgangsart." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wenn Sie in der Liste auf einen Vorgang clic" & _
        "ken, werden die Felder Ertrag und Kalkulationsfaktor gefüllt.")
        '
        'ButtonVorgSpeichern
        '
        Me.ButtonVorgSpeichern.Location = New System.Drawing.Point(332, 143)
        Me.ButtonVorgSpeichern.Name = "ButtonVorgSpeichern"
        Me.ButtonVorgSpeichern.Size = New System.Drawing.Size(77, 22)
        Me.ButtonVorgSpeichern.TabIndex = 213
        Me.ButtonVorgSpeichern.Text = "Speichern"
        Me.ButtonVorgSpeichern.UseVisualStyleBackColor = True
        '
        'VorgangsnummerTextBox
        '
        Me.VorgangsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vorgangsnummer", True))
        Me.VorgangsnummerTextBox.Location = New System.Drawing.Point(104, 19)
        Me.VorgangsnummerTextBox.Name = "VorgangsnummerTextBox"
        Me.VorgangsnummerTextBox.ReadOnly = True
        Me.VorgangsnummerTextBox.Size = New System.Drawing.Size(146, 20)
        Me.VorgangsnummerTextBox.TabIndex = 218
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(104, 39)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.ReadOnly = True
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(146, 20)
        Me.OberbegriffTextBox.TabIndex = 222
        '
        'KundenNrTextBox
        '
        Me.KundenNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "KundenNr", True))
        Me.KundenNrTextBox.Location = New System.Drawing.Point(104, 59)
        Me.KundenNrTextBox.Name = "KundenNrTextBox"
        Me.KundenNrTextBox.ReadOnly = True
        Me.KundenNrTextBox.Size = New System.Drawing.Size(146, 20)
        Me.KundenNrTextBox.TabIndex = 224
        '
        'GedrucktCheckBox
        '
        Me.GedrucktCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "gedruckt", True))
        Me.GedrucktCheckBox.Enabled = False
        Me.GedrucktCheckBox.Location = New System.Drawing.Point(354, 17)
        Me.GedrucktCheckBox.Name = "GedrucktCheckBox"
        Me.GedrucktCheckBox.Size = New System.Drawing.Size(15, 24)
        Me.GedrucktCheckBox.TabIndex = 236
        Me.GedrucktCheckBox.UseVisualStyleBackColor = True
        '
        'ImRABuchCheckBox
        '
        Me.ImRABuchCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "imRABuch", True))
        Me.ImRABuchCheckBox.Enabled = False
        Me.ImRABuchCheckBox.Location = New System.Drawing.Point(354, 37)
        Me.ImRABuchCheckBox.Name = "ImRABuchCheckBox"
        Me.ImRABuchCheckBox.Size = New System.Drawing.Size(15, 24)
        Me.ImRABuchCheckBox.TabIndex = 240
        Me.ImRABuchCheckBox.UseVisualStyleBackColor = True
        '
        'EKSummeTextBox
        '
        Me.EKSummeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "EKSumme", True))
        Me.EKSummeTextBox.Location = New System.Drawing.Point(483, 77)
        Me.EKSummeTextBox.Name = "EKSummeTextBox"
        Me.EKSummeTextBox.ReadOnly = True
        Me.EKSummeTextBox.Size = New System.Drawing.Size(94, 20)
        Me.EKSummeTextBox.TabIndex = 246
        '
        'VKSummeTextBox
        '
        Me.VKSummeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "VKSumme", True))
        Me.VKSummeTextBox.Location = New System.Drawing.Point(483, 19)
        Me.VKSummeTextBox.Name = "VKSummeTextBox"
        Me.VKSummeTextBox.ReadOnly = True
        Me.VKSummeTextBox.Size = New System.Drawing.Size(94, 20)
        Me.VKSummeTextBox.TabIndex = 248
        '
        'BruttoKalkCheckBox
        '
        Me.BruttoKalkCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "BruttoKalk", True))
        Me.BruttoKalkCheckBox.Enabled = False
        Me.BruttoKalkCheckBox.Location = New System.Drawing.Point(354, 59)
        Me.BruttoKalkCheckBox.Name = "BruttoKalkCheckBox"
        Me.BruttoKalkCheckBox.Size = New System.Drawing.Size(15, 24)
        Me.BruttoKalkCheckBox.TabIndex = 250
        Me.BruttoKalkCheckBox.UseVisualStyleBackColor = True
        Me.BruttoKalkCheckBox.Visible = False
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(483, 39)
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.ReadOnly = True
        Me.RabattTextBox.Size = New System.Drawing.Size(94, 20)
        Me.RabattTextBox.TabIndex = 252
        '
        'VKSummeRabTextBox
        '
        Me.VKSummeRabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "VKSummeRab", True))
        Me.VKSummeRabTextBox.Location = New System.Drawing.Point(483, 59)
        Me.VKSummeRabTextBox.Name = "VKSummeRabTextBox"
        Me.VKSummeRabTextBox.ReadOnly = True
        Me.VKSummeRabTextBox.Size = New System.Drawing.Size(94, 20)
        Me.VKSummeRabTextBox.TabIndex = 258
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxAbschläge)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.BebuchtCheckBox)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonEnde)
        Me.GroupBox1.Controls.Add(Me.ButtonTempPos)
        Me.GroupBox1.Controls.Add(Me.ButtonRefreshNachNeu)
        Me.GroupBox1.Controls.Add(Me.ButtonVorgSpeichern)
        Me.GroupBox1.Controls.Add(OffizielleVorgangsnummerLabel)
        Me.GroupBox1.Controls.Add(Me.ButtonNetLocks)
        Me.GroupBox1.Controls.Add(Me.OffizielleVorgangsnummerTextBox)
        Me.GroupBox1.Controls.Add(AbgeschlossenLabel)
        Me.GroupBox1.Controls.Add(Me.AbgeschlossenCheckBox)
        Me.GroupBox1.Controls.Add(Me.VorgKopierenButton)
        Me.GroupBox1.Controls.Add(GebuchtLabel)
        Me.GroupBox1.Controls.Add(Me.GebuchtCheckBox)
        Me.GroupBox1.Controls.Add(HerkunftArtLabel)
        Me.GroupBox1.Controls.Add(Me.SuchBoxVorg)
        Me.GroupBox1.Controls.Add(Me.HerkunftArtTextBox)
        Me.GroupBox1.Controls.Add(HerkunftNrLabel)
        Me.GroupBox1.Controls.Add(Me.HerkunftNrTextBox)
        Me.GroupBox1.Controls.Add(Me.NetlockCheckBox)
        Me.GroupBox1.Controls.Add(Me.VorgLöschButton)
        Me.GroupBox1.Controls.Add(Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ErtragTextBox)
        Me.GroupBox1.Controls.Add(Me.LabelRO)
        Me.GroupBox1.Controls.Add(ROLabel)
        Me.GroupBox1.Controls.Add(Me.KFTextBox)
        Me.GroupBox1.Controls.Add(Me.ROCheckBox)
        Me.GroupBox1.Controls.Add(VorgangsnummerLabel)
        Me.GroupBox1.Controls.Add(Me.EKSummeTextBox)
        Me.GroupBox1.Controls.Add(Me.EKSummeLabel)
        Me.GroupBox1.Controls.Add(Me.VorgangsnummerTextBox)
        Me.GroupBox1.Controls.Add(OberbegriffLabel)
        Me.GroupBox1.Controls.Add(Me.OberbegriffTextBox)
        Me.GroupBox1.Controls.Add(KundenNrLabel)
        Me.GroupBox1.Controls.Add(Me.KundenNrTextBox)
        Me.GroupBox1.Controls.Add(GedrucktLabel)
        Me.GroupBox1.Controls.Add(Me.GedrucktCheckBox)
        Me.GroupBox1.Controls.Add(ImRABuchLabel)
        Me.GroupBox1.Controls.Add(Me.ImRABuchCheckBox)
        Me.GroupBox1.Controls.Add(VKSummeLabel)
        Me.GroupBox1.Controls.Add(Me.VKSummeTextBox)
        Me.GroupBox1.Controls.Add(BruttoKalkLabel)
        Me.GroupBox1.Controls.Add(Me.BruttoKalkCheckBox)
        Me.GroupBox1.Controls.Add(RabattLabel)
        Me.GroupBox1.Controls.Add(Me.RabattTextBox)
        Me.GroupBox1.Controls.Add(VKSummeRabLabel)
        Me.GroupBox1.Controls.Add(Me.VKSummeRabTextBox)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox1.Location = New System.Drawing.Point(149, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1112, 177)
        Me.GroupBox1.TabIndex = 259
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vorgangswerte - NETTO"
        '
        'TextBoxAbschläge
        '
        Me.TextBoxAbschläge.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxAbschläge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "HerkunftNr", True))
        Me.TextBoxAbschläge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAbschläge.ForeColor = System.Drawing.Color.Red
        Me.TextBoxAbschläge.Location = New System.Drawing.Point(686, 17)
        Me.TextBoxAbschläge.Name = "TextBoxAbschläge"
        Me.TextBoxAbschläge.ReadOnly = True
        Me.TextBoxAbschläge.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxAbschläge.TabIndex = 372
        '
        'BebuchtCheckBox
        '
        Me.BebuchtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "Gebucht", True))
        Me.BebuchtCheckBox.Enabled = False
        Me.BebuchtCheckBox.Location = New System.Drawing.Point(738, 104)
        Me.BebuchtCheckBox.Name = "BebuchtCheckBox"
        Me.BebuchtCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.BebuchtCheckBox.TabIndex = 370
        Me.BebuchtCheckBox.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(828, 67)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(48, 37)
        Me.Button1.TabIndex = 368
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.LinksBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(954, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(152, 21)
        Me.ComboBox1.TabIndex = 367
        Me.ComboBox1.ValueMember = "Link"
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.SFDataDataSet
        '
        'ButtonEnde
        '
        Me.ButtonEnde.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEnde.Location = New System.Drawing.Point(832, 144)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(60, 22)
        Me.ButtonEnde.TabIndex = 366
        Me.ButtonEnde.Text = "Ende"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'ButtonTempPos
        '
        Me.ButtonTempPos.Location = New System.Drawing.Point(988, 81)
        Me.ButtonTempPos.Name = "ButtonTempPos"
        Me.ButtonTempPos.Size = New System.Drawing.Size(118, 20)
        Me.ButtonTempPos.TabIndex = 364
        Me.ButtonTempPos.Text = "Temp.Pos.:"
        Me.ButtonTempPos.UseVisualStyleBackColor = True
        Me.ButtonTempPos.Visible = False
        '
        'ButtonRefreshNachNeu
        '
        Me.ButtonRefreshNachNeu.Location = New System.Drawing.Point(817, 11)
        Me.ButtonRefreshNachNeu.Name = "ButtonRefreshNachNeu"
        Me.ButtonRefreshNachNeu.Size = New System.Drawing.Size(60, 20)
        Me.ButtonRefreshNachNeu.TabIndex = 361
        Me.ButtonRefreshNachNeu.Text = "Refresh"
        Me.ButtonRefreshNachNeu.UseVisualStyleBackColor = True
        Me.ButtonRefreshNachNeu.Visible = False
        '
        'ButtonNetLocks
        '
        Me.ButtonNetLocks.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonNetLocks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNetLocks.Location = New System.Drawing.Point(657, 144)
        Me.ButtonNetLocks.Name = "ButtonNetLocks"
        Me.ButtonNetLocks.Size = New System.Drawing.Size(77, 22)
        Me.ButtonNetLocks.TabIndex = 363
        Me.ButtonNetLocks.Text = "NetLocks"
        Me.ButtonNetLocks.UseVisualStyleBackColor = True
        Me.ButtonNetLocks.Visible = False
        '
        'OffizielleVorgangsnummerTextBox
        '
        Me.OffizielleVorgangsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "offizielleVorgangsnummer", True))
        Me.OffizielleVorgangsnummerTextBox.Location = New System.Drawing.Point(686, 77)
        Me.OffizielleVorgangsnummerTextBox.Name = "OffizielleVorgangsnummerTextBox"
        Me.OffizielleVorgangsnummerTextBox.ReadOnly = True
        Me.OffizielleVorgangsnummerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OffizielleVorgangsnummerTextBox.TabIndex = 358
        '
        'AbgeschlossenCheckBox
        '
        Me.AbgeschlossenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "abgeschlossen", True))
        Me.AbgeschlossenCheckBox.Enabled = False
        Me.AbgeschlossenCheckBox.Location = New System.Drawing.Point(657, 104)
        Me.AbgeschlossenCheckBox.Name = "AbgeschlossenCheckBox"
        Me.AbgeschlossenCheckBox.Size = New System.Drawing.Size(22, 24)
        Me.AbgeschlossenCheckBox.TabIndex = 357
        Me.AbgeschlossenCheckBox.UseVisualStyleBackColor = True
        '
        'VorgKopierenButton
        '
        Me.VorgKopierenButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.VorgKopierenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorgKopierenButton.Location = New System.Drawing.Point(249, 143)
        Me.VorgKopierenButton.Name = "VorgKopierenButton"
        Me.VorgKopierenButton.Size = New System.Drawing.Size(77, 22)
        Me.VorgKopierenButton.TabIndex = 354
        Me.VorgKopierenButton.Text = "Kopieren"
        Me.VorgKopierenButton.UseVisualStyleBackColor = True
        '
        'GebuchtCheckBox
        '
        Me.GebuchtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "Gebucht", True))
        Me.GebuchtCheckBox.Location = New System.Drawing.Point(537, 106)
        Me.GebuchtCheckBox.Name = "GebuchtCheckBox"
        Me.GebuchtCheckBox.Size = New System.Drawing.Size(18, 24)
        Me.GebuchtCheckBox.TabIndex = 356
        Me.GebuchtCheckBox.UseVisualStyleBackColor = True
        '
        'SuchBoxVorg
        '
        Me.SuchBoxVorg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SuchBoxVorg.Controls.Add(Me.CheckBoxOhneAbgeschl)
        Me.SuchBoxVorg.Controls.Add(Me.FragmentTextBox)
        Me.SuchBoxVorg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuchBoxVorg.Location = New System.Drawing.Point(898, 107)
        Me.SuchBoxVorg.Name = "SuchBoxVorg"
        Me.SuchBoxVorg.Size = New System.Drawing.Size(208, 62)
        Me.SuchBoxVorg.TabIndex = 349
        Me.SuchBoxVorg.TabStop = False
        Me.SuchBoxVorg.Text = "VOLLTEXT - Suche"
        '
        'CheckBoxOhneAbgeschl
        '
        Me.CheckBoxOhneAbgeschl.AutoSize = True
        Me.CheckBoxOhneAbgeschl.Checked = True
        Me.CheckBoxOhneAbgeschl.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxOhneAbgeschl.Location = New System.Drawing.Point(6, 38)
        Me.CheckBoxOhneAbgeschl.Name = "CheckBoxOhneAbgeschl"
        Me.CheckBoxOhneAbgeschl.Size = New System.Drawing.Size(130, 17)
        Me.CheckBoxOhneAbgeschl.TabIndex = 364
        Me.CheckBoxOhneAbgeschl.Text = "ohne abgeschlossene"
        Me.CheckBoxOhneAbgeschl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxOhneAbgeschl.UseVisualStyleBackColor = True
        '
        'FragmentTextBox
        '
        Me.FragmentTextBox.Location = New System.Drawing.Point(6, 15)
        Me.FragmentTextBox.Name = "FragmentTextBox"
        Me.FragmentTextBox.Size = New System.Drawing.Size(191, 20)
        Me.FragmentTextBox.TabIndex = 0
        '
        'HerkunftArtTextBox
        '
        Me.HerkunftArtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "HerkunftArt", True))
        Me.HerkunftArtTextBox.Location = New System.Drawing.Point(686, 57)
        Me.HerkunftArtTextBox.Name = "HerkunftArtTextBox"
        Me.HerkunftArtTextBox.ReadOnly = True
        Me.HerkunftArtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HerkunftArtTextBox.TabIndex = 355
        '
        'HerkunftNrTextBox
        '
        Me.HerkunftNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "HerkunftNr", True))
        Me.HerkunftNrTextBox.Location = New System.Drawing.Point(686, 37)
        Me.HerkunftNrTextBox.Name = "HerkunftNrTextBox"
        Me.HerkunftNrTextBox.ReadOnly = True
        Me.HerkunftNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HerkunftNrTextBox.TabIndex = 354
        '
        'NetlockCheckBox
        '
        Me.NetlockCheckBox.Enabled = False
        Me.NetlockCheckBox.Location = New System.Drawing.Point(441, 106)
        Me.NetlockCheckBox.Name = "NetlockCheckBox"
        Me.NetlockCheckBox.Size = New System.Drawing.Size(13, 24)
        Me.NetlockCheckBox.TabIndex = 353
        Me.NetlockCheckBox.UseVisualStyleBackColor = True
        '
        'VorgLöschButton
        '
        Me.VorgLöschButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorgLöschButton.ForeColor = System.Drawing.Color.Red
        Me.VorgLöschButton.Location = New System.Drawing.Point(537, 143)
        Me.VorgLöschButton.Name = "VorgLöschButton"
        Me.VorgLöschButton.Size = New System.Drawing.Size(114, 22)
        Me.VorgLöschButton.TabIndex = 352
        Me.VorgLöschButton.Text = "Vorgang Löschen"
        Me.VorgLöschButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 260
        Me.Label1.Text = "Ertrag :"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(256, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 261
        Me.Label2.Text = "Kalkfaktor :"
        Me.Label2.Visible = False
        '
        'ErtragTextBox
        '
        Me.ErtragTextBox.Location = New System.Drawing.Point(104, 78)
        Me.ErtragTextBox.Name = "ErtragTextBox"
        Me.ErtragTextBox.ReadOnly = True
        Me.ErtragTextBox.Size = New System.Drawing.Size(146, 20)
        Me.ErtragTextBox.TabIndex = 259
        Me.ErtragTextBox.Visible = False
        '
        'LabelRO
        '
        Me.LabelRO.AutoSize = True
        Me.LabelRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRO.ForeColor = System.Drawing.Color.Red
        Me.LabelRO.Location = New System.Drawing.Point(6, 109)
        Me.LabelRO.Name = "LabelRO"
        Me.LabelRO.Size = New System.Drawing.Size(215, 16)
        Me.LabelRO.TabIndex = 351
        Me.LabelRO.Text = "Vorgang ist schreibgeschützt !"
        Me.LabelRO.Visible = False
        '
        'KFTextBox
        '
        Me.KFTextBox.Location = New System.Drawing.Point(323, 79)
        Me.KFTextBox.Name = "KFTextBox"
        Me.KFTextBox.ReadOnly = True
        Me.KFTextBox.Size = New System.Drawing.Size(46, 20)
        Me.KFTextBox.TabIndex = 262
        Me.KFTextBox.Visible = False
        '
        'ROCheckBox
        '
        Me.ROCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "RO", True))
        Me.ROCheckBox.Location = New System.Drawing.Point(350, 106)
        Me.ROCheckBox.Name = "ROCheckBox"
        Me.ROCheckBox.Size = New System.Drawing.Size(13, 24)
        Me.ROCheckBox.TabIndex = 350
        Me.ROCheckBox.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.AutoScroll = True
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1106, 158)
        Me.ShapeContainer1.TabIndex = 365
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Red
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -9
        Me.LineShape2.X2 = 893
        Me.LineShape2.Y1 = 152
        Me.LineShape2.Y2 = 152
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Red
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 902
        Me.LineShape1.Y1 = 124
        Me.LineShape1.Y2 = 124
        '
        'AusblendButton
        '
        Me.AusblendButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AusblendButton.ForeColor = System.Drawing.Color.Black
        Me.AusblendButton.Location = New System.Drawing.Point(121, 78)
        Me.AusblendButton.Name = "AusblendButton"
        Me.AusblendButton.Size = New System.Drawing.Size(30, 21)
        Me.AusblendButton.TabIndex = 348
        Me.AusblendButton.Text = "X"
        Me.ToolTip1.SetToolTip(Me.AusblendButton, "EK Ein-/Ausblenden")
        Me.AusblendButton.UseVisualStyleBackColor = True
        '
        'DataGridViewTempVorg
        '
        Me.DataGridViewTempVorg.AllowUserToAddRows = False
        Me.DataGridViewTempVorg.AllowUserToDeleteRows = False
        Me.DataGridViewTempVorg.AllowUserToOrderColumns = True
        Me.DataGridViewTempVorg.AutoGenerateColumns = False
        Me.DataGridViewTempVorg.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewTempVorg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTempVorg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn55, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.offizielleVorgangsnummer, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61})
        Me.DataGridViewTempVorg.DataSource = Me.VorgTempBindingSource
        Me.DataGridViewTempVorg.Location = New System.Drawing.Point(5, 255)
        Me.DataGridViewTempVorg.Name = "DataGridViewTempVorg"
        Me.DataGridViewTempVorg.ReadOnly = True
        Me.DataGridViewTempVorg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTempVorg.Size = New System.Drawing.Size(1239, 97)
        Me.DataGridViewTempVorg.TabIndex = 359
        Me.ToolTip1.SetToolTip(Me.DataGridViewTempVorg, "Click auf den Spaltenkopf sortiert die Tabelle nach dieser Spalte!")
        Me.DataGridViewTempVorg.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 43
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 114
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn26.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn27.HeaderText = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 108
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 66
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 66
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = 84
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn31.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = 81
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn32.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 101
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Width = 55
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Width = 29
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Width = 63
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Width = 62
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = 67
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn34.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Width = 52
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Width = 46
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn36.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Width = 92
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Width = 62
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn38.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Width = 57
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn39.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Width = 81
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Width = 64
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn41.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Width = 95
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn42.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Width = 101
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Vortext"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Vortext"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Width = 65
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "SchriftartVT"
        Me.DataGridViewTextBoxColumn44.HeaderText = "SchriftartVT"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Width = 88
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn45.HeaderText = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Width = 107
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.Width = 87
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        Me.DataGridViewCheckBoxColumn6.Width = 98
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Width = 90
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "FarbeVT"
        Me.DataGridViewTextBoxColumn46.HeaderText = "FarbeVT"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        Me.DataGridViewTextBoxColumn46.Width = 73
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Endtext"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Endtext"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 68
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "SchriftartET"
        Me.DataGridViewTextBoxColumn48.HeaderText = "SchriftartET"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Width = 88
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn49.HeaderText = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        Me.DataGridViewTextBoxColumn49.Width = 107
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        Me.DataGridViewCheckBoxColumn8.Width = 87
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ReadOnly = True
        Me.DataGridViewCheckBoxColumn9.Width = 98
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.ReadOnly = True
        Me.DataGridViewCheckBoxColumn10.Width = 90
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "FarbeET"
        Me.DataGridViewTextBoxColumn50.HeaderText = "FarbeET"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        Me.DataGridViewTextBoxColumn50.Width = 73
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        Me.DataGridViewTextBoxColumn51.Width = 89
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        Me.DataGridViewTextBoxColumn52.Width = 74
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "HerkunftNr"
        Me.DataGridViewTextBoxColumn53.HeaderText = "HerkunftNr"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Width = 84
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "HerkunftArt"
        Me.DataGridViewTextBoxColumn55.HeaderText = "HerkunftArt"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        Me.DataGridViewTextBoxColumn55.Width = 86
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.ReadOnly = True
        Me.DataGridViewCheckBoxColumn11.Width = 54
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.ReadOnly = True
        Me.DataGridViewCheckBoxColumn12.Width = 84
        '
        'offizielleVorgangsnummer
        '
        Me.offizielleVorgangsnummer.DataPropertyName = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.HeaderText = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.Name = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.ReadOnly = True
        Me.offizielleVorgangsnummer.Width = 151
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        Me.DataGridViewTextBoxColumn56.Width = 93
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        Me.DataGridViewTextBoxColumn57.Width = 90
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn59.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        Me.DataGridViewTextBoxColumn59.Width = 84
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        Me.DataGridViewTextBoxColumn60.Width = 66
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        Me.DataGridViewTextBoxColumn61.Width = 51
        '
        'VorgTempBindingSource
        '
        Me.VorgTempBindingSource.DataMember = "VorgTemp"
        Me.VorgTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'ButtonFortführen
        '
        Me.ButtonFortführen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonFortführen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonFortführen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFortführen.Location = New System.Drawing.Point(0, 126)
        Me.ButtonFortführen.Name = "ButtonFortführen"
        Me.ButtonFortführen.Size = New System.Drawing.Size(122, 20)
        Me.ButtonFortführen.TabIndex = 362
        Me.ButtonFortführen.Text = "Fortführen"
        Me.ButtonFortführen.UseVisualStyleBackColor = False
        '
        'VorgaengeBindingSource1
        '
        Me.VorgaengeBindingSource1.DataMember = "Vorgaenge"
        Me.VorgaengeBindingSource1.DataSource = Me.SFDataDataSet
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 20)
        Me.Label3.TabIndex = 260
        Me.Label3.Text = "Vorgänge"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 520)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 20)
        Me.Label4.TabIndex = 261
        Me.Label4.Text = "Vorgangspositionen"
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'VorgaengeTableAdapter
        '
        Me.VorgaengeTableAdapter.ClearBeforeFill = True
        '
        'VorgangsPositionenTableAdapter
        '
        Me.VorgangsPositionenTableAdapter.ClearBeforeFill = True
        '
        'VorgPosTempTableAdapter
        '
        Me.VorgPosTempTableAdapter.ClearBeforeFill = True
        '
        'VorgBearbButton
        '
        Me.VorgBearbButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VorgBearbButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorgBearbButton.Location = New System.Drawing.Point(315, 144)
        Me.VorgBearbButton.Name = "VorgBearbButton"
        Me.VorgBearbButton.Size = New System.Drawing.Size(77, 22)
        Me.VorgBearbButton.TabIndex = 353
        Me.VorgBearbButton.Text = "Bearbeiten"
        Me.VorgBearbButton.UseVisualStyleBackColor = False
        '
        'VorgNeuButton
        '
        Me.VorgNeuButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VorgNeuButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VorgNeuButton.Location = New System.Drawing.Point(232, 144)
        Me.VorgNeuButton.Name = "VorgNeuButton"
        Me.VorgNeuButton.Size = New System.Drawing.Size(77, 22)
        Me.VorgNeuButton.TabIndex = 351
        Me.VorgNeuButton.Text = "Neu"
        Me.VorgNeuButton.UseVisualStyleBackColor = False
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'Report1
        '
        Me.Report1.ReportResourceString = ""
        Me.Report1.StoreInResources = False
        Me.Report1.RegisterData(Me.SFDataDataSet, "SFDataDataSet")
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AbschlägeTableAdapter = Nothing
        Me.TableAdapterManager.ActiveUserTableAdapter = Nothing
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BackupsTableAdapter = Nothing
        Me.TableAdapterManager.BankenTableAdapter = Nothing
        Me.TableAdapterManager.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager.BuchungenTableAdapter = Nothing
        Me.TableAdapterManager.DokArchivTableAdapter = Nothing
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LieferantenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Nothing
        Me.TableAdapterManager.MailJournalTableAdapter = Nothing
        Me.TableAdapterManager.MailTableAdapter = Nothing
        Me.TableAdapterManager.MEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.NetLocksTableAdapter = Nothing
        Me.TableAdapterManager.PrintConfigTableAdapter = Nothing
        Me.TableAdapterManager.SMTPServerTableAdapter = Nothing
        Me.TableAdapterManager.SperrKZTableAdapter = Nothing
        Me.TableAdapterManager.SteuerSaetzeTableAdapter = Nothing
        Me.TableAdapterManager.TextbausteineTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VorgaengeTableAdapter = Me.VorgaengeTableAdapter
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Me.VorgangsPositionenTableAdapter
        Me.TableAdapterManager.VorgPosTempTableAdapter = Me.VorgPosTempTableAdapter
        Me.TableAdapterManager.VorgTempTableAdapter = Me.VorgTempTableAdapter
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'VorgTempTableAdapter
        '
        Me.VorgTempTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'VorgPosTempBindingSource
        '
        Me.VorgPosTempBindingSource.DataMember = "VorgPosTemp"
        Me.VorgPosTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'EnvironmentSettings1
        '
        DesignerSettings2.ApplicationConnection = Nothing
        DesignerSettings2.DefaultFont = New System.Drawing.Font("Arial", 10.0!)
        DesignerSettings2.Icon = Nothing
        DesignerSettings2.Restrictions = DesignerRestrictions2
        DesignerSettings2.Text = "Reporteditor - "
        Me.EnvironmentSettings1.DesignerSettings = DesignerSettings2
        EmailSettings2.Address = ""
        EmailSettings2.EnableSSL = True
        EmailSettings2.Host = ""
        EmailSettings2.MessageTemplate = ""
        EmailSettings2.Name = ""
        EmailSettings2.Password = ""
        EmailSettings2.UseMAPI = True
        EmailSettings2.UserName = ""
        Me.EnvironmentSettings1.EmailSettings = EmailSettings2
        PreviewSettings2.AllowPrintToFile = False
        PreviewSettings2.Buttons = CType((((((FastReport.PreviewButtons.Print Or FastReport.PreviewButtons.Save) _
                    Or FastReport.PreviewButtons.Email) _
                    Or FastReport.PreviewButtons.Zoom) _
                    Or FastReport.PreviewButtons.PageSetup) _
                    Or FastReport.PreviewButtons.Navigator) _
                    Or FastReport.PreviewButtons.Close, FastReport.PreviewButtons)
        PreviewSettings2.Icon = CType(resources.GetObject("PreviewSettings2.Icon"), System.Drawing.Icon)
        PreviewSettings2.ShowInTaskbar = True
        PreviewSettings2.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings2
        ReportSettings2.DefaultLanguage = FastReport.Language.Vb
        ReportSettings2.ShowPerformance = True
        Me.EnvironmentSettings1.ReportSettings = ReportSettings2
        Me.EnvironmentSettings1.UIStyle = FastReport.Utils.UIStyle.Office2007Silver
        Me.EnvironmentSettings1.UseOffice2007Form = False
        '
        'DataGridViewTempPos
        '
        Me.DataGridViewTempPos.AllowUserToAddRows = False
        Me.DataGridViewTempPos.AllowUserToDeleteRows = False
        Me.DataGridViewTempPos.AutoGenerateColumns = False
        Me.DataGridViewTempPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTempPos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.VKNettoRabGesamt, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.VorgangsnummerTemp, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn21})
        Me.DataGridViewTempPos.DataSource = Me.VorgPosTempBindingSource
        Me.DataGridViewTempPos.Location = New System.Drawing.Point(16, 358)
        Me.DataGridViewTempPos.MultiSelect = False
        Me.DataGridViewTempPos.Name = "DataGridViewTempPos"
        Me.DataGridViewTempPos.ReadOnly = True
        Me.DataGridViewTempPos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTempPos.Size = New System.Drawing.Size(1228, 105)
        Me.DataGridViewTempPos.TabIndex = 358
        Me.DataGridViewTempPos.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn3.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn11.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn12.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn13.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn14.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn16.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'VKNettoRabGesamt
        '
        Me.VKNettoRabGesamt.DataPropertyName = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.HeaderText = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.Name = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn18.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'VorgangsnummerTemp
        '
        Me.VorgangsnummerTemp.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerTemp.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerTemp.Name = "VorgangsnummerTemp"
        Me.VorgangsnummerTemp.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn21.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'ButtonAkualisieren
        '
        Me.ButtonAkualisieren.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonAkualisieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAkualisieren.Location = New System.Drawing.Point(149, 144)
        Me.ButtonAkualisieren.Name = "ButtonAkualisieren"
        Me.ButtonAkualisieren.Size = New System.Drawing.Size(77, 22)
        Me.ButtonAkualisieren.TabIndex = 360
        Me.ButtonAkualisieren.Text = "Aktualisieren"
        Me.ButtonAkualisieren.UseVisualStyleBackColor = False
        '
        'NetLocksBindingSource
        '
        Me.NetLocksBindingSource.DataMember = "NetLocks"
        Me.NetLocksBindingSource.DataSource = Me.SFDataDataSet
        '
        'NetLocksTableAdapter
        '
        Me.NetLocksTableAdapter.ClearBeforeFill = True
        '
        'NetLocksDataGridView
        '
        Me.NetLocksDataGridView.AutoGenerateColumns = False
        Me.NetLocksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NetLocksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VorgangsnummerLck, Me.VorgangsartLck, Me.LockPC})
        Me.NetLocksDataGridView.DataSource = Me.NetLocksBindingSource
        Me.NetLocksDataGridView.Location = New System.Drawing.Point(916, 173)
        Me.NetLocksDataGridView.Name = "NetLocksDataGridView"
        Me.NetLocksDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NetLocksDataGridView.Size = New System.Drawing.Size(345, 139)
        Me.NetLocksDataGridView.TabIndex = 360
        Me.NetLocksDataGridView.Visible = False
        '
        'VorgangsnummerLck
        '
        Me.VorgangsnummerLck.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerLck.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerLck.Name = "VorgangsnummerLck"
        '
        'VorgangsartLck
        '
        Me.VorgangsartLck.DataPropertyName = "Vorgangsart"
        Me.VorgangsartLck.HeaderText = "Vorgangsart"
        Me.VorgangsartLck.Name = "VorgangsartLck"
        '
        'LockPC
        '
        Me.LockPC.DataPropertyName = "LockPC"
        Me.LockPC.HeaderText = "LockPC"
        Me.LockPC.Name = "LockPC"
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'BuchungenBindingSource
        '
        Me.BuchungenBindingSource.DataMember = "Buchungen"
        Me.BuchungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'BuchungenTableAdapter
        '
        Me.BuchungenTableAdapter.ClearBeforeFill = True
        '
        'AbschlägeTableAdapter
        '
        Me.AbschlägeTableAdapter.ClearBeforeFill = True
        '
        'Faktura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CancelButton = Me.ButtonEnde
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.DataGridViewTempPos)
        Me.Controls.Add(Me.ButtonFortführen)
        Me.Controls.Add(Me.NetLocksDataGridView)
        Me.Controls.Add(Me.ButtonAkualisieren)
        Me.Controls.Add(Me.DataGridViewTempVorg)
        Me.Controls.Add(Me.VorgBearbButton)
        Me.Controls.Add(Me.VorgNeuButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AusblendButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.DataGridViewVorg)
        Me.Controls.Add(Me.DataGridViewPos)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Faktura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Faktura"
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgangsPositionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewVorg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBoxVorg.ResumeLayout(False)
        Me.SuchBoxVorg.PerformLayout()
        CType(Me.DataGridViewTempVorg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgaengeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgPosTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTempPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetLocksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetLocksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
