Partial Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label11 As System.Windows.Forms.Label
        Dim TextLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lieferantenstamm))
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim LNrLabel As System.Windows.Forms.Label
        Dim OberbegriffLabel As System.Windows.Forms.Label
        Dim Name1Label As System.Windows.Forms.Label
        Dim Name2Label As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim LKZLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim PLZPostfachLabel As System.Windows.Forms.Label
        Dim PostfachLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim FunkLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim MailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim UstIdLabel As System.Windows.Forms.Label
        Dim BruttoerfassungLabel As System.Windows.Forms.Label
        Dim StandardZBNrLabel As System.Windows.Forms.Label
        Dim SteuersatzNrLabel As System.Windows.Forms.Label
        Dim EigenKnrLabel As System.Windows.Forms.Label
        Dim RabattLabel As System.Windows.Forms.Label
        Dim Web1NameLabel As System.Windows.Forms.Label
        Dim Web1DomainLabel As System.Windows.Forms.Label
        Dim Web1UserLabel As System.Windows.Forms.Label
        Dim Web1PWLabel As System.Windows.Forms.Label
        Dim Web2NameLabel As System.Windows.Forms.Label
        Dim Web2DomainLabel As System.Windows.Forms.Label
        Dim Web2UserLabel As System.Windows.Forms.Label
        Dim Web2PWLabel As System.Windows.Forms.Label
        Dim Web3NameLabel As System.Windows.Forms.Label
        Dim Web3DomainLabel As System.Windows.Forms.Label
        Dim Web3UserLabel As System.Windows.Forms.Label
        Dim Web3PWLabel As System.Windows.Forms.Label
        Dim MengeLabel As System.Windows.Forms.Label
        Dim VKNettoLabel As System.Windows.Forms.Label
        Dim VKNettoRabLabel As System.Windows.Forms.Label
        Dim VKNettoGesamtLabel As System.Windows.Forms.Label
        Dim VKBruttoGesamtLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim EANLabel As System.Windows.Forms.Label
        Me.LieferantenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web1Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web1Domain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web1User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web1PW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web2Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web2Domain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web2User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web2PW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web3Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web3Domain = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.web3User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Web3PW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.ButtonFilterReset = New System.Windows.Forms.Button()
        Me.EndeButton = New System.Windows.Forms.Button()
        Me.LieferantSuchButton = New System.Windows.Forms.Button()
        Me.LieferantKopierenButton = New System.Windows.Forms.Button()
        Me.LieferantLöschButton = New System.Windows.Forms.Button()
        Me.LieferantNeuButton = New System.Windows.Forms.Button()
        Me.LieferantSpeichernButton = New System.Windows.Forms.Button()
        Me.SuchBox = New System.Windows.Forms.GroupBox()
        Me.Fragment3TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment2TextBox = New System.Windows.Forms.TextBox()
        Me.AbbruchButton = New System.Windows.Forms.Button()
        Me.Fragment1TextBox = New System.Windows.Forms.TextBox()
        Me.LNrTextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.Name1TextBox = New System.Windows.Forms.TextBox()
        Me.Name2TextBox = New System.Windows.Forms.TextBox()
        Me.AnredeTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.LKZTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.PLZPostfachTextBox = New System.Windows.Forms.TextBox()
        Me.PostfachTextBox = New System.Windows.Forms.TextBox()
        Me.Tel1TextBox = New System.Windows.Forms.TextBox()
        Me.Tel2TextBox = New System.Windows.Forms.TextBox()
        Me.FunkTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.UstIdTextBox = New System.Windows.Forms.TextBox()
        Me.BruttoerfassungCheckBox = New System.Windows.Forms.CheckBox()
        Me.StandardZBNrTextBox = New System.Windows.Forms.TextBox()
        Me.SteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.EigenKnrTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ZBSuchButton = New System.Windows.Forms.Button()
        Me.STSuchButton = New System.Windows.Forms.Button()
        Me.FirmaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FesterTagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonAbbruch = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonFiltern = New System.Windows.Forms.Button()
        Me.ButtonResetDate = New System.Windows.Forms.Button()
        Me.DataGridViewMail1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonResetFragment = New System.Windows.Forms.Button()
        Me.ButtonResetDatum1 = New System.Windows.Forms.Button()
        Me.ButtonFiltern1 = New System.Windows.Forms.Button()
        Me.DataGridViewFiles = New System.Windows.Forms.DataGridView()
        Me.DateiName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Speicherort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonEditor = New System.Windows.Forms.Button()
        Me.ButtonWordpad = New System.Windows.Forms.Button()
        Me.DataGridViewMail = New System.Windows.Forms.DataGridView()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.ButtonAusVerzeichnis = New System.Windows.Forms.Button()
        Me.ButtonOOCalc = New System.Windows.Forms.Button()
        Me.ButtonExcel = New System.Windows.Forms.Button()
        Me.ButtonDokLöschen = New System.Windows.Forms.Button()
        Me.ButtonDokÖffnen = New System.Windows.Forms.Button()
        Me.ButtonDateiZufügen = New System.Windows.Forms.Button()
        Me.ButtonDokArt = New System.Windows.Forms.Button()
        Me.ButtonOOWriter = New System.Windows.Forms.Button()
        Me.ButtonWord = New System.Windows.Forms.Button()
        Me.Clip2 = New System.Windows.Forms.PictureBox()
        Me.Web0 = New System.Windows.Forms.PictureBox()
        Me.Web3 = New System.Windows.Forms.PictureBox()
        Me.Web1 = New System.Windows.Forms.PictureBox()
        Me.Web2 = New System.Windows.Forms.PictureBox()
        Me.Clip4 = New System.Windows.Forms.PictureBox()
        Me.Clip3 = New System.Windows.Forms.PictureBox()
        Me.Clip5 = New System.Windows.Forms.PictureBox()
        Me.Clip6 = New System.Windows.Forms.PictureBox()
        Me.Clip7 = New System.Windows.Forms.PictureBox()
        Me.ZBTextBox = New System.Windows.Forms.TextBox()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.HistorieDataGridView = New System.Windows.Forms.DataGridView()
        Me.MengeneinheitTextBox = New System.Windows.Forms.TextBox()
        Me.MengeTextBox = New System.Windows.Forms.TextBox()
        Me.SuchboxHistorie = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.AbbruchButton1 = New System.Windows.Forms.Button()
        Me.FragmentTextBox1 = New System.Windows.Forms.TextBox()
        Me.VKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxSummeNettoZeitraum = New System.Windows.Forms.TextBox()
        Me.VKNettoRabTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VKNettoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePickerBis = New System.Windows.Forms.DateTimePicker()
        Me.VKBruttoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.DateTimePickerVon = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxSummeNetto = New System.Windows.Forms.TextBox()
        Me.EANTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.WEB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.APSpeichernButton = New System.Windows.Forms.Button()
        Me.APNeuButton = New System.Windows.Forms.Button()
        Me.APLöschenButton = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonGutschriften = New System.Windows.Forms.Button()
        Me.ButtonLieferscheine = New System.Windows.Forms.Button()
        Me.ButtonAufträge = New System.Windows.Forms.Button()
        Me.ButtonAngebote = New System.Windows.Forms.Button()
        Me.DateTimePickerBis1 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePickerAb1 = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxFragment = New System.Windows.Forms.TextBox()
        Me.ButtonRechnungen = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DokArtenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DokArchivDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonTreeViewAkt = New System.Windows.Forms.Button()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TextTextBox = New System.Windows.Forms.TextBox()
        Me.MailJournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.LieferantenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.LieferantenTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.DokArtenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.DokArtenTableAdapter()
        Me.DokArtenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonPanelZu = New System.Windows.Forms.Button()
        Me.ButtonPanelAuf = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Web1NameTextBox = New System.Windows.Forms.TextBox()
        Me.Web1DomainTextBox = New System.Windows.Forms.TextBox()
        Me.Web1UserTextBox = New System.Windows.Forms.TextBox()
        Me.Web1PWTextBox = New System.Windows.Forms.TextBox()
        Me.Web2NameTextBox = New System.Windows.Forms.TextBox()
        Me.Web2DomainTextBox = New System.Windows.Forms.TextBox()
        Me.Web2UserTextBox = New System.Windows.Forms.TextBox()
        Me.Web2PWTextBox = New System.Windows.Forms.TextBox()
        Me.Web3NameTextBox = New System.Windows.Forms.TextBox()
        Me.Web3DomainTextBox = New System.Windows.Forms.TextBox()
        Me.Web3UserTextBox = New System.Windows.Forms.TextBox()
        Me.Web3PWTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        LNrLabel = New System.Windows.Forms.Label()
        OberbegriffLabel = New System.Windows.Forms.Label()
        Name1Label = New System.Windows.Forms.Label()
        Name2Label = New System.Windows.Forms.Label()
        AnredeLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        LKZLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        PLZPostfachLabel = New System.Windows.Forms.Label()
        PostfachLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        Tel2Label = New System.Windows.Forms.Label()
        FunkLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        MailLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        UstIdLabel = New System.Windows.Forms.Label()
        BruttoerfassungLabel = New System.Windows.Forms.Label()
        StandardZBNrLabel = New System.Windows.Forms.Label()
        SteuersatzNrLabel = New System.Windows.Forms.Label()
        EigenKnrLabel = New System.Windows.Forms.Label()
        RabattLabel = New System.Windows.Forms.Label()
        Web1NameLabel = New System.Windows.Forms.Label()
        Web1DomainLabel = New System.Windows.Forms.Label()
        Web1UserLabel = New System.Windows.Forms.Label()
        Web1PWLabel = New System.Windows.Forms.Label()
        Web2NameLabel = New System.Windows.Forms.Label()
        Web2DomainLabel = New System.Windows.Forms.Label()
        Web2UserLabel = New System.Windows.Forms.Label()
        Web2PWLabel = New System.Windows.Forms.Label()
        Web3NameLabel = New System.Windows.Forms.Label()
        Web3DomainLabel = New System.Windows.Forms.Label()
        Web3UserLabel = New System.Windows.Forms.Label()
        Web3PWLabel = New System.Windows.Forms.Label()
        MengeLabel = New System.Windows.Forms.Label()
        VKNettoLabel = New System.Windows.Forms.Label()
        VKNettoRabLabel = New System.Windows.Forms.Label()
        VKNettoGesamtLabel = New System.Windows.Forms.Label()
        VKBruttoGesamtLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        EANLabel = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        TextLabel = New System.Windows.Forms.Label()
        CType(Me.LieferantenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LieferantenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBox.SuspendLayout()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Web0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Web3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Web1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Web2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Clip7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchboxHistorie.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.DokArtenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArchivDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.MailJournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArtenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LNrLabel
        '
        LNrLabel.AutoSize = True
        LNrLabel.Location = New System.Drawing.Point(12, 9)
        LNrLabel.Name = "LNrLabel"
        LNrLabel.Size = New System.Drawing.Size(80, 13)
        LNrLabel.TabIndex = 186
        LNrLabel.Text = "Lieferanten- Nr:"
        '
        'OberbegriffLabel
        '
        OberbegriffLabel.AutoSize = True
        OberbegriffLabel.Location = New System.Drawing.Point(12, 35)
        OberbegriffLabel.Name = "OberbegriffLabel"
        OberbegriffLabel.Size = New System.Drawing.Size(62, 13)
        OberbegriffLabel.TabIndex = 188
        OberbegriffLabel.Text = "Oberbegriff:"
        '
        'Name1Label
        '
        Name1Label.AutoSize = True
        Name1Label.Location = New System.Drawing.Point(12, 87)
        Name1Label.Name = "Name1Label"
        Name1Label.Size = New System.Drawing.Size(44, 13)
        Name1Label.TabIndex = 190
        Name1Label.Text = "Name1:"
        '
        'Name2Label
        '
        Name2Label.AutoSize = True
        Name2Label.Location = New System.Drawing.Point(12, 113)
        Name2Label.Name = "Name2Label"
        Name2Label.Size = New System.Drawing.Size(44, 13)
        Name2Label.TabIndex = 192
        Name2Label.Text = "Name2:"
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.Location = New System.Drawing.Point(12, 61)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.Size = New System.Drawing.Size(44, 13)
        AnredeLabel.TabIndex = 194
        AnredeLabel.Text = "Anrede:"
        '
        'StrasseLabel
        '
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(12, 139)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(45, 13)
        StrasseLabel.TabIndex = 196
        StrasseLabel.Text = "Strasse:"
        '
        'LKZLabel
        '
        LKZLabel.AutoSize = True
        LKZLabel.Location = New System.Drawing.Point(12, 165)
        LKZLabel.Name = "LKZLabel"
        LKZLabel.Size = New System.Drawing.Size(30, 13)
        LKZLabel.TabIndex = 198
        LKZLabel.Text = "LKZ:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(12, 191)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(30, 13)
        PLZLabel.TabIndex = 200
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(12, 217)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 202
        OrtLabel.Text = "Ort:"
        '
        'PLZPostfachLabel
        '
        PLZPostfachLabel.AutoSize = True
        PLZPostfachLabel.Location = New System.Drawing.Point(12, 243)
        PLZPostfachLabel.Name = "PLZPostfachLabel"
        PLZPostfachLabel.Size = New System.Drawing.Size(72, 13)
        PLZPostfachLabel.TabIndex = 204
        PLZPostfachLabel.Text = "PLZPostfach:"
        '
        'PostfachLabel
        '
        PostfachLabel.AutoSize = True
        PostfachLabel.Location = New System.Drawing.Point(12, 269)
        PostfachLabel.Name = "PostfachLabel"
        PostfachLabel.Size = New System.Drawing.Size(52, 13)
        PostfachLabel.TabIndex = 206
        PostfachLabel.Text = "Postfach:"
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Location = New System.Drawing.Point(279, 9)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.Size = New System.Drawing.Size(31, 13)
        Tel1Label.TabIndex = 208
        Tel1Label.Text = "Tel1:"
        '
        'Tel2Label
        '
        Tel2Label.AutoSize = True
        Tel2Label.Location = New System.Drawing.Point(279, 35)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.Size = New System.Drawing.Size(31, 13)
        Tel2Label.TabIndex = 210
        Tel2Label.Text = "Tel2:"
        '
        'FunkLabel
        '
        FunkLabel.AutoSize = True
        FunkLabel.Location = New System.Drawing.Point(279, 61)
        FunkLabel.Name = "FunkLabel"
        FunkLabel.Size = New System.Drawing.Size(34, 13)
        FunkLabel.TabIndex = 212
        FunkLabel.Text = "Funk:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(279, 87)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 214
        FaxLabel.Text = "Fax:"
        '
        'MailLabel
        '
        MailLabel.AutoSize = True
        MailLabel.Location = New System.Drawing.Point(279, 113)
        MailLabel.Name = "MailLabel"
        MailLabel.Size = New System.Drawing.Size(29, 13)
        MailLabel.TabIndex = 216
        MailLabel.Text = "Mail:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(279, 139)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 218
        WebLabel.Text = "Web:"
        '
        'UstIdLabel
        '
        UstIdLabel.AutoSize = True
        UstIdLabel.Location = New System.Drawing.Point(279, 165)
        UstIdLabel.Name = "UstIdLabel"
        UstIdLabel.Size = New System.Drawing.Size(38, 13)
        UstIdLabel.TabIndex = 220
        UstIdLabel.Text = "Ust Id:"
        '
        'BruttoerfassungLabel
        '
        BruttoerfassungLabel.AutoSize = True
        BruttoerfassungLabel.Location = New System.Drawing.Point(279, 217)
        BruttoerfassungLabel.Name = "BruttoerfassungLabel"
        BruttoerfassungLabel.Size = New System.Drawing.Size(84, 13)
        BruttoerfassungLabel.TabIndex = 222
        BruttoerfassungLabel.Text = "Bruttoerfassung:"
        BruttoerfassungLabel.Visible = False
        '
        'StandardZBNrLabel
        '
        StandardZBNrLabel.AutoSize = True
        StandardZBNrLabel.Location = New System.Drawing.Point(12, 295)
        StandardZBNrLabel.Name = "StandardZBNrLabel"
        StandardZBNrLabel.Size = New System.Drawing.Size(81, 13)
        StandardZBNrLabel.TabIndex = 224
        StandardZBNrLabel.Text = "Standard ZBNr:"
        '
        'SteuersatzNrLabel
        '
        SteuersatzNrLabel.AutoSize = True
        SteuersatzNrLabel.Location = New System.Drawing.Point(279, 243)
        SteuersatzNrLabel.Name = "SteuersatzNrLabel"
        SteuersatzNrLabel.Size = New System.Drawing.Size(74, 13)
        SteuersatzNrLabel.TabIndex = 226
        SteuersatzNrLabel.Text = "Steuersatz Nr:"
        '
        'EigenKnrLabel
        '
        EigenKnrLabel.AutoSize = True
        EigenKnrLabel.Location = New System.Drawing.Point(279, 295)
        EigenKnrLabel.Name = "EigenKnrLabel"
        EigenKnrLabel.Size = New System.Drawing.Size(96, 13)
        EigenKnrLabel.TabIndex = 230
        EigenKnrLabel.Text = "eigene Kunden-Nr:"
        '
        'RabattLabel
        '
        RabattLabel.AutoSize = True
        RabattLabel.Location = New System.Drawing.Point(279, 191)
        RabattLabel.Name = "RabattLabel"
        RabattLabel.Size = New System.Drawing.Size(80, 13)
        RabattLabel.TabIndex = 232
        RabattLabel.Text = "Standardrabatt:"
        '
        'Web1NameLabel
        '
        Web1NameLabel.AutoSize = True
        Web1NameLabel.Location = New System.Drawing.Point(12, 427)
        Web1NameLabel.Name = "Web1NameLabel"
        Web1NameLabel.Size = New System.Drawing.Size(67, 13)
        Web1NameLabel.TabIndex = 248
        Web1NameLabel.Text = "Web1Name:"
        '
        'Web1DomainLabel
        '
        Web1DomainLabel.AutoSize = True
        Web1DomainLabel.Location = New System.Drawing.Point(235, 427)
        Web1DomainLabel.Name = "Web1DomainLabel"
        Web1DomainLabel.Size = New System.Drawing.Size(75, 13)
        Web1DomainLabel.TabIndex = 249
        Web1DomainLabel.Text = "Web1Domain:"
        '
        'Web1UserLabel
        '
        Web1UserLabel.AutoSize = True
        Web1UserLabel.Location = New System.Drawing.Point(714, 427)
        Web1UserLabel.Name = "Web1UserLabel"
        Web1UserLabel.Size = New System.Drawing.Size(58, 13)
        Web1UserLabel.TabIndex = 250
        Web1UserLabel.Text = "web1User:"
        '
        'Web1PWLabel
        '
        Web1PWLabel.AutoSize = True
        Web1PWLabel.Location = New System.Drawing.Point(924, 427)
        Web1PWLabel.Name = "Web1PWLabel"
        Web1PWLabel.Size = New System.Drawing.Size(57, 13)
        Web1PWLabel.TabIndex = 251
        Web1PWLabel.Text = "Web1PW:"
        '
        'Web2NameLabel
        '
        Web2NameLabel.AutoSize = True
        Web2NameLabel.Location = New System.Drawing.Point(12, 452)
        Web2NameLabel.Name = "Web2NameLabel"
        Web2NameLabel.Size = New System.Drawing.Size(67, 13)
        Web2NameLabel.TabIndex = 252
        Web2NameLabel.Text = "Web2Name:"
        '
        'Web2DomainLabel
        '
        Web2DomainLabel.AutoSize = True
        Web2DomainLabel.Location = New System.Drawing.Point(235, 452)
        Web2DomainLabel.Name = "Web2DomainLabel"
        Web2DomainLabel.Size = New System.Drawing.Size(75, 13)
        Web2DomainLabel.TabIndex = 253
        Web2DomainLabel.Text = "Web2Domain:"
        '
        'Web2UserLabel
        '
        Web2UserLabel.AutoSize = True
        Web2UserLabel.Location = New System.Drawing.Point(714, 452)
        Web2UserLabel.Name = "Web2UserLabel"
        Web2UserLabel.Size = New System.Drawing.Size(58, 13)
        Web2UserLabel.TabIndex = 254
        Web2UserLabel.Text = "web2User:"
        '
        'Web2PWLabel
        '
        Web2PWLabel.AutoSize = True
        Web2PWLabel.Location = New System.Drawing.Point(924, 452)
        Web2PWLabel.Name = "Web2PWLabel"
        Web2PWLabel.Size = New System.Drawing.Size(57, 13)
        Web2PWLabel.TabIndex = 255
        Web2PWLabel.Text = "Web2PW:"
        '
        'Web3NameLabel
        '
        Web3NameLabel.AutoSize = True
        Web3NameLabel.Location = New System.Drawing.Point(12, 478)
        Web3NameLabel.Name = "Web3NameLabel"
        Web3NameLabel.Size = New System.Drawing.Size(67, 13)
        Web3NameLabel.TabIndex = 256
        Web3NameLabel.Text = "Web3Name:"
        '
        'Web3DomainLabel
        '
        Web3DomainLabel.AutoSize = True
        Web3DomainLabel.Location = New System.Drawing.Point(235, 478)
        Web3DomainLabel.Name = "Web3DomainLabel"
        Web3DomainLabel.Size = New System.Drawing.Size(75, 13)
        Web3DomainLabel.TabIndex = 257
        Web3DomainLabel.Text = "Web3Domain:"
        '
        'Web3UserLabel
        '
        Web3UserLabel.AutoSize = True
        Web3UserLabel.Location = New System.Drawing.Point(714, 478)
        Web3UserLabel.Name = "Web3UserLabel"
        Web3UserLabel.Size = New System.Drawing.Size(58, 13)
        Web3UserLabel.TabIndex = 258
        Web3UserLabel.Text = "web3User:"
        '
        'Web3PWLabel
        '
        Web3PWLabel.AutoSize = True
        Web3PWLabel.Location = New System.Drawing.Point(924, 478)
        Web3PWLabel.Name = "Web3PWLabel"
        Web3PWLabel.Size = New System.Drawing.Size(57, 13)
        Web3PWLabel.TabIndex = 259
        Web3PWLabel.Text = "Web3PW:"
        '
        'MengeLabel
        '
        MengeLabel.AutoSize = True
        MengeLabel.Location = New System.Drawing.Point(1017, 224)
        MengeLabel.Name = "MengeLabel"
        MengeLabel.Size = New System.Drawing.Size(43, 13)
        MengeLabel.TabIndex = 178
        MengeLabel.Text = "Menge:"
        '
        'VKNettoLabel
        '
        VKNettoLabel.AutoSize = True
        VKNettoLabel.Location = New System.Drawing.Point(1017, 244)
        VKNettoLabel.Name = "VKNettoLabel"
        VKNettoLabel.Size = New System.Drawing.Size(50, 13)
        VKNettoLabel.TabIndex = 180
        VKNettoLabel.Text = "VKNetto:"
        '
        'VKNettoRabLabel
        '
        VKNettoRabLabel.AutoSize = True
        VKNettoRabLabel.Location = New System.Drawing.Point(1017, 264)
        VKNettoRabLabel.Name = "VKNettoRabLabel"
        VKNettoRabLabel.Size = New System.Drawing.Size(73, 13)
        VKNettoRabLabel.TabIndex = 181
        VKNettoRabLabel.Text = "VKNetto Rab:"
        '
        'VKNettoGesamtLabel
        '
        VKNettoGesamtLabel.AutoSize = True
        VKNettoGesamtLabel.Location = New System.Drawing.Point(1017, 284)
        VKNettoGesamtLabel.Name = "VKNettoGesamtLabel"
        VKNettoGesamtLabel.Size = New System.Drawing.Size(75, 13)
        VKNettoGesamtLabel.TabIndex = 182
        VKNettoGesamtLabel.Text = "VKNetto Ges.:"
        '
        'VKBruttoGesamtLabel
        '
        VKBruttoGesamtLabel.AutoSize = True
        VKBruttoGesamtLabel.Location = New System.Drawing.Point(1017, 304)
        VKBruttoGesamtLabel.Name = "VKBruttoGesamtLabel"
        VKBruttoGesamtLabel.Size = New System.Drawing.Size(77, 13)
        VKBruttoGesamtLabel.TabIndex = 183
        VKBruttoGesamtLabel.Text = "VKBrutto Ges.:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(1017, 327)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 184
        DatumLabel.Text = "Datum:"
        '
        'EANLabel
        '
        EANLabel.AutoSize = True
        EANLabel.Location = New System.Drawing.Point(1017, 348)
        EANLabel.Name = "EANLabel"
        EANLabel.Size = New System.Drawing.Size(32, 13)
        EANLabel.TabIndex = 185
        EANLabel.Text = "EAN:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label11.Location = New System.Drawing.Point(4, 3)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(69, 13)
        Label11.TabIndex = 3
        Label11.Text = "Mail- Journal:"
        '
        'TextLabel
        '
        TextLabel.AutoSize = True
        TextLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TextLabel.Location = New System.Drawing.Point(566, 3)
        TextLabel.Name = "TextLabel"
        TextLabel.Size = New System.Drawing.Size(56, 13)
        TextLabel.TabIndex = 1
        TextLabel.Text = "Mail- Text:"
        '
        'LieferantenDataGridView
        '
        Me.LieferantenDataGridView.AllowUserToAddRows = False
        Me.LieferantenDataGridView.AllowUserToDeleteRows = False
        Me.LieferantenDataGridView.AutoGenerateColumns = False
        Me.LieferantenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LieferantenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.Web1Name, Me.Web1Domain, Me.web1User, Me.Web1PW, Me.Web2Name, Me.Web2Domain, Me.web2User, Me.Web2PW, Me.Web3Name, Me.Web3Domain, Me.web3User, Me.Web3PW})
        Me.LieferantenDataGridView.DataSource = Me.LieferantenBindingSource
        Me.LieferantenDataGridView.Location = New System.Drawing.Point(489, 6)
        Me.LieferantenDataGridView.Name = "LieferantenDataGridView"
        Me.LieferantenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LieferantenDataGridView.Size = New System.Drawing.Size(636, 306)
        Me.LieferantenDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "LNr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "LNr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PLZPostfach"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PLZPostfach"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Postfach"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Postfach"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "UstId"
        Me.DataGridViewTextBoxColumn19.HeaderText = "UstId"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn20.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn21.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "eigenKnr"
        Me.DataGridViewTextBoxColumn23.HeaderText = "eigenKnr"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'Web1Name
        '
        Me.Web1Name.DataPropertyName = "Web1Name"
        Me.Web1Name.HeaderText = "Web1Name"
        Me.Web1Name.Name = "Web1Name"
        '
        'Web1Domain
        '
        Me.Web1Domain.DataPropertyName = "Web1Domain"
        Me.Web1Domain.HeaderText = "Web1Domain"
        Me.Web1Domain.Name = "Web1Domain"
        '
        'web1User
        '
        Me.web1User.DataPropertyName = "web1User"
        Me.web1User.HeaderText = "web1User"
        Me.web1User.Name = "web1User"
        '
        'Web1PW
        '
        Me.Web1PW.DataPropertyName = "Web1PW"
        Me.Web1PW.HeaderText = "Web1PW"
        Me.Web1PW.Name = "Web1PW"
        '
        'Web2Name
        '
        Me.Web2Name.DataPropertyName = "Web2Name"
        Me.Web2Name.HeaderText = "Web2Name"
        Me.Web2Name.Name = "Web2Name"
        '
        'Web2Domain
        '
        Me.Web2Domain.DataPropertyName = "Web2Domain"
        Me.Web2Domain.HeaderText = "Web2Domain"
        Me.Web2Domain.Name = "Web2Domain"
        '
        'web2User
        '
        Me.web2User.DataPropertyName = "web2User"
        Me.web2User.HeaderText = "web2User"
        Me.web2User.Name = "web2User"
        '
        'Web2PW
        '
        Me.Web2PW.DataPropertyName = "Web2PW"
        Me.Web2PW.HeaderText = "Web2PW"
        Me.Web2PW.Name = "Web2PW"
        '
        'Web3Name
        '
        Me.Web3Name.DataPropertyName = "Web3Name"
        Me.Web3Name.HeaderText = "Web3Name"
        Me.Web3Name.Name = "Web3Name"
        '
        'Web3Domain
        '
        Me.Web3Domain.DataPropertyName = "Web3Domain"
        Me.Web3Domain.HeaderText = "Web3Domain"
        Me.Web3Domain.Name = "Web3Domain"
        '
        'web3User
        '
        Me.web3User.DataPropertyName = "web3User"
        Me.web3User.HeaderText = "web3User"
        Me.web3User.Name = "web3User"
        '
        'Web3PW
        '
        Me.Web3PW.DataPropertyName = "Web3PW"
        Me.Web3PW.HeaderText = "Web3PW"
        Me.Web3PW.Name = "Web3PW"
        '
        'LieferantenBindingSource
        '
        Me.LieferantenBindingSource.DataMember = "Lieferanten"
        Me.LieferantenBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonFilterReset
        '
        Me.ButtonFilterReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFilterReset.Location = New System.Drawing.Point(1137, 263)
        Me.ButtonFilterReset.Name = "ButtonFilterReset"
        Me.ButtonFilterReset.Size = New System.Drawing.Size(115, 20)
        Me.ButtonFilterReset.TabIndex = 183
        Me.ButtonFilterReset.Text = "Suchfilter Reset"
        Me.ButtonFilterReset.UseVisualStyleBackColor = True
        '
        'EndeButton
        '
        Me.EndeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.EndeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndeButton.Location = New System.Drawing.Point(1133, 6)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(119, 31)
        Me.EndeButton.TabIndex = 182
        Me.EndeButton.Text = "ENDE"
        Me.EndeButton.UseVisualStyleBackColor = True
        '
        'LieferantSuchButton
        '
        Me.LieferantSuchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LieferantSuchButton.Location = New System.Drawing.Point(1156, 132)
        Me.LieferantSuchButton.Name = "LieferantSuchButton"
        Me.LieferantSuchButton.Size = New System.Drawing.Size(77, 20)
        Me.LieferantSuchButton.TabIndex = 181
        Me.LieferantSuchButton.Text = "Suchen"
        Me.LieferantSuchButton.UseVisualStyleBackColor = True
        '
        'LieferantKopierenButton
        '
        Me.LieferantKopierenButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.LieferantKopierenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LieferantKopierenButton.Location = New System.Drawing.Point(1156, 106)
        Me.LieferantKopierenButton.Name = "LieferantKopierenButton"
        Me.LieferantKopierenButton.Size = New System.Drawing.Size(77, 20)
        Me.LieferantKopierenButton.TabIndex = 180
        Me.LieferantKopierenButton.Text = "Kopieren"
        Me.LieferantKopierenButton.UseVisualStyleBackColor = True
        '
        'LieferantLöschButton
        '
        Me.LieferantLöschButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LieferantLöschButton.ForeColor = System.Drawing.Color.Red
        Me.LieferantLöschButton.Location = New System.Drawing.Point(1156, 236)
        Me.LieferantLöschButton.Name = "LieferantLöschButton"
        Me.LieferantLöschButton.Size = New System.Drawing.Size(77, 20)
        Me.LieferantLöschButton.TabIndex = 179
        Me.LieferantLöschButton.Text = "Löschen"
        Me.LieferantLöschButton.UseVisualStyleBackColor = True
        '
        'LieferantNeuButton
        '
        Me.LieferantNeuButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LieferantNeuButton.Location = New System.Drawing.Point(1156, 81)
        Me.LieferantNeuButton.Name = "LieferantNeuButton"
        Me.LieferantNeuButton.Size = New System.Drawing.Size(77, 20)
        Me.LieferantNeuButton.TabIndex = 178
        Me.LieferantNeuButton.Text = "Neu"
        Me.LieferantNeuButton.UseVisualStyleBackColor = True
        '
        'LieferantSpeichernButton
        '
        Me.LieferantSpeichernButton.BackColor = System.Drawing.Color.Lime
        Me.LieferantSpeichernButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LieferantSpeichernButton.ForeColor = System.Drawing.Color.Black
        Me.LieferantSpeichernButton.Location = New System.Drawing.Point(1156, 158)
        Me.LieferantSpeichernButton.Name = "LieferantSpeichernButton"
        Me.LieferantSpeichernButton.Size = New System.Drawing.Size(77, 46)
        Me.LieferantSpeichernButton.TabIndex = 177
        Me.LieferantSpeichernButton.Text = "Speichern"
        Me.LieferantSpeichernButton.UseVisualStyleBackColor = False
        Me.LieferantSpeichernButton.Visible = False
        '
        'SuchBox
        '
        Me.SuchBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SuchBox.Controls.Add(Me.Fragment3TextBox)
        Me.SuchBox.Controls.Add(Me.Fragment2TextBox)
        Me.SuchBox.Controls.Add(Me.AbbruchButton)
        Me.SuchBox.Controls.Add(Me.Fragment1TextBox)
        Me.SuchBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuchBox.Location = New System.Drawing.Point(800, 246)
        Me.SuchBox.Name = "SuchBox"
        Me.SuchBox.Size = New System.Drawing.Size(325, 82)
        Me.SuchBox.TabIndex = 184
        Me.SuchBox.TabStop = False
        Me.SuchBox.Text = "VOLLTEXT - Suche"
        Me.SuchBox.Visible = False
        '
        'Fragment3TextBox
        '
        Me.Fragment3TextBox.Enabled = False
        Me.Fragment3TextBox.Location = New System.Drawing.Point(153, 20)
        Me.Fragment3TextBox.Name = "Fragment3TextBox"
        Me.Fragment3TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment3TextBox.TabIndex = 5
        '
        'Fragment2TextBox
        '
        Me.Fragment2TextBox.Enabled = False
        Me.Fragment2TextBox.Location = New System.Drawing.Point(79, 20)
        Me.Fragment2TextBox.Name = "Fragment2TextBox"
        Me.Fragment2TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment2TextBox.TabIndex = 4
        '
        'AbbruchButton
        '
        Me.AbbruchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbbruchButton.Location = New System.Drawing.Point(242, 46)
        Me.AbbruchButton.Name = "AbbruchButton"
        Me.AbbruchButton.Size = New System.Drawing.Size(75, 23)
        Me.AbbruchButton.TabIndex = 3
        Me.AbbruchButton.Text = "Abbruch"
        Me.AbbruchButton.UseVisualStyleBackColor = True
        '
        'Fragment1TextBox
        '
        Me.Fragment1TextBox.Location = New System.Drawing.Point(5, 19)
        Me.Fragment1TextBox.Name = "Fragment1TextBox"
        Me.Fragment1TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment1TextBox.TabIndex = 1
        '
        'LNrTextBox
        '
        Me.LNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "LNr", True))
        Me.LNrTextBox.Location = New System.Drawing.Point(102, 6)
        Me.LNrTextBox.Name = "LNrTextBox"
        Me.LNrTextBox.ReadOnly = True
        Me.LNrTextBox.Size = New System.Drawing.Size(146, 20)
        Me.LNrTextBox.TabIndex = 187
        Me.ToolTip1.SetToolTip(Me.LNrTextBox, resources.GetString("LNrTextBox.ToolTip"))
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(102, 32)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(146, 20)
        Me.OberbegriffTextBox.TabIndex = 189
        '
        'Name1TextBox
        '
        Me.Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Name1", True))
        Me.Name1TextBox.Location = New System.Drawing.Point(102, 84)
        Me.Name1TextBox.Name = "Name1TextBox"
        Me.Name1TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Name1TextBox.TabIndex = 191
        '
        'Name2TextBox
        '
        Me.Name2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Name2", True))
        Me.Name2TextBox.Location = New System.Drawing.Point(102, 110)
        Me.Name2TextBox.Name = "Name2TextBox"
        Me.Name2TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Name2TextBox.TabIndex = 193
        '
        'AnredeTextBox
        '
        Me.AnredeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Anrede", True))
        Me.AnredeTextBox.Location = New System.Drawing.Point(102, 58)
        Me.AnredeTextBox.Name = "AnredeTextBox"
        Me.AnredeTextBox.Size = New System.Drawing.Size(146, 20)
        Me.AnredeTextBox.TabIndex = 195
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(102, 136)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(146, 20)
        Me.StrasseTextBox.TabIndex = 197
        '
        'LKZTextBox
        '
        Me.LKZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "LKZ", True))
        Me.LKZTextBox.Location = New System.Drawing.Point(102, 162)
        Me.LKZTextBox.Name = "LKZTextBox"
        Me.LKZTextBox.Size = New System.Drawing.Size(146, 20)
        Me.LKZTextBox.TabIndex = 199
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(102, 188)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PLZTextBox.TabIndex = 201
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(102, 214)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(146, 20)
        Me.OrtTextBox.TabIndex = 203
        '
        'PLZPostfachTextBox
        '
        Me.PLZPostfachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "PLZPostfach", True))
        Me.PLZPostfachTextBox.Location = New System.Drawing.Point(102, 240)
        Me.PLZPostfachTextBox.Name = "PLZPostfachTextBox"
        Me.PLZPostfachTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PLZPostfachTextBox.TabIndex = 205
        '
        'PostfachTextBox
        '
        Me.PostfachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Postfach", True))
        Me.PostfachTextBox.Location = New System.Drawing.Point(102, 266)
        Me.PostfachTextBox.Name = "PostfachTextBox"
        Me.PostfachTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PostfachTextBox.TabIndex = 207
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Tel1", True))
        Me.Tel1TextBox.Location = New System.Drawing.Point(327, 6)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Tel1TextBox.TabIndex = 209
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Tel2", True))
        Me.Tel2TextBox.Location = New System.Drawing.Point(327, 32)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Tel2TextBox.TabIndex = 211
        '
        'FunkTextBox
        '
        Me.FunkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Funk", True))
        Me.FunkTextBox.Location = New System.Drawing.Point(327, 58)
        Me.FunkTextBox.Name = "FunkTextBox"
        Me.FunkTextBox.Size = New System.Drawing.Size(146, 20)
        Me.FunkTextBox.TabIndex = 213
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(327, 84)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(146, 20)
        Me.FaxTextBox.TabIndex = 215
        '
        'MailTextBox
        '
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Mail", True))
        Me.MailTextBox.Location = New System.Drawing.Point(327, 110)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.Size = New System.Drawing.Size(146, 20)
        Me.MailTextBox.TabIndex = 217
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(327, 136)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(146, 20)
        Me.WebTextBox.TabIndex = 219
        '
        'UstIdTextBox
        '
        Me.UstIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "UstId", True))
        Me.UstIdTextBox.Location = New System.Drawing.Point(327, 162)
        Me.UstIdTextBox.Name = "UstIdTextBox"
        Me.UstIdTextBox.Size = New System.Drawing.Size(146, 20)
        Me.UstIdTextBox.TabIndex = 221
        '
        'BruttoerfassungCheckBox
        '
        Me.BruttoerfassungCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.LieferantenBindingSource, "Bruttoerfassung", True))
        Me.BruttoerfassungCheckBox.Location = New System.Drawing.Point(368, 210)
        Me.BruttoerfassungCheckBox.Name = "BruttoerfassungCheckBox"
        Me.BruttoerfassungCheckBox.Size = New System.Drawing.Size(19, 24)
        Me.BruttoerfassungCheckBox.TabIndex = 223
        Me.BruttoerfassungCheckBox.UseVisualStyleBackColor = True
        Me.BruttoerfassungCheckBox.Visible = False
        '
        'StandardZBNrTextBox
        '
        Me.StandardZBNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "StandardZBNr", True))
        Me.StandardZBNrTextBox.Location = New System.Drawing.Point(102, 291)
        Me.StandardZBNrTextBox.Name = "StandardZBNrTextBox"
        Me.StandardZBNrTextBox.Size = New System.Drawing.Size(26, 20)
        Me.StandardZBNrTextBox.TabIndex = 225
        '
        'SteuersatzNrTextBox
        '
        Me.SteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "SteuersatzNr", True))
        Me.SteuersatzNrTextBox.Location = New System.Drawing.Point(369, 239)
        Me.SteuersatzNrTextBox.Name = "SteuersatzNrTextBox"
        Me.SteuersatzNrTextBox.Size = New System.Drawing.Size(26, 20)
        Me.SteuersatzNrTextBox.TabIndex = 227
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(368, 188)
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(83, 20)
        Me.RabattTextBox.TabIndex = 229
        '
        'EigenKnrTextBox
        '
        Me.EigenKnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "eigenKnr", True))
        Me.EigenKnrTextBox.Location = New System.Drawing.Point(392, 291)
        Me.EigenKnrTextBox.Name = "EigenKnrTextBox"
        Me.EigenKnrTextBox.Size = New System.Drawing.Size(80, 20)
        Me.EigenKnrTextBox.TabIndex = 231
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(457, 191)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 233
        Me.Label1.Text = "%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(457, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 235
        Me.Label6.Text = "%"
        '
        'ZBSuchButton
        '
        Me.ZBSuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.ZBSuchButton.ForeColor = System.Drawing.Color.White
        Me.ZBSuchButton.Location = New System.Drawing.Point(134, 291)
        Me.ZBSuchButton.Name = "ZBSuchButton"
        Me.ZBSuchButton.Size = New System.Drawing.Size(20, 20)
        Me.ZBSuchButton.TabIndex = 237
        Me.ZBSuchButton.Text = "S"
        Me.ZBSuchButton.UseVisualStyleBackColor = False
        '
        'STSuchButton
        '
        Me.STSuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.STSuchButton.ForeColor = System.Drawing.Color.White
        Me.STSuchButton.Location = New System.Drawing.Point(401, 239)
        Me.STSuchButton.Name = "STSuchButton"
        Me.STSuchButton.Size = New System.Drawing.Size(20, 20)
        Me.STSuchButton.TabIndex = 236
        Me.STSuchButton.Text = "S"
        Me.STSuchButton.UseVisualStyleBackColor = False
        '
        'FirmaDataGridView
        '
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        Me.FirmaDataGridView.Location = New System.Drawing.Point(210, 312)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.Size = New System.Drawing.Size(39, 43)
        Me.FirmaDataGridView.TabIndex = 237
        Me.FirmaDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn24.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Mandant"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn30.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn31.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Telefon1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Telefon2"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn38.HeaderText = "UstID"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn39.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn40.HeaderText = "nächsteRNr"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn41.HeaderText = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn42.HeaderText = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn43.HeaderText = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn44.HeaderText = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn45.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Bemerkungen"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Währung"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn49.HeaderText = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn50.HeaderText = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Formularpfad"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Formularpfad"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn53.HeaderText = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Backuppfad"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Backuppfad"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "letztesBackup"
        Me.DataGridViewTextBoxColumn55.HeaderText = "letztesBackup"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "BackupErinnerung"
        Me.DataGridViewTextBoxColumn56.HeaderText = "BackupErinnerung"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "AnzahlBackups"
        Me.DataGridViewTextBoxColumn57.HeaderText = "AnzahlBackups"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DokumentenArchivpfad"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DokumentenArchivpfad"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "ErsteKundenNr"
        Me.DataGridViewTextBoxColumn59.HeaderText = "ErsteKundenNr"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "ErsteLiefNr"
        Me.DataGridViewTextBoxColumn60.HeaderText = "ErsteLiefNr"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        DataGridViewCellStyle108.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView9.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle108
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.TgNettoDataGridViewTextBoxColumn, Me.TgSkto1DataGridViewTextBoxColumn, Me.TgSkto2DataGridViewTextBoxColumn, Me.FesterTagDataGridViewTextBoxColumn, Me.ProzSkto1DataGridViewTextBoxColumn, Me.ProzSkto2DataGridViewTextBoxColumn})
        Me.DataGridView9.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.DataGridView9.Location = New System.Drawing.Point(264, 321)
        Me.DataGridView9.MultiSelect = False
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.ReadOnly = True
        DataGridViewCellStyle109.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView9.RowsDefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridView9.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView9.Size = New System.Drawing.Size(50, 34)
        Me.DataGridView9.TabIndex = 238
        Me.DataGridView9.Visible = False
        '
        'NrDataGridViewTextBoxColumn
        '
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        Me.NrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgNettoDataGridViewTextBoxColumn
        '
        Me.TgNettoDataGridViewTextBoxColumn.DataPropertyName = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.HeaderText = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.Name = "TgNettoDataGridViewTextBoxColumn"
        Me.TgNettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto1DataGridViewTextBoxColumn
        '
        Me.TgSkto1DataGridViewTextBoxColumn.DataPropertyName = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.HeaderText = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.Name = "TgSkto1DataGridViewTextBoxColumn"
        Me.TgSkto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto2DataGridViewTextBoxColumn
        '
        Me.TgSkto2DataGridViewTextBoxColumn.DataPropertyName = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.HeaderText = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.Name = "TgSkto2DataGridViewTextBoxColumn"
        Me.TgSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FesterTagDataGridViewTextBoxColumn
        '
        Me.FesterTagDataGridViewTextBoxColumn.DataPropertyName = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.HeaderText = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.Name = "FesterTagDataGridViewTextBoxColumn"
        Me.FesterTagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto1DataGridViewTextBoxColumn
        '
        Me.ProzSkto1DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.HeaderText = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.Name = "ProzSkto1DataGridViewTextBoxColumn"
        Me.ProzSkto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto2DataGridViewTextBoxColumn
        '
        Me.ProzSkto2DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.HeaderText = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.Name = "ProzSkto2DataGridViewTextBoxColumn"
        Me.ProzSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        DataGridViewCellStyle110.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn1, Me.TextDataGridViewTextBoxColumn1, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridView8.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridView8.Location = New System.Drawing.Point(328, 312)
        Me.DataGridView8.MultiSelect = False
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle111.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView8.RowsDefaultCellStyle = DataGridViewCellStyle111
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(50, 46)
        Me.DataGridView8.TabIndex = 239
        Me.DataGridView8.Visible = False
        '
        'NrDataGridViewTextBoxColumn1
        '
        Me.NrDataGridViewTextBoxColumn1.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn1.Name = "NrDataGridViewTextBoxColumn1"
        Me.NrDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn1
        '
        Me.TextDataGridViewTextBoxColumn1.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn1.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn1.Name = "TextDataGridViewTextBoxColumn1"
        Me.TextDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StSatzDataGridViewTextBoxColumn
        '
        Me.StSatzDataGridViewTextBoxColumn.DataPropertyName = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.HeaderText = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.Name = "StSatzDataGridViewTextBoxColumn"
        Me.StSatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAbbruch.Location = New System.Drawing.Point(1156, 212)
        Me.ButtonAbbruch.Name = "ButtonAbbruch"
        Me.ButtonAbbruch.Size = New System.Drawing.Size(77, 20)
        Me.ButtonAbbruch.TabIndex = 240
        Me.ButtonAbbruch.Text = "Abbruch"
        Me.ButtonAbbruch.UseVisualStyleBackColor = True
        '
        'ButtonFiltern
        '
        Me.ButtonFiltern.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonFiltern.ForeColor = System.Drawing.Color.Green
        Me.ButtonFiltern.Location = New System.Drawing.Point(1218, 110)
        Me.ButtonFiltern.Name = "ButtonFiltern"
        Me.ButtonFiltern.Size = New System.Drawing.Size(20, 20)
        Me.ButtonFiltern.TabIndex = 196
        Me.ButtonFiltern.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonFiltern, "Filtern")
        Me.ButtonFiltern.UseVisualStyleBackColor = True
        '
        'ButtonResetDate
        '
        Me.ButtonResetDate.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonResetDate.ForeColor = System.Drawing.Color.Red
        Me.ButtonResetDate.Location = New System.Drawing.Point(1218, 87)
        Me.ButtonResetDate.Name = "ButtonResetDate"
        Me.ButtonResetDate.Size = New System.Drawing.Size(20, 20)
        Me.ButtonResetDate.TabIndex = 193
        Me.ButtonResetDate.Text = "û"
        Me.ButtonResetDate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonResetDate, "Filter Rücksetzen")
        Me.ButtonResetDate.UseVisualStyleBackColor = True
        '
        'DataGridViewMail1
        '
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewMail1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridViewMail1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMail1.Location = New System.Drawing.Point(876, 21)
        Me.DataGridViewMail1.Name = "DataGridViewMail1"
        Me.DataGridViewMail1.ReadOnly = True
        Me.DataGridViewMail1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewMail1.Size = New System.Drawing.Size(68, 38)
        Me.DataGridViewMail1.TabIndex = 206
        Me.ToolTip1.SetToolTip(Me.DataGridViewMail1, "Mit Doppelclick wählen Sie den gewünschten Kontakt aus.")
        Me.DataGridViewMail1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(658, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 23)
        Me.Button1.TabIndex = 205
        Me.Button1.Text = "Dokument per Mail versenden"
        Me.ToolTip1.SetToolTip(Me.Button1, "Markiertes Dokument per Mail versenden")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ButtonResetFragment
        '
        Me.ButtonResetFragment.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonResetFragment.ForeColor = System.Drawing.Color.Red
        Me.ButtonResetFragment.Location = New System.Drawing.Point(312, 38)
        Me.ButtonResetFragment.Name = "ButtonResetFragment"
        Me.ButtonResetFragment.Size = New System.Drawing.Size(20, 20)
        Me.ButtonResetFragment.TabIndex = 199
        Me.ButtonResetFragment.Text = "û"
        Me.ButtonResetFragment.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonResetFragment, "Suche rücksetzen")
        Me.ButtonResetFragment.UseVisualStyleBackColor = True
        '
        'ButtonResetDatum1
        '
        Me.ButtonResetDatum1.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonResetDatum1.ForeColor = System.Drawing.Color.Red
        Me.ButtonResetDatum1.Location = New System.Drawing.Point(632, 38)
        Me.ButtonResetDatum1.Name = "ButtonResetDatum1"
        Me.ButtonResetDatum1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonResetDatum1.TabIndex = 198
        Me.ButtonResetDatum1.Text = "û"
        Me.ButtonResetDatum1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ButtonResetDatum1, "Filter Rücksetzen")
        Me.ButtonResetDatum1.UseVisualStyleBackColor = True
        '
        'ButtonFiltern1
        '
        Me.ButtonFiltern1.Font = New System.Drawing.Font("Wingdings", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ButtonFiltern1.ForeColor = System.Drawing.Color.Green
        Me.ButtonFiltern1.Location = New System.Drawing.Point(606, 38)
        Me.ButtonFiltern1.Name = "ButtonFiltern1"
        Me.ButtonFiltern1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonFiltern1.TabIndex = 197
        Me.ButtonFiltern1.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonFiltern1, "Filtern")
        Me.ButtonFiltern1.UseVisualStyleBackColor = True
        '
        'DataGridViewFiles
        '
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridViewFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateiName, Me.Datum, Me.Speicherort})
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewFiles.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridViewFiles.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewFiles.Location = New System.Drawing.Point(3, -282)
        Me.DataGridViewFiles.MultiSelect = False
        Me.DataGridViewFiles.Name = "DataGridViewFiles"
        Me.DataGridViewFiles.ReadOnly = True
        Me.DataGridViewFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewFiles.Size = New System.Drawing.Size(1260, 285)
        Me.DataGridViewFiles.TabIndex = 172
        Me.ToolTip1.SetToolTip(Me.DataGridViewFiles, "Doppelclick öffnet das markierte Dokument.")
        '
        'DateiName
        '
        Me.DateiName.HeaderText = "Dateiname"
        Me.DateiName.Name = "DateiName"
        Me.DateiName.ReadOnly = True
        Me.DateiName.Width = 200
        '
        'Datum
        '
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 150
        '
        'Speicherort
        '
        Me.Speicherort.HeaderText = "Speicherort"
        Me.Speicherort.Name = "Speicherort"
        Me.Speicherort.ReadOnly = True
        Me.Speicherort.Width = 400
        '
        'ButtonEditor
        '
        Me.ButtonEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonEditor.Location = New System.Drawing.Point(75, 26)
        Me.ButtonEditor.Name = "ButtonEditor"
        Me.ButtonEditor.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEditor.TabIndex = 17
        Me.ButtonEditor.Text = "Editor"
        Me.ToolTip1.SetToolTip(Me.ButtonEditor, "erstellt ein neues Text Dokument")
        Me.ButtonEditor.UseVisualStyleBackColor = False
        '
        'ButtonWordpad
        '
        Me.ButtonWordpad.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonWordpad.Location = New System.Drawing.Point(75, 3)
        Me.ButtonWordpad.Name = "ButtonWordpad"
        Me.ButtonWordpad.Size = New System.Drawing.Size(75, 23)
        Me.ButtonWordpad.TabIndex = 16
        Me.ButtonWordpad.Text = "Wordpad"
        Me.ToolTip1.SetToolTip(Me.ButtonWordpad, "erstellt ein neues MS Wordpad Dokument")
        Me.ButtonWordpad.UseVisualStyleBackColor = False
        '
        'DataGridViewMail
        '
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewMail.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridViewMail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMail.Location = New System.Drawing.Point(1077, 26)
        Me.DataGridViewMail.Name = "DataGridViewMail"
        Me.DataGridViewMail.ReadOnly = True
        Me.DataGridViewMail.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewMail.Size = New System.Drawing.Size(68, 38)
        Me.DataGridViewMail.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.DataGridViewMail, "Mit Doppelclick wählen Sie den gewünschten Kontakt aus.")
        Me.DataGridViewMail.Visible = False
        '
        'ButtonMail
        '
        Me.ButtonMail.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonMail.Location = New System.Drawing.Point(350, 3)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(170, 23)
        Me.ButtonMail.TabIndex = 14
        Me.ButtonMail.Text = "Dokument per Mail versenden"
        Me.ToolTip1.SetToolTip(Me.ButtonMail, "Markiertes Dokument per Mail versenden")
        Me.ButtonMail.UseVisualStyleBackColor = False
        '
        'ButtonAusVerzeichnis
        '
        Me.ButtonAusVerzeichnis.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonAusVerzeichnis.Location = New System.Drawing.Point(704, 26)
        Me.ButtonAusVerzeichnis.Name = "ButtonAusVerzeichnis"
        Me.ButtonAusVerzeichnis.Size = New System.Drawing.Size(223, 23)
        Me.ButtonAusVerzeichnis.TabIndex = 13
        Me.ButtonAusVerzeichnis.Text = "Archiv aus Kundenverzeichnis aktualisieren"
        Me.ToolTip1.SetToolTip(Me.ButtonAusVerzeichnis, "Archiv aus Kundenverzeichnis aktualisieren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Sie können Dateien direkt in das Kundenverzeichnis ablege" & _
        "n " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und erledigen dann nur noch die Zuordnung.)")
        Me.ButtonAusVerzeichnis.UseVisualStyleBackColor = False
        '
        'ButtonOOCalc
        '
        Me.ButtonOOCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonOOCalc.Location = New System.Drawing.Point(150, 26)
        Me.ButtonOOCalc.Name = "ButtonOOCalc"
        Me.ButtonOOCalc.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOOCalc.TabIndex = 12
        Me.ButtonOOCalc.Text = "OO - Calc"
        Me.ToolTip1.SetToolTip(Me.ButtonOOCalc, "erstellt ein neues OpenOffice- Calc- Tabellendokument")
        Me.ButtonOOCalc.UseVisualStyleBackColor = False
        '
        'ButtonExcel
        '
        Me.ButtonExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonExcel.Location = New System.Drawing.Point(150, 3)
        Me.ButtonExcel.Name = "ButtonExcel"
        Me.ButtonExcel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExcel.TabIndex = 11
        Me.ButtonExcel.Text = "Excel"
        Me.ToolTip1.SetToolTip(Me.ButtonExcel, "erstellt ein neues MS Excel Dokument")
        Me.ButtonExcel.UseVisualStyleBackColor = False
        '
        'ButtonDokLöschen
        '
        Me.ButtonDokLöschen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonDokLöschen.Location = New System.Drawing.Point(528, 26)
        Me.ButtonDokLöschen.Name = "ButtonDokLöschen"
        Me.ButtonDokLöschen.Size = New System.Drawing.Size(170, 23)
        Me.ButtonDokLöschen.TabIndex = 10
        Me.ButtonDokLöschen.Text = "Eintrag und Dokument Löschen"
        Me.ToolTip1.SetToolTip(Me.ButtonDokLöschen, "vorhandene Datei hinzufügen vom PC, USB- Stick, DVD o.Ä.")
        Me.ButtonDokLöschen.UseVisualStyleBackColor = False
        '
        'ButtonDokÖffnen
        '
        Me.ButtonDokÖffnen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonDokÖffnen.Location = New System.Drawing.Point(350, 26)
        Me.ButtonDokÖffnen.Name = "ButtonDokÖffnen"
        Me.ButtonDokÖffnen.Size = New System.Drawing.Size(170, 23)
        Me.ButtonDokÖffnen.TabIndex = 9
        Me.ButtonDokÖffnen.Text = "Dokument öffnen"
        Me.ToolTip1.SetToolTip(Me.ButtonDokÖffnen, "vorhandene Datei hinzufügen vom PC, USB- Stick, DVD o.Ä.")
        Me.ButtonDokÖffnen.UseVisualStyleBackColor = False
        '
        'ButtonDateiZufügen
        '
        Me.ButtonDateiZufügen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonDateiZufügen.Location = New System.Drawing.Point(225, 3)
        Me.ButtonDateiZufügen.Name = "ButtonDateiZufügen"
        Me.ButtonDateiZufügen.Size = New System.Drawing.Size(75, 46)
        Me.ButtonDateiZufügen.TabIndex = 8
        Me.ButtonDateiZufügen.Text = "vorhandene" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datei holen"
        Me.ToolTip1.SetToolTip(Me.ButtonDateiZufügen, "vorhandene Datei hinzufügen vom PC, USB- Stick, DVD o.Ä.")
        Me.ButtonDateiZufügen.UseVisualStyleBackColor = False
        '
        'ButtonDokArt
        '
        Me.ButtonDokArt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonDokArt.Location = New System.Drawing.Point(977, 3)
        Me.ButtonDokArt.Name = "ButtonDokArt"
        Me.ButtonDokArt.Size = New System.Drawing.Size(287, 23)
        Me.ButtonDokArt.TabIndex = 3
        Me.ButtonDokArt.Text = "Vorbelegung DokArt Anzeigen"
        Me.ToolTip1.SetToolTip(Me.ButtonDokArt, "Vorbelegungen der DokumentenArten - z.B.:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "techn.Info" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Passwörter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Briefwechsel div." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "etc.")
        Me.ButtonDokArt.UseVisualStyleBackColor = False
        '
        'ButtonOOWriter
        '
        Me.ButtonOOWriter.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonOOWriter.Location = New System.Drawing.Point(0, 26)
        Me.ButtonOOWriter.Name = "ButtonOOWriter"
        Me.ButtonOOWriter.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOOWriter.TabIndex = 2
        Me.ButtonOOWriter.Text = "OO - Writer"
        Me.ToolTip1.SetToolTip(Me.ButtonOOWriter, "erstellt ein neues OpenOffice- Text Dokument")
        Me.ButtonOOWriter.UseVisualStyleBackColor = False
        '
        'ButtonWord
        '
        Me.ButtonWord.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonWord.Location = New System.Drawing.Point(0, 3)
        Me.ButtonWord.Name = "ButtonWord"
        Me.ButtonWord.Size = New System.Drawing.Size(75, 23)
        Me.ButtonWord.TabIndex = 0
        Me.ButtonWord.Text = "Word"
        Me.ToolTip1.SetToolTip(Me.ButtonWord, "erstellt ein neues MS Word Dokument")
        Me.ButtonWord.UseVisualStyleBackColor = False
        '
        'Clip2
        '
        Me.Clip2.Image = My.Resources.Resources.ClipBoard
        Me.Clip2.Location = New System.Drawing.Point(884, 422)
        Me.Clip2.Name = "Clip2"
        Me.Clip2.Size = New System.Drawing.Size(23, 23)
        Me.Clip2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip2.TabIndex = 265
        Me.Clip2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip2, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'Web0
        '
        Me.Web0.Image = My.Resources.Resources.erde
        Me.Web0.Location = New System.Drawing.Point(306, 136)
        Me.Web0.Name = "Web0"
        Me.Web0.Size = New System.Drawing.Size(20, 19)
        Me.Web0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Web0.TabIndex = 264
        Me.Web0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Web0, "Öffnet die Website")
        '
        'Web3
        '
        Me.Web3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Web3.Image = My.Resources.Resources.erde
        Me.Web3.Location = New System.Drawing.Point(615, 475)
        Me.Web3.Name = "Web3"
        Me.Web3.Size = New System.Drawing.Size(22, 21)
        Me.Web3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Web3.TabIndex = 263
        Me.Web3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Web3, "Öffnet die Website")
        '
        'Web1
        '
        Me.Web1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Web1.Image = My.Resources.Resources.erde
        Me.Web1.Location = New System.Drawing.Point(615, 423)
        Me.Web1.Name = "Web1"
        Me.Web1.Size = New System.Drawing.Size(22, 21)
        Me.Web1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Web1.TabIndex = 262
        Me.Web1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Web1, "Öffnet die Website")
        '
        'Web2
        '
        Me.Web2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Web2.Image = My.Resources.Resources.erde
        Me.Web2.Location = New System.Drawing.Point(615, 449)
        Me.Web2.Name = "Web2"
        Me.Web2.Size = New System.Drawing.Size(22, 21)
        Me.Web2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Web2.TabIndex = 261
        Me.Web2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Web2, "Öffnet die Website")
        '
        'Clip4
        '
        Me.Clip4.Image = My.Resources.Resources.ClipBoard
        Me.Clip4.Location = New System.Drawing.Point(884, 474)
        Me.Clip4.Name = "Clip4"
        Me.Clip4.Size = New System.Drawing.Size(23, 23)
        Me.Clip4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip4.TabIndex = 266
        Me.Clip4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip4, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'Clip3
        '
        Me.Clip3.Image = My.Resources.Resources.ClipBoard
        Me.Clip3.Location = New System.Drawing.Point(884, 448)
        Me.Clip3.Name = "Clip3"
        Me.Clip3.Size = New System.Drawing.Size(23, 23)
        Me.Clip3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip3.TabIndex = 267
        Me.Clip3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip3, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'Clip5
        '
        Me.Clip5.Image = My.Resources.Resources.ClipBoard
        Me.Clip5.Location = New System.Drawing.Point(1093, 422)
        Me.Clip5.Name = "Clip5"
        Me.Clip5.Size = New System.Drawing.Size(23, 23)
        Me.Clip5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip5.TabIndex = 268
        Me.Clip5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip5, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'Clip6
        '
        Me.Clip6.Image = My.Resources.Resources.ClipBoard
        Me.Clip6.Location = New System.Drawing.Point(1093, 448)
        Me.Clip6.Name = "Clip6"
        Me.Clip6.Size = New System.Drawing.Size(23, 23)
        Me.Clip6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip6.TabIndex = 269
        Me.Clip6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip6, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'Clip7
        '
        Me.Clip7.Image = My.Resources.Resources.ClipBoard
        Me.Clip7.Location = New System.Drawing.Point(1094, 474)
        Me.Clip7.Name = "Clip7"
        Me.Clip7.Size = New System.Drawing.Size(23, 23)
        Me.Clip7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Clip7.TabIndex = 270
        Me.Clip7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Clip7, "Kopiert den Feldinhalt in die Zwischenablage")
        '
        'ZBTextBox
        '
        Me.ZBTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ZBTextBox.ForeColor = System.Drawing.Color.Blue
        Me.ZBTextBox.Location = New System.Drawing.Point(102, 318)
        Me.ZBTextBox.Name = "ZBTextBox"
        Me.ZBTextBox.ReadOnly = True
        Me.ZBTextBox.Size = New System.Drawing.Size(365, 13)
        Me.ZBTextBox.TabIndex = 241
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StSatzTextBox.Location = New System.Drawing.Point(424, 243)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.ReadOnly = True
        Me.StSatzTextBox.Size = New System.Drawing.Size(32, 13)
        Me.StSatzTextBox.TabIndex = 242
        Me.StSatzTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SteuerTextBox.ForeColor = System.Drawing.Color.Blue
        Me.SteuerTextBox.Location = New System.Drawing.Point(282, 263)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.ReadOnly = True
        Me.SteuerTextBox.Size = New System.Drawing.Size(190, 13)
        Me.SteuerTextBox.TabIndex = 243
        Me.SteuerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 697)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1274, 32)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 244
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage1.Controls.Add(Me.HistorieDataGridView)
        Me.TabPage1.Controls.Add(Me.MengeneinheitTextBox)
        Me.TabPage1.Controls.Add(Me.MengeTextBox)
        Me.TabPage1.Controls.Add(MengeLabel)
        Me.TabPage1.Controls.Add(Me.SuchboxHistorie)
        Me.TabPage1.Controls.Add(Me.ButtonFiltern)
        Me.TabPage1.Controls.Add(Me.VKNettoTextBox)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(VKNettoLabel)
        Me.TabPage1.Controls.Add(Me.TextBoxSummeNettoZeitraum)
        Me.TabPage1.Controls.Add(Me.VKNettoRabTextBox)
        Me.TabPage1.Controls.Add(Me.ButtonResetDate)
        Me.TabPage1.Controls.Add(VKNettoRabLabel)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.VKNettoGesamtTextBox)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(VKNettoGesamtLabel)
        Me.TabPage1.Controls.Add(Me.DateTimePickerBis)
        Me.TabPage1.Controls.Add(Me.VKBruttoGesamtTextBox)
        Me.TabPage1.Controls.Add(Me.DateTimePickerVon)
        Me.TabPage1.Controls.Add(VKBruttoGesamtLabel)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DatumDateTimePicker)
        Me.TabPage1.Controls.Add(Me.TextBoxSummeNetto)
        Me.TabPage1.Controls.Add(DatumLabel)
        Me.TabPage1.Controls.Add(Me.EANTextBox)
        Me.TabPage1.Controls.Add(EANLabel)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1266, 6)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Historie"
        '
        'HistorieDataGridView
        '
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HistorieDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle91
        Me.HistorieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HistorieDataGridView.DefaultCellStyle = DataGridViewCellStyle92
        Me.HistorieDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.HistorieDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.HistorieDataGridView.MultiSelect = False
        Me.HistorieDataGridView.Name = "HistorieDataGridView"
        Me.HistorieDataGridView.ReadOnly = True
        Me.HistorieDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistorieDataGridView.Size = New System.Drawing.Size(970, 0)
        Me.HistorieDataGridView.TabIndex = 176
        '
        'MengeneinheitTextBox
        '
        Me.MengeneinheitTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MengeneinheitTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MengeneinheitTextBox.Location = New System.Drawing.Point(1200, 221)
        Me.MengeneinheitTextBox.Name = "MengeneinheitTextBox"
        Me.MengeneinheitTextBox.ReadOnly = True
        Me.MengeneinheitTextBox.Size = New System.Drawing.Size(44, 20)
        Me.MengeneinheitTextBox.TabIndex = 180
        '
        'MengeTextBox
        '
        Me.MengeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MengeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MengeTextBox.Location = New System.Drawing.Point(1094, 221)
        Me.MengeTextBox.Name = "MengeTextBox"
        Me.MengeTextBox.ReadOnly = True
        Me.MengeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MengeTextBox.TabIndex = 179
        '
        'SuchboxHistorie
        '
        Me.SuchboxHistorie.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SuchboxHistorie.Controls.Add(Me.Button2)
        Me.SuchboxHistorie.Controls.Add(Me.AbbruchButton1)
        Me.SuchboxHistorie.Controls.Add(Me.FragmentTextBox1)
        Me.SuchboxHistorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuchboxHistorie.Location = New System.Drawing.Point(1020, 6)
        Me.SuchboxHistorie.Name = "SuchboxHistorie"
        Me.SuchboxHistorie.Size = New System.Drawing.Size(218, 78)
        Me.SuchboxHistorie.TabIndex = 197
        Me.SuchboxHistorie.TabStop = False
        Me.SuchboxHistorie.Text = "VOLLTEXT - Suche / Historie"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(103, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 23)
        Me.Button2.TabIndex = 177
        Me.Button2.Text = "Suchfilter Reset"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'AbbruchButton1
        '
        Me.AbbruchButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbbruchButton1.Location = New System.Drawing.Point(6, 45)
        Me.AbbruchButton1.Name = "AbbruchButton1"
        Me.AbbruchButton1.Size = New System.Drawing.Size(75, 23)
        Me.AbbruchButton1.TabIndex = 3
        Me.AbbruchButton1.Text = "Abbruch"
        Me.AbbruchButton1.UseVisualStyleBackColor = True
        '
        'FragmentTextBox1
        '
        Me.FragmentTextBox1.Location = New System.Drawing.Point(6, 19)
        Me.FragmentTextBox1.Name = "FragmentTextBox1"
        Me.FragmentTextBox1.Size = New System.Drawing.Size(206, 20)
        Me.FragmentTextBox1.TabIndex = 1
        '
        'VKNettoTextBox
        '
        Me.VKNettoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKNettoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKNettoTextBox.Location = New System.Drawing.Point(1094, 241)
        Me.VKNettoTextBox.Name = "VKNettoTextBox"
        Me.VKNettoTextBox.ReadOnly = True
        Me.VKNettoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoTextBox.TabIndex = 181
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1017, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 26)
        Me.Label5.TabIndex = 195
        Me.Label5.Text = "UMSATZ im" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zeitraum :"
        '
        'TextBoxSummeNettoZeitraum
        '
        Me.TextBoxSummeNettoZeitraum.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxSummeNettoZeitraum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSummeNettoZeitraum.ForeColor = System.Drawing.Color.Green
        Me.TextBoxSummeNettoZeitraum.Location = New System.Drawing.Point(1094, 136)
        Me.TextBoxSummeNettoZeitraum.Name = "TextBoxSummeNettoZeitraum"
        Me.TextBoxSummeNettoZeitraum.ReadOnly = True
        Me.TextBoxSummeNettoZeitraum.Size = New System.Drawing.Size(150, 26)
        Me.TextBoxSummeNettoZeitraum.TabIndex = 194
        '
        'VKNettoRabTextBox
        '
        Me.VKNettoRabTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKNettoRabTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKNettoRabTextBox.Location = New System.Drawing.Point(1094, 261)
        Me.VKNettoRabTextBox.Name = "VKNettoRabTextBox"
        Me.VKNettoRabTextBox.ReadOnly = True
        Me.VKNettoRabTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoRabTextBox.TabIndex = 182
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1017, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 13)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "Datumsfilter für die Historie"
        '
        'VKNettoGesamtTextBox
        '
        Me.VKNettoGesamtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKNettoGesamtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKNettoGesamtTextBox.Location = New System.Drawing.Point(1094, 281)
        Me.VKNettoGesamtTextBox.Name = "VKNettoGesamtTextBox"
        Me.VKNettoGesamtTextBox.ReadOnly = True
        Me.VKNettoGesamtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoGesamtTextBox.TabIndex = 183
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1107, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 191
        Me.Label3.Text = "bis"
        '
        'DateTimePickerBis
        '
        Me.DateTimePickerBis.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePickerBis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerBis.Location = New System.Drawing.Point(1129, 110)
        Me.DateTimePickerBis.Name = "DateTimePickerBis"
        Me.DateTimePickerBis.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerBis.TabIndex = 190
        '
        'VKBruttoGesamtTextBox
        '
        Me.VKBruttoGesamtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKBruttoGesamtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKBruttoGesamtTextBox.Location = New System.Drawing.Point(1094, 301)
        Me.VKBruttoGesamtTextBox.Name = "VKBruttoGesamtTextBox"
        Me.VKBruttoGesamtTextBox.ReadOnly = True
        Me.VKBruttoGesamtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKBruttoGesamtTextBox.TabIndex = 184
        '
        'DateTimePickerVon
        '
        Me.DateTimePickerVon.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePickerVon.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerVon.Location = New System.Drawing.Point(1020, 110)
        Me.DateTimePickerVon.Name = "DateTimePickerVon"
        Me.DateTimePickerVon.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerVon.TabIndex = 189
        Me.DateTimePickerVon.Value = New Date(2016, 1, 1, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1091, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 13)
        Me.Label2.TabIndex = 188
        Me.Label2.Text = "UMSATZ gesamt :"
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumDateTimePicker.Enabled = False
        Me.DatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(1094, 321)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DatumDateTimePicker.TabIndex = 185
        '
        'TextBoxSummeNetto
        '
        Me.TextBoxSummeNetto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxSummeNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSummeNetto.ForeColor = System.Drawing.Color.Green
        Me.TextBoxSummeNetto.Location = New System.Drawing.Point(1094, 185)
        Me.TextBoxSummeNetto.Name = "TextBoxSummeNetto"
        Me.TextBoxSummeNetto.ReadOnly = True
        Me.TextBoxSummeNetto.Size = New System.Drawing.Size(150, 26)
        Me.TextBoxSummeNetto.TabIndex = 187
        '
        'EANTextBox
        '
        Me.EANTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EANTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EANTextBox.Location = New System.Drawing.Point(1094, 345)
        Me.EANTextBox.Name = "EANTextBox"
        Me.EANTextBox.ReadOnly = True
        Me.EANTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EANTextBox.TabIndex = 186
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.APSpeichernButton)
        Me.TabPage2.Controls.Add(Me.APNeuButton)
        Me.TabPage2.Controls.Add(Me.APLöschenButton)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1266, 6)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ansprechpartner"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WEB, Me.Column1})
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView2.Location = New System.Drawing.Point(3, -311)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        DataGridViewCellStyle95.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2.Size = New System.Drawing.Size(1260, 314)
        Me.DataGridView2.TabIndex = 140
        '
        'WEB
        '
        Me.WEB.DataPropertyName = "WEB"
        Me.WEB.HeaderText = "WEB"
        Me.WEB.Name = "WEB"
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ID"
        Me.Column1.HeaderText = "lfd.Nr."
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        '
        'APSpeichernButton
        '
        Me.APSpeichernButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.APSpeichernButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APSpeichernButton.Location = New System.Drawing.Point(86, 6)
        Me.APSpeichernButton.Name = "APSpeichernButton"
        Me.APSpeichernButton.Size = New System.Drawing.Size(77, 20)
        Me.APSpeichernButton.TabIndex = 168
        Me.APSpeichernButton.Text = "Speichern"
        Me.APSpeichernButton.UseVisualStyleBackColor = False
        '
        'APNeuButton
        '
        Me.APNeuButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.APNeuButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APNeuButton.Location = New System.Drawing.Point(3, 6)
        Me.APNeuButton.Name = "APNeuButton"
        Me.APNeuButton.Size = New System.Drawing.Size(77, 20)
        Me.APNeuButton.TabIndex = 170
        Me.APNeuButton.Text = "Neu"
        Me.APNeuButton.UseVisualStyleBackColor = False
        '
        'APLöschenButton
        '
        Me.APLöschenButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.APLöschenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APLöschenButton.ForeColor = System.Drawing.Color.Red
        Me.APLöschenButton.Location = New System.Drawing.Point(169, 6)
        Me.APLöschenButton.Name = "APLöschenButton"
        Me.APLöschenButton.Size = New System.Drawing.Size(77, 20)
        Me.APLöschenButton.TabIndex = 175
        Me.APLöschenButton.Text = "Löschen"
        Me.APLöschenButton.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage3.Controls.Add(Me.DataGridViewMail1)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.ButtonGutschriften)
        Me.TabPage3.Controls.Add(Me.ButtonLieferscheine)
        Me.TabPage3.Controls.Add(Me.ButtonAufträge)
        Me.TabPage3.Controls.Add(Me.ButtonAngebote)
        Me.TabPage3.Controls.Add(Me.ButtonResetFragment)
        Me.TabPage3.Controls.Add(Me.ButtonResetDatum1)
        Me.TabPage3.Controls.Add(Me.ButtonFiltern1)
        Me.TabPage3.Controls.Add(Me.DateTimePickerBis1)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.DateTimePickerAb1)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.TextBoxFragment)
        Me.TabPage3.Controls.Add(Me.DataGridViewFiles)
        Me.TabPage3.Controls.Add(Me.ButtonRechnungen)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1266, 6)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Vorgangsarchiv"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(8, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 20)
        Me.Label10.TabIndex = 204
        Me.Label10.Text = "Rechnungen"
        '
        'ButtonGutschriften
        '
        Me.ButtonGutschriften.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonGutschriften.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGutschriften.Location = New System.Drawing.Point(528, 6)
        Me.ButtonGutschriften.Name = "ButtonGutschriften"
        Me.ButtonGutschriften.Size = New System.Drawing.Size(124, 23)
        Me.ButtonGutschriften.TabIndex = 203
        Me.ButtonGutschriften.Text = "Gutschriften"
        Me.ButtonGutschriften.UseVisualStyleBackColor = False
        '
        'ButtonLieferscheine
        '
        Me.ButtonLieferscheine.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonLieferscheine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLieferscheine.Location = New System.Drawing.Point(398, 6)
        Me.ButtonLieferscheine.Name = "ButtonLieferscheine"
        Me.ButtonLieferscheine.Size = New System.Drawing.Size(124, 23)
        Me.ButtonLieferscheine.TabIndex = 202
        Me.ButtonLieferscheine.Text = "Lieferscheine"
        Me.ButtonLieferscheine.UseVisualStyleBackColor = False
        '
        'ButtonAufträge
        '
        Me.ButtonAufträge.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonAufträge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAufträge.Location = New System.Drawing.Point(268, 6)
        Me.ButtonAufträge.Name = "ButtonAufträge"
        Me.ButtonAufträge.Size = New System.Drawing.Size(124, 23)
        Me.ButtonAufträge.TabIndex = 201
        Me.ButtonAufträge.Text = "Aufträge"
        Me.ButtonAufträge.UseVisualStyleBackColor = False
        '
        'ButtonAngebote
        '
        Me.ButtonAngebote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonAngebote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonAngebote.Location = New System.Drawing.Point(138, 6)
        Me.ButtonAngebote.Name = "ButtonAngebote"
        Me.ButtonAngebote.Size = New System.Drawing.Size(124, 23)
        Me.ButtonAngebote.TabIndex = 200
        Me.ButtonAngebote.Text = "Angebote"
        Me.ButtonAngebote.UseVisualStyleBackColor = False
        '
        'DateTimePickerBis1
        '
        Me.DateTimePickerBis1.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePickerBis1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerBis1.Location = New System.Drawing.Point(516, 38)
        Me.DateTimePickerBis1.Name = "DateTimePickerBis1"
        Me.DateTimePickerBis1.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerBis1.TabIndex = 193
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(490, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 13)
        Me.Label9.TabIndex = 192
        Me.Label9.Text = "bis"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(342, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 191
        Me.Label8.Text = "Zeitraum"
        '
        'DateTimePickerAb1
        '
        Me.DateTimePickerAb1.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DateTimePickerAb1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerAb1.Location = New System.Drawing.Point(398, 38)
        Me.DateTimePickerAb1.Name = "DateTimePickerAb1"
        Me.DateTimePickerAb1.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerAb1.TabIndex = 190
        Me.DateTimePickerAb1.Value = New Date(2016, 1, 1, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(129, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "Suche"
        '
        'TextBoxFragment
        '
        Me.TextBoxFragment.Location = New System.Drawing.Point(173, 38)
        Me.TextBoxFragment.Name = "TextBoxFragment"
        Me.TextBoxFragment.Size = New System.Drawing.Size(133, 20)
        Me.TextBoxFragment.TabIndex = 1
        '
        'ButtonRechnungen
        '
        Me.ButtonRechnungen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonRechnungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRechnungen.Location = New System.Drawing.Point(8, 6)
        Me.ButtonRechnungen.Name = "ButtonRechnungen"
        Me.ButtonRechnungen.Size = New System.Drawing.Size(124, 23)
        Me.ButtonRechnungen.TabIndex = 171
        Me.ButtonRechnungen.Text = "Rechnungen"
        Me.ButtonRechnungen.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage4.Controls.Add(Me.ButtonEditor)
        Me.TabPage4.Controls.Add(Me.ButtonWordpad)
        Me.TabPage4.Controls.Add(Me.DataGridViewMail)
        Me.TabPage4.Controls.Add(Me.ButtonMail)
        Me.TabPage4.Controls.Add(Me.ButtonAusVerzeichnis)
        Me.TabPage4.Controls.Add(Me.ButtonOOCalc)
        Me.TabPage4.Controls.Add(Me.ButtonExcel)
        Me.TabPage4.Controls.Add(Me.ButtonDokLöschen)
        Me.TabPage4.Controls.Add(Me.ButtonDokÖffnen)
        Me.TabPage4.Controls.Add(Me.DokArtenDataGridView)
        Me.TabPage4.Controls.Add(Me.ButtonDateiZufügen)
        Me.TabPage4.Controls.Add(Me.DokArchivDataGridView)
        Me.TabPage4.Controls.Add(Me.ButtonTreeViewAkt)
        Me.TabPage4.Controls.Add(Me.TreeView2)
        Me.TabPage4.Controls.Add(Me.ButtonDokArt)
        Me.TabPage4.Controls.Add(Me.ButtonOOWriter)
        Me.TabPage4.Controls.Add(Me.ButtonWord)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1266, 6)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dokumentenarchiv"
        '
        'DokArtenDataGridView
        '
        DataGridViewCellStyle96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DokArtenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle96
        Me.DokArtenDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DokArtenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DokArtenDataGridView.Location = New System.Drawing.Point(1151, 26)
        Me.DokArtenDataGridView.Name = "DokArtenDataGridView"
        DataGridViewCellStyle97.BackColor = System.Drawing.Color.AliceBlue
        Me.DokArtenDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle97
        Me.DokArtenDataGridView.Size = New System.Drawing.Size(113, 38)
        Me.DokArtenDataGridView.TabIndex = 4
        Me.DokArtenDataGridView.Visible = False
        '
        'DokArchivDataGridView
        '
        DataGridViewCellStyle98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DokArchivDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle98
        Me.DokArchivDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle99.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle99.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle99.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle99.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DokArchivDataGridView.DefaultCellStyle = DataGridViewCellStyle99
        Me.DokArchivDataGridView.Location = New System.Drawing.Point(279, 55)
        Me.DokArchivDataGridView.Name = "DokArchivDataGridView"
        Me.DokArchivDataGridView.ReadOnly = True
        Me.DokArchivDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DokArchivDataGridView.Size = New System.Drawing.Size(985, 290)
        Me.DokArchivDataGridView.TabIndex = 7
        '
        'ButtonTreeViewAkt
        '
        Me.ButtonTreeViewAkt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonTreeViewAkt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTreeViewAkt.Location = New System.Drawing.Point(3, 55)
        Me.ButtonTreeViewAkt.Name = "ButtonTreeViewAkt"
        Me.ButtonTreeViewAkt.Size = New System.Drawing.Size(20, 290)
        Me.ButtonTreeViewAkt.TabIndex = 6
        Me.ButtonTreeViewAkt.Text = "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N"
        Me.ButtonTreeViewAkt.UseVisualStyleBackColor = False
        '
        'TreeView2
        '
        Me.TreeView2.BackColor = System.Drawing.Color.AliceBlue
        Me.TreeView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TreeView2.Location = New System.Drawing.Point(29, 55)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Size = New System.Drawing.Size(237, 290)
        Me.TreeView2.TabIndex = 5
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.AliceBlue
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.WebBrowser1)
        Me.TabPage5.Controls.Add(Label11)
        Me.TabPage5.Controls.Add(TextLabel)
        Me.TabPage5.Controls.Add(Me.TextTextBox)
        Me.TabPage5.Controls.Add(Me.MailJournalDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1266, 6)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Mailjournal"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(835, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(432, 20)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Dokument in zugehöriger Anwendung öffnen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(835, 19)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(432, 332)
        Me.WebBrowser1.TabIndex = 4
        '
        'TextTextBox
        '
        Me.TextTextBox.Location = New System.Drawing.Point(570, 19)
        Me.TextTextBox.Multiline = True
        Me.TextTextBox.Name = "TextTextBox"
        Me.TextTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextTextBox.Size = New System.Drawing.Size(259, 332)
        Me.TextTextBox.TabIndex = 2
        '
        'MailJournalDataGridView
        '
        Me.MailJournalDataGridView.AllowUserToAddRows = False
        Me.MailJournalDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle100.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MailJournalDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle100
        Me.MailJournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailJournalDataGridView.Location = New System.Drawing.Point(0, 19)
        Me.MailJournalDataGridView.MultiSelect = False
        Me.MailJournalDataGridView.Name = "MailJournalDataGridView"
        Me.MailJournalDataGridView.ReadOnly = True
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MailJournalDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle101
        Me.MailJournalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MailJournalDataGridView.Size = New System.Drawing.Size(560, 335)
        Me.MailJournalDataGridView.TabIndex = 0
        '
        'LieferantenTableAdapter
        '
        Me.LieferantenTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LieferantenTableAdapter = Me.LieferantenTableAdapter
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
        Me.TableAdapterManager.VorgaengeTableAdapter = Nothing
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'DokArtenTableAdapter
        '
        Me.DokArtenTableAdapter.ClearBeforeFill = True
        '
        'DokArtenBindingSource
        '
        Me.DokArtenBindingSource.DataMember = "DokArten"
        Me.DokArtenBindingSource.DataSource = Me.SFDataDataSet
        '
        'ButtonPanelZu
        '
        Me.ButtonPanelZu.BackColor = System.Drawing.Color.White
        Me.ButtonPanelZu.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPanelZu.Location = New System.Drawing.Point(1117, 331)
        Me.ButtonPanelZu.Name = "ButtonPanelZu"
        Me.ButtonPanelZu.Size = New System.Drawing.Size(156, 23)
        Me.ButtonPanelZu.TabIndex = 246
        Me.ButtonPanelZu.Text = "Panel Zu"
        Me.ButtonPanelZu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.ButtonPanelZu, "Hinter dem Panel befinden sich weitere Felder")
        Me.ButtonPanelZu.UseVisualStyleBackColor = False
        Me.ButtonPanelZu.Visible = False
        '
        'ButtonPanelAuf
        '
        Me.ButtonPanelAuf.BackColor = System.Drawing.Color.White
        Me.ButtonPanelAuf.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonPanelAuf.Location = New System.Drawing.Point(1117, 696)
        Me.ButtonPanelAuf.Name = "ButtonPanelAuf"
        Me.ButtonPanelAuf.Size = New System.Drawing.Size(156, 23)
        Me.ButtonPanelAuf.TabIndex = 245
        Me.ButtonPanelAuf.Text = "Panel Auf"
        Me.ButtonPanelAuf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonPanelAuf.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 382)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(356, 16)
        Me.Label12.TabIndex = 248
        Me.Label12.Text = "weitere Web- Auftritte oder Portale des Lieferanten"
        '
        'Web1NameTextBox
        '
        Me.Web1NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web1Name", True))
        Me.Web1NameTextBox.Location = New System.Drawing.Point(85, 423)
        Me.Web1NameTextBox.Name = "Web1NameTextBox"
        Me.Web1NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web1NameTextBox.TabIndex = 249
        '
        'Web1DomainTextBox
        '
        Me.Web1DomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web1Domain", True))
        Me.Web1DomainTextBox.Location = New System.Drawing.Point(316, 423)
        Me.Web1DomainTextBox.Name = "Web1DomainTextBox"
        Me.Web1DomainTextBox.Size = New System.Drawing.Size(293, 20)
        Me.Web1DomainTextBox.TabIndex = 250
        '
        'Web1UserTextBox
        '
        Me.Web1UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "web1User", True))
        Me.Web1UserTextBox.Location = New System.Drawing.Point(778, 423)
        Me.Web1UserTextBox.Name = "Web1UserTextBox"
        Me.Web1UserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web1UserTextBox.TabIndex = 251
        '
        'Web1PWTextBox
        '
        Me.Web1PWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web1PW", True))
        Me.Web1PWTextBox.Location = New System.Drawing.Point(987, 423)
        Me.Web1PWTextBox.Name = "Web1PWTextBox"
        Me.Web1PWTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web1PWTextBox.TabIndex = 252
        '
        'Web2NameTextBox
        '
        Me.Web2NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web2Name", True))
        Me.Web2NameTextBox.Location = New System.Drawing.Point(85, 449)
        Me.Web2NameTextBox.Name = "Web2NameTextBox"
        Me.Web2NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web2NameTextBox.TabIndex = 253
        '
        'Web2DomainTextBox
        '
        Me.Web2DomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web2Domain", True))
        Me.Web2DomainTextBox.Location = New System.Drawing.Point(316, 449)
        Me.Web2DomainTextBox.Name = "Web2DomainTextBox"
        Me.Web2DomainTextBox.Size = New System.Drawing.Size(293, 20)
        Me.Web2DomainTextBox.TabIndex = 254
        '
        'Web2UserTextBox
        '
        Me.Web2UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "web2User", True))
        Me.Web2UserTextBox.Location = New System.Drawing.Point(778, 449)
        Me.Web2UserTextBox.Name = "Web2UserTextBox"
        Me.Web2UserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web2UserTextBox.TabIndex = 255
        '
        'Web2PWTextBox
        '
        Me.Web2PWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web2PW", True))
        Me.Web2PWTextBox.Location = New System.Drawing.Point(987, 449)
        Me.Web2PWTextBox.Name = "Web2PWTextBox"
        Me.Web2PWTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web2PWTextBox.TabIndex = 256
        '
        'Web3NameTextBox
        '
        Me.Web3NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web3Name", True))
        Me.Web3NameTextBox.Location = New System.Drawing.Point(85, 475)
        Me.Web3NameTextBox.Name = "Web3NameTextBox"
        Me.Web3NameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web3NameTextBox.TabIndex = 257
        '
        'Web3DomainTextBox
        '
        Me.Web3DomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web3Domain", True))
        Me.Web3DomainTextBox.Location = New System.Drawing.Point(316, 475)
        Me.Web3DomainTextBox.Name = "Web3DomainTextBox"
        Me.Web3DomainTextBox.Size = New System.Drawing.Size(293, 20)
        Me.Web3DomainTextBox.TabIndex = 258
        '
        'Web3UserTextBox
        '
        Me.Web3UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "web3User", True))
        Me.Web3UserTextBox.Location = New System.Drawing.Point(778, 475)
        Me.Web3UserTextBox.Name = "Web3UserTextBox"
        Me.Web3UserTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web3UserTextBox.TabIndex = 259
        '
        'Web3PWTextBox
        '
        Me.Web3PWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LieferantenBindingSource, "Web3PW", True))
        Me.Web3PWTextBox.Location = New System.Drawing.Point(987, 475)
        Me.Web3PWTextBox.Name = "Web3PWTextBox"
        Me.Web3PWTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Web3PWTextBox.TabIndex = 260
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources._auto
        Me.PictureBox1.Location = New System.Drawing.Point(58, 191)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 234
        Me.PictureBox1.TabStop = False
        '
        'Lieferantenstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 729)
        Me.Controls.Add(Me.Web0)
        Me.Controls.Add(Me.DataGridView8)
        Me.Controls.Add(Me.DataGridView9)
        Me.Controls.Add(Me.ButtonPanelZu)
        Me.Controls.Add(Me.ButtonPanelAuf)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(EigenKnrLabel)
        Me.Controls.Add(Me.SteuerTextBox)
        Me.Controls.Add(Me.FirmaDataGridView)
        Me.Controls.Add(Me.StSatzTextBox)
        Me.Controls.Add(Me.ZBTextBox)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.ZBSuchButton)
        Me.Controls.Add(Me.STSuchButton)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(RabattLabel)
        Me.Controls.Add(LNrLabel)
        Me.Controls.Add(Me.LNrTextBox)
        Me.Controls.Add(OberbegriffLabel)
        Me.Controls.Add(Me.OberbegriffTextBox)
        Me.Controls.Add(Name1Label)
        Me.Controls.Add(Me.Name1TextBox)
        Me.Controls.Add(Name2Label)
        Me.Controls.Add(Me.Name2TextBox)
        Me.Controls.Add(AnredeLabel)
        Me.Controls.Add(Me.AnredeTextBox)
        Me.Controls.Add(StrasseLabel)
        Me.Controls.Add(Me.StrasseTextBox)
        Me.Controls.Add(LKZLabel)
        Me.Controls.Add(Me.LKZTextBox)
        Me.Controls.Add(PLZLabel)
        Me.Controls.Add(Me.PLZTextBox)
        Me.Controls.Add(OrtLabel)
        Me.Controls.Add(Me.OrtTextBox)
        Me.Controls.Add(PLZPostfachLabel)
        Me.Controls.Add(Me.PLZPostfachTextBox)
        Me.Controls.Add(PostfachLabel)
        Me.Controls.Add(Me.PostfachTextBox)
        Me.Controls.Add(Tel1Label)
        Me.Controls.Add(Me.Tel1TextBox)
        Me.Controls.Add(Tel2Label)
        Me.Controls.Add(Me.Tel2TextBox)
        Me.Controls.Add(FunkLabel)
        Me.Controls.Add(Me.FunkTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(MailLabel)
        Me.Controls.Add(Me.MailTextBox)
        Me.Controls.Add(WebLabel)
        Me.Controls.Add(Me.WebTextBox)
        Me.Controls.Add(UstIdLabel)
        Me.Controls.Add(Me.UstIdTextBox)
        Me.Controls.Add(BruttoerfassungLabel)
        Me.Controls.Add(Me.BruttoerfassungCheckBox)
        Me.Controls.Add(StandardZBNrLabel)
        Me.Controls.Add(Me.StandardZBNrTextBox)
        Me.Controls.Add(SteuersatzNrLabel)
        Me.Controls.Add(Me.SteuersatzNrTextBox)
        Me.Controls.Add(Me.RabattTextBox)
        Me.Controls.Add(Me.EigenKnrTextBox)
        Me.Controls.Add(Me.SuchBox)
        Me.Controls.Add(Me.ButtonFilterReset)
        Me.Controls.Add(Me.EndeButton)
        Me.Controls.Add(Me.LieferantSuchButton)
        Me.Controls.Add(Me.LieferantKopierenButton)
        Me.Controls.Add(Me.LieferantLöschButton)
        Me.Controls.Add(Me.LieferantNeuButton)
        Me.Controls.Add(Me.LieferantSpeichernButton)
        Me.Controls.Add(Me.LieferantenDataGridView)
        Me.Controls.Add(Me.Web3)
        Me.Controls.Add(Me.Web1)
        Me.Controls.Add(Me.Web2)
        Me.Controls.Add(Web3PWLabel)
        Me.Controls.Add(Me.Web3PWTextBox)
        Me.Controls.Add(Web3UserLabel)
        Me.Controls.Add(Me.Web3UserTextBox)
        Me.Controls.Add(Web3DomainLabel)
        Me.Controls.Add(Me.Web3DomainTextBox)
        Me.Controls.Add(Web3NameLabel)
        Me.Controls.Add(Me.Web3NameTextBox)
        Me.Controls.Add(Web2PWLabel)
        Me.Controls.Add(Me.Web2PWTextBox)
        Me.Controls.Add(Web2UserLabel)
        Me.Controls.Add(Me.Web2UserTextBox)
        Me.Controls.Add(Web2DomainLabel)
        Me.Controls.Add(Me.Web2DomainTextBox)
        Me.Controls.Add(Web2NameLabel)
        Me.Controls.Add(Me.Web2NameTextBox)
        Me.Controls.Add(Web1PWLabel)
        Me.Controls.Add(Me.Web1PWTextBox)
        Me.Controls.Add(Web1UserLabel)
        Me.Controls.Add(Me.Web1UserTextBox)
        Me.Controls.Add(Web1DomainLabel)
        Me.Controls.Add(Me.Web1DomainTextBox)
        Me.Controls.Add(Web1NameLabel)
        Me.Controls.Add(Me.Web1NameTextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Clip7)
        Me.Controls.Add(Me.Clip6)
        Me.Controls.Add(Me.Clip5)
        Me.Controls.Add(Me.Clip3)
        Me.Controls.Add(Me.Clip4)
        Me.Controls.Add(Me.Clip2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Lieferantenstamm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lieferantenstamm"
        CType(Me.LieferantenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LieferantenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBox.ResumeLayout(False)
        Me.SuchBox.PerformLayout()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Web0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Web3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Web1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Web2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Clip7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchboxHistorie.ResumeLayout(False)
        Me.SuchboxHistorie.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DokArtenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArchivDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.MailJournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArtenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
