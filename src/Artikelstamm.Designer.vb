Partial Class Artikelstamm
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Bezeichnung1Label As System.Windows.Forms.Label
        Dim Bezeichnung2Label As System.Windows.Forms.Label
        Dim BildpfadLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DatumLabel As System.Windows.Forms.Label
        Dim EANLabel As System.Windows.Forms.Label
        Dim EKNettoLabel As System.Windows.Forms.Label
        Dim KalkFaktorLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim LangtextLabel As System.Windows.Forms.Label
        Dim MengeLabel As System.Windows.Forms.Label
        Dim MengeneinheitLabel As System.Windows.Forms.Label
        Dim NrLabel As System.Windows.Forms.Label
        Dim OberbegriffLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Artikelstamm))
        Me.EndeButton = New System.Windows.Forms.Button()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.Bezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.LangtextTextBoxXXX = New System.Windows.Forms.TextBox()
        Me.MengeneinheitTextBox = New System.Windows.Forms.TextBox()
        Me.SteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.KalkFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.NrTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangtextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengeneinheitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bildpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtSuchButton = New System.Windows.Forms.Button()
        Me.ArtKopierenButton = New System.Windows.Forms.Button()
        Me.ArtLöschButton = New System.Windows.Forms.Button()
        Me.ArtNeuButton = New System.Windows.Forms.Button()
        Me.ArtSpeichernButton = New System.Windows.Forms.Button()
        Me.SuchBox = New System.Windows.Forms.GroupBox()
        Me.Fragment3TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment2TextBox = New System.Windows.Forms.TextBox()
        Me.AbbruchButton = New System.Windows.Forms.Button()
        Me.Fragment1TextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.STSuchButton = New System.Windows.Forms.Button()
        Me.MESuchButton = New System.Windows.Forms.Button()
        Me.METextBox = New System.Windows.Forms.TextBox()
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.EKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.VKBruttoTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BildpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchBildPfad = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EANTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nächsteArtNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonPanelEA = New System.Windows.Forms.Button()
        Me.LinkLabelice = New System.Windows.Forms.LinkLabel()
        Me.ErtragTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonFilterReset = New System.Windows.Forms.Button()
        Me.HistorieDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.VKBruttoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoRabTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.MengeTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxKNr = New System.Windows.Forms.TextBox()
        Me.OberbegriffTextBox1 = New System.Windows.Forms.TextBox()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.ArtikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.MEinheitenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter()
        Me.KundenArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenartikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenartikelTableAdapter()
        Me.HistorieTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.HistorieTableAdapter()
        Me.KundenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter()
        OberbegriffLabel = New System.Windows.Forms.Label()
        Bezeichnung1Label = New System.Windows.Forms.Label()
        Bezeichnung2Label = New System.Windows.Forms.Label()
        LangtextLabel = New System.Windows.Forms.Label()
        MengeneinheitLabel = New System.Windows.Forms.Label()
        Dim SteuersatzNrLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        EKNettoLabel = New System.Windows.Forms.Label()
        KalkFaktorLabel = New System.Windows.Forms.Label()
        Dim VKBruttoGesamtLabel As System.Windows.Forms.Label
        Dim VKNettoGesamtLabel As System.Windows.Forms.Label
        Dim VKNettoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        NrLabel = New System.Windows.Forms.Label()
        BildpfadLabel = New System.Windows.Forms.Label()
        EANLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        VKBruttoGesamtLabel = New System.Windows.Forms.Label()
        VKNettoGesamtLabel = New System.Windows.Forms.Label()
        Dim VKNettoRabLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        MengeLabel = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBox.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OberbegriffLabel
        '
        OberbegriffLabel.AutoSize = True
        OberbegriffLabel.Location = New System.Drawing.Point(9, 42)
        OberbegriffLabel.Name = "OberbegriffLabel"
        OberbegriffLabel.Size = New System.Drawing.Size(62, 13)
        OberbegriffLabel.TabIndex = 176
        OberbegriffLabel.Text = "Oberbegriff:"
        '
        'Bezeichnung1Label
        '
        Bezeichnung1Label.AutoSize = True
        Bezeichnung1Label.Location = New System.Drawing.Point(9, 68)
        Bezeichnung1Label.Name = "Bezeichnung1Label"
        Bezeichnung1Label.Size = New System.Drawing.Size(78, 13)
        Bezeichnung1Label.TabIndex = 178
        Bezeichnung1Label.Text = "Bezeichnung1:"
        '
        'Bezeichnung2Label
        '
        Bezeichnung2Label.AutoSize = True
        Bezeichnung2Label.Location = New System.Drawing.Point(9, 94)
        Bezeichnung2Label.Name = "Bezeichnung2Label"
        Bezeichnung2Label.Size = New System.Drawing.Size(78, 13)
        Bezeichnung2Label.TabIndex = 180
        Bezeichnung2Label.Text = "Bezeichnung2:"
        '
        'LangtextLabel
        '
        LangtextLabel.AutoSize = True
        LangtextLabel.Location = New System.Drawing.Point(330, 68)
        LangtextLabel.Name = "LangtextLabel"
        LangtextLabel.Size = New System.Drawing.Size(51, 13)
        LangtextLabel.TabIndex = 182
        LangtextLabel.Text = "Langtext:"
        '
        'MengeneinheitLabel
        '
        MengeneinheitLabel.AutoSize = True
        MengeneinheitLabel.Location = New System.Drawing.Point(9, 120)
        MengeneinheitLabel.Name = "MengeneinheitLabel"
        MengeneinheitLabel.Size = New System.Drawing.Size(80, 13)
        MengeneinheitLabel.TabIndex = 184
        MengeneinheitLabel.Text = "Mengeneinheit:"
        '
        'SteuersatzNrLabel
        '
        SteuersatzNrLabel.AutoSize = True
        SteuersatzNrLabel.Location = New System.Drawing.Point(9, 146)
        SteuersatzNrLabel.Name = "SteuersatzNrLabel"
        SteuersatzNrLabel.Size = New System.Drawing.Size(74, 13)
        SteuersatzNrLabel.TabIndex = 186
        SteuersatzNrLabel.Text = "Steuersatz Nr:"
        '
        'EKNettoLabel
        '
        EKNettoLabel.AutoSize = True
        EKNettoLabel.Location = New System.Drawing.Point(9, 173)
        EKNettoLabel.Name = "EKNettoLabel"
        EKNettoLabel.Size = New System.Drawing.Size(50, 13)
        EKNettoLabel.TabIndex = 188
        EKNettoLabel.Text = "EKNetto:"
        '
        'KalkFaktorLabel
        '
        KalkFaktorLabel.AutoSize = True
        KalkFaktorLabel.Location = New System.Drawing.Point(9, 199)
        KalkFaktorLabel.Name = "KalkFaktorLabel"
        KalkFaktorLabel.Size = New System.Drawing.Size(64, 13)
        KalkFaktorLabel.TabIndex = 190
        KalkFaktorLabel.Text = "Kalk Faktor:"
        '
        'VKNettoLabel
        '
        VKNettoLabel.AutoSize = True
        VKNettoLabel.Location = New System.Drawing.Point(9, 225)
        VKNettoLabel.Name = "VKNettoLabel"
        VKNettoLabel.Size = New System.Drawing.Size(50, 13)
        VKNettoLabel.TabIndex = 192
        VKNettoLabel.Text = "VKNetto:"
        '
        'NrLabel
        '
        NrLabel.AutoSize = True
        NrLabel.Location = New System.Drawing.Point(9, 16)
        NrLabel.Name = "NrLabel"
        NrLabel.Size = New System.Drawing.Size(59, 13)
        NrLabel.TabIndex = 194
        NrLabel.Text = "Artikel - Nr:"
        '
        'BildpfadLabel
        '
        BildpfadLabel.AutoSize = True
        BildpfadLabel.Location = New System.Drawing.Point(398, 225)
        BildpfadLabel.Name = "BildpfadLabel"
        BildpfadLabel.Size = New System.Drawing.Size(48, 13)
        BildpfadLabel.TabIndex = 221
        BildpfadLabel.Text = "Bildpfad:"
        '
        'EANLabel
        '
        EANLabel.AutoSize = True
        EANLabel.Location = New System.Drawing.Point(9, 277)
        EANLabel.Name = "EANLabel"
        EANLabel.Size = New System.Drawing.Size(32, 13)
        EANLabel.TabIndex = 224
        EANLabel.Text = "EAN:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(1017, 622)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(32, 13)
        Label3.TabIndex = 240
        Label3.Text = "EAN:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(1017, 605)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 238
        DatumLabel.Text = "Datum:"
        '
        'VKBruttoGesamtLabel
        '
        VKBruttoGesamtLabel.AutoSize = True
        VKBruttoGesamtLabel.Location = New System.Drawing.Point(1017, 582)
        VKBruttoGesamtLabel.Name = "VKBruttoGesamtLabel"
        VKBruttoGesamtLabel.Size = New System.Drawing.Size(77, 13)
        VKBruttoGesamtLabel.TabIndex = 236
        VKBruttoGesamtLabel.Text = "VKBrutto Ges.:"
        '
        'VKNettoGesamtLabel
        '
        VKNettoGesamtLabel.AutoSize = True
        VKNettoGesamtLabel.Location = New System.Drawing.Point(1017, 562)
        VKNettoGesamtLabel.Name = "VKNettoGesamtLabel"
        VKNettoGesamtLabel.Size = New System.Drawing.Size(75, 13)
        VKNettoGesamtLabel.TabIndex = 235
        VKNettoGesamtLabel.Text = "VKNetto Ges.:"
        '
        'VKNettoRabLabel
        '
        VKNettoRabLabel.AutoSize = True
        VKNettoRabLabel.Location = New System.Drawing.Point(1017, 542)
        VKNettoRabLabel.Name = "VKNettoRabLabel"
        VKNettoRabLabel.Size = New System.Drawing.Size(73, 13)
        VKNettoRabLabel.TabIndex = 232
        VKNettoRabLabel.Text = "VKNetto Rab:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(1017, 522)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(50, 13)
        Label4.TabIndex = 230
        Label4.Text = "VKNetto:"
        '
        'MengeLabel
        '
        MengeLabel.AutoSize = True
        MengeLabel.Location = New System.Drawing.Point(1017, 502)
        MengeLabel.Name = "MengeLabel"
        MengeLabel.Size = New System.Drawing.Size(43, 13)
        MengeLabel.TabIndex = 228
        MengeLabel.Text = "Menge:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(1017, 659)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(58, 13)
        Label5.TabIndex = 243
        Label5.Text = "Kunde Nr.:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(1017, 685)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(41, 13)
        Label7.TabIndex = 245
        Label7.Text = "Kunde:"
        '
        'EndeButton
        '
        Me.EndeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.EndeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndeButton.Location = New System.Drawing.Point(1133, 8)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(119, 31)
        Me.EndeButton.TabIndex = 173
        Me.EndeButton.Text = "ENDE"
        Me.EndeButton.UseVisualStyleBackColor = True
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(95, 39)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(204, 20)
        Me.OberbegriffTextBox.TabIndex = 1
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "Artikel"
        Me.ArtikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bezeichnung1TextBox
        '
        Me.Bezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Bezeichnung1", True))
        Me.Bezeichnung1TextBox.Location = New System.Drawing.Point(95, 65)
        Me.Bezeichnung1TextBox.Name = "Bezeichnung1TextBox"
        Me.Bezeichnung1TextBox.Size = New System.Drawing.Size(204, 20)
        Me.Bezeichnung1TextBox.TabIndex = 2
        '
        'Bezeichnung2TextBox
        '
        Me.Bezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Bezeichnung2", True))
        Me.Bezeichnung2TextBox.Location = New System.Drawing.Point(95, 91)
        Me.Bezeichnung2TextBox.Name = "Bezeichnung2TextBox"
        Me.Bezeichnung2TextBox.Size = New System.Drawing.Size(204, 20)
        Me.Bezeichnung2TextBox.TabIndex = 3
        '
        'LangtextTextBoxXXX
        '
        Me.LangtextTextBoxXXX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Langtext", True))
        Me.LangtextTextBoxXXX.Location = New System.Drawing.Point(387, 65)
        Me.LangtextTextBoxXXX.Multiline = True
        Me.LangtextTextBoxXXX.Name = "LangtextTextBoxXXX"
        Me.LangtextTextBoxXXX.Size = New System.Drawing.Size(331, 124)
        Me.LangtextTextBoxXXX.TabIndex = 12
        '
        'MengeneinheitTextBox
        '
        Me.MengeneinheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Mengeneinheit", True))
        Me.MengeneinheitTextBox.Location = New System.Drawing.Point(95, 117)
        Me.MengeneinheitTextBox.Name = "MengeneinheitTextBox"
        Me.MengeneinheitTextBox.ReadOnly = True
        Me.MengeneinheitTextBox.Size = New System.Drawing.Size(35, 20)
        Me.MengeneinheitTextBox.TabIndex = 4
        '
        'SteuersatzNrTextBox
        '
        Me.SteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "SteuersatzNr", True))
        Me.SteuersatzNrTextBox.Location = New System.Drawing.Point(95, 143)
        Me.SteuersatzNrTextBox.Name = "SteuersatzNrTextBox"
        Me.SteuersatzNrTextBox.ReadOnly = True
        Me.SteuersatzNrTextBox.Size = New System.Drawing.Size(35, 20)
        Me.SteuersatzNrTextBox.TabIndex = 6
        '
        'KalkFaktorTextBox
        '
        Me.KalkFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "KalkFaktor", True))
        Me.KalkFaktorTextBox.Location = New System.Drawing.Point(95, 197)
        Me.KalkFaktorTextBox.Name = "KalkFaktorTextBox"
        Me.KalkFaktorTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KalkFaktorTextBox.TabIndex = 9
        Me.KalkFaktorTextBox.Text = "1"
        '
        'NrTextBox
        '
        Me.NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Nr", True))
        Me.NrTextBox.Location = New System.Drawing.Point(95, 13)
        Me.NrTextBox.Name = "NrTextBox"
        Me.NrTextBox.Size = New System.Drawing.Size(204, 20)
        Me.NrTextBox.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.CausesValidation = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn, Me.OberbegriffDataGridViewTextBoxColumn, Me.Bezeichnung1DataGridViewTextBoxColumn, Me.Bezeichnung2DataGridViewTextBoxColumn, Me.LangtextDataGridViewTextBoxColumn, Me.MengeneinheitDataGridViewTextBoxColumn, Me.SteuersatzNrDataGridViewTextBoxColumn, Me.EKNettoDataGridViewTextBoxColumn, Me.KalkFaktorDataGridViewTextBoxColumn, Me.VKNettoDataGridViewTextBoxColumn, Me.Bildpfad, Me.EAN})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DataGridView1.Location = New System.Drawing.Point(12, 351)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(999, 164)
        Me.DataGridView1.TabIndex = 17
        '
        'NrDataGridViewTextBoxColumn
        '
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        Me.NrDataGridViewTextBoxColumn.ReadOnly = True
        Me.NrDataGridViewTextBoxColumn.Width = 50
        '
        'OberbegriffDataGridViewTextBoxColumn
        '
        Me.OberbegriffDataGridViewTextBoxColumn.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.HeaderText = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.Name = "OberbegriffDataGridViewTextBoxColumn"
        Me.OberbegriffDataGridViewTextBoxColumn.ReadOnly = True
        Me.OberbegriffDataGridViewTextBoxColumn.Width = 150
        '
        'Bezeichnung1DataGridViewTextBoxColumn
        '
        Me.Bezeichnung1DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1DataGridViewTextBoxColumn.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1DataGridViewTextBoxColumn.Name = "Bezeichnung1DataGridViewTextBoxColumn"
        Me.Bezeichnung1DataGridViewTextBoxColumn.ReadOnly = True
        Me.Bezeichnung1DataGridViewTextBoxColumn.Width = 200
        '
        'Bezeichnung2DataGridViewTextBoxColumn
        '
        Me.Bezeichnung2DataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2DataGridViewTextBoxColumn.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2DataGridViewTextBoxColumn.Name = "Bezeichnung2DataGridViewTextBoxColumn"
        Me.Bezeichnung2DataGridViewTextBoxColumn.ReadOnly = True
        Me.Bezeichnung2DataGridViewTextBoxColumn.Width = 250
        '
        'LangtextDataGridViewTextBoxColumn
        '
        Me.LangtextDataGridViewTextBoxColumn.DataPropertyName = "Langtext"
        Me.LangtextDataGridViewTextBoxColumn.FillWeight = 17.59698!
        Me.LangtextDataGridViewTextBoxColumn.HeaderText = "Langtext"
        Me.LangtextDataGridViewTextBoxColumn.Name = "LangtextDataGridViewTextBoxColumn"
        Me.LangtextDataGridViewTextBoxColumn.ReadOnly = True
        Me.LangtextDataGridViewTextBoxColumn.Width = 40
        '
        'MengeneinheitDataGridViewTextBoxColumn
        '
        Me.MengeneinheitDataGridViewTextBoxColumn.DataPropertyName = "Mengeneinheit"
        Me.MengeneinheitDataGridViewTextBoxColumn.HeaderText = "Mengeneinheit"
        Me.MengeneinheitDataGridViewTextBoxColumn.Name = "MengeneinheitDataGridViewTextBoxColumn"
        Me.MengeneinheitDataGridViewTextBoxColumn.ReadOnly = True
        Me.MengeneinheitDataGridViewTextBoxColumn.Width = 40
        '
        'SteuersatzNrDataGridViewTextBoxColumn
        '
        Me.SteuersatzNrDataGridViewTextBoxColumn.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.Name = "SteuersatzNrDataGridViewTextBoxColumn"
        Me.SteuersatzNrDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuersatzNrDataGridViewTextBoxColumn.Width = 40
        '
        'EKNettoDataGridViewTextBoxColumn
        '
        Me.EKNettoDataGridViewTextBoxColumn.DataPropertyName = "EKNetto"
        Me.EKNettoDataGridViewTextBoxColumn.HeaderText = "EKNetto"
        Me.EKNettoDataGridViewTextBoxColumn.Name = "EKNettoDataGridViewTextBoxColumn"
        Me.EKNettoDataGridViewTextBoxColumn.ReadOnly = True
        Me.EKNettoDataGridViewTextBoxColumn.Width = 40
        '
        'KalkFaktorDataGridViewTextBoxColumn
        '
        Me.KalkFaktorDataGridViewTextBoxColumn.DataPropertyName = "KalkFaktor"
        Me.KalkFaktorDataGridViewTextBoxColumn.HeaderText = "KalkFaktor"
        Me.KalkFaktorDataGridViewTextBoxColumn.Name = "KalkFaktorDataGridViewTextBoxColumn"
        Me.KalkFaktorDataGridViewTextBoxColumn.ReadOnly = True
        Me.KalkFaktorDataGridViewTextBoxColumn.Width = 40
        '
        'VKNettoDataGridViewTextBoxColumn
        '
        Me.VKNettoDataGridViewTextBoxColumn.DataPropertyName = "VKNetto"
        Me.VKNettoDataGridViewTextBoxColumn.HeaderText = "VKNetto"
        Me.VKNettoDataGridViewTextBoxColumn.Name = "VKNettoDataGridViewTextBoxColumn"
        Me.VKNettoDataGridViewTextBoxColumn.ReadOnly = True
        Me.VKNettoDataGridViewTextBoxColumn.Width = 40
        '
        'Bildpfad
        '
        Me.Bildpfad.DataPropertyName = "Bildpfad"
        Me.Bildpfad.HeaderText = "Bildpfad"
        Me.Bildpfad.Name = "Bildpfad"
        Me.Bildpfad.ReadOnly = True
        Me.Bildpfad.Width = 40
        '
        'EAN
        '
        Me.EAN.DataPropertyName = "EAN"
        Me.EAN.HeaderText = "EAN"
        Me.EAN.Name = "EAN"
        Me.EAN.ReadOnly = True
        Me.EAN.Width = 40
        '
        'ArtSuchButton
        '
        Me.ArtSuchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtSuchButton.Location = New System.Drawing.Point(1053, 81)
        Me.ArtSuchButton.Name = "ArtSuchButton"
        Me.ArtSuchButton.Size = New System.Drawing.Size(77, 20)
        Me.ArtSuchButton.TabIndex = 203
        Me.ArtSuchButton.Text = "Suchen"
        Me.ArtSuchButton.UseVisualStyleBackColor = True
        '
        'ArtKopierenButton
        '
        Me.ArtKopierenButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ArtKopierenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtKopierenButton.Location = New System.Drawing.Point(1053, 107)
        Me.ArtKopierenButton.Name = "ArtKopierenButton"
        Me.ArtKopierenButton.Size = New System.Drawing.Size(77, 20)
        Me.ArtKopierenButton.TabIndex = 202
        Me.ArtKopierenButton.Text = "Kopieren"
        Me.ArtKopierenButton.UseVisualStyleBackColor = True
        '
        'ArtLöschButton
        '
        Me.ArtLöschButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtLöschButton.ForeColor = System.Drawing.Color.Red
        Me.ArtLöschButton.Location = New System.Drawing.Point(1053, 287)
        Me.ArtLöschButton.Name = "ArtLöschButton"
        Me.ArtLöschButton.Size = New System.Drawing.Size(77, 20)
        Me.ArtLöschButton.TabIndex = 199
        Me.ArtLöschButton.Text = "Löschen"
        Me.ArtLöschButton.UseVisualStyleBackColor = True
        '
        'ArtNeuButton
        '
        Me.ArtNeuButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtNeuButton.Location = New System.Drawing.Point(1053, 55)
        Me.ArtNeuButton.Name = "ArtNeuButton"
        Me.ArtNeuButton.Size = New System.Drawing.Size(77, 20)
        Me.ArtNeuButton.TabIndex = 198
        Me.ArtNeuButton.Text = "Neu"
        Me.ArtNeuButton.UseVisualStyleBackColor = True
        '
        'ArtSpeichernButton
        '
        Me.ArtSpeichernButton.BackColor = System.Drawing.Color.Lime
        Me.ArtSpeichernButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtSpeichernButton.Location = New System.Drawing.Point(1053, 156)
        Me.ArtSpeichernButton.Name = "ArtSpeichernButton"
        Me.ArtSpeichernButton.Size = New System.Drawing.Size(77, 49)
        Me.ArtSpeichernButton.TabIndex = 0
        Me.ArtSpeichernButton.Text = "Speichern"
        Me.ArtSpeichernButton.UseVisualStyleBackColor = False
        Me.ArtSpeichernButton.Visible = False
        '
        'SuchBox
        '
        Me.SuchBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SuchBox.Controls.Add(Me.Fragment3TextBox)
        Me.SuchBox.Controls.Add(Me.Fragment2TextBox)
        Me.SuchBox.Controls.Add(Me.AbbruchButton)
        Me.SuchBox.Controls.Add(Me.Fragment1TextBox)
        Me.SuchBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuchBox.Location = New System.Drawing.Point(674, 380)
        Me.SuchBox.Name = "SuchBox"
        Me.SuchBox.Size = New System.Drawing.Size(330, 79)
        Me.SuchBox.TabIndex = 204
        Me.SuchBox.TabStop = False
        Me.SuchBox.Text = "VOLLTEXT - Suche"
        Me.SuchBox.Visible = False
        '
        'Fragment3TextBox
        '
        Me.Fragment3TextBox.Enabled = False
        Me.Fragment3TextBox.Location = New System.Drawing.Point(154, 19)
        Me.Fragment3TextBox.Name = "Fragment3TextBox"
        Me.Fragment3TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment3TextBox.TabIndex = 2
        '
        'Fragment2TextBox
        '
        Me.Fragment2TextBox.Enabled = False
        Me.Fragment2TextBox.Location = New System.Drawing.Point(80, 19)
        Me.Fragment2TextBox.Name = "Fragment2TextBox"
        Me.Fragment2TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment2TextBox.TabIndex = 1
        '
        'AbbruchButton
        '
        Me.AbbruchButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.AbbruchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbbruchButton.Location = New System.Drawing.Point(242, 45)
        Me.AbbruchButton.Name = "AbbruchButton"
        Me.AbbruchButton.Size = New System.Drawing.Size(75, 23)
        Me.AbbruchButton.TabIndex = 3
        Me.AbbruchButton.Text = "Abbruch"
        Me.AbbruchButton.UseVisualStyleBackColor = True
        '
        'Fragment1TextBox
        '
        Me.Fragment1TextBox.Location = New System.Drawing.Point(6, 19)
        Me.Fragment1TextBox.Name = "Fragment1TextBox"
        Me.Fragment1TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment1TextBox.TabIndex = 0
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn2, Me.TextDataGridViewTextBoxColumn1, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridView8.DataSource = Me.SteuerSaetzeBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView8.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView8.Location = New System.Drawing.Point(645, 44)
        Me.DataGridView8.MultiSelect = False
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView8.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView8.TabIndex = 213
        Me.DataGridView8.Visible = False
        '
        'NrDataGridViewTextBoxColumn2
        '
        Me.NrDataGridViewTextBoxColumn2.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn2.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn2.Name = "NrDataGridViewTextBoxColumn2"
        Me.NrDataGridViewTextBoxColumn2.ReadOnly = True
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
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn3, Me.TextDataGridViewTextBoxColumn2})
        Me.DataGridView2.DataSource = Me.MEinheitenBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView2.Location = New System.Drawing.Point(645, 19)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 215
        Me.DataGridView2.Visible = False
        '
        'NrDataGridViewTextBoxColumn3
        '
        Me.NrDataGridViewTextBoxColumn3.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn3.Name = "NrDataGridViewTextBoxColumn3"
        Me.NrDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn2
        '
        Me.TextDataGridViewTextBoxColumn2.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn2.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn2.Name = "TextDataGridViewTextBoxColumn2"
        Me.TextDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'MEinheitenBindingSource
        '
        Me.MEinheitenBindingSource.DataMember = "MEinheiten"
        Me.MEinheitenBindingSource.DataSource = Me.SFDataDataSet
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(203, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "%"
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StSatzTextBox.Location = New System.Drawing.Point(162, 146)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.ReadOnly = True
        Me.StSatzTextBox.Size = New System.Drawing.Size(43, 13)
        Me.StSatzTextBox.TabIndex = 15
        '
        'STSuchButton
        '
        Me.STSuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.STSuchButton.ForeColor = System.Drawing.Color.White
        Me.STSuchButton.Location = New System.Drawing.Point(136, 143)
        Me.STSuchButton.Name = "STSuchButton"
        Me.STSuchButton.Size = New System.Drawing.Size(20, 20)
        Me.STSuchButton.TabIndex = 7
        Me.STSuchButton.Text = "S"
        Me.STSuchButton.UseVisualStyleBackColor = False
        '
        'MESuchButton
        '
        Me.MESuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.MESuchButton.ForeColor = System.Drawing.Color.White
        Me.MESuchButton.Location = New System.Drawing.Point(136, 116)
        Me.MESuchButton.Name = "MESuchButton"
        Me.MESuchButton.Size = New System.Drawing.Size(20, 20)
        Me.MESuchButton.TabIndex = 5
        Me.MESuchButton.Text = "S"
        Me.MESuchButton.UseVisualStyleBackColor = False
        '
        'METextBox
        '
        Me.METextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.METextBox.Location = New System.Drawing.Point(162, 120)
        Me.METextBox.Name = "METextBox"
        Me.METextBox.ReadOnly = True
        Me.METextBox.Size = New System.Drawing.Size(56, 13)
        Me.METextBox.TabIndex = 14
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SteuerTextBox.Location = New System.Drawing.Point(224, 147)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.ReadOnly = True
        Me.SteuerTextBox.Size = New System.Drawing.Size(168, 13)
        Me.SteuerTextBox.TabIndex = 17
        '
        'EKNettoTextBox
        '
        Me.EKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "EKNetto", True))
        Me.EKNettoTextBox.Location = New System.Drawing.Point(95, 170)
        Me.EKNettoTextBox.Name = "EKNettoTextBox"
        Me.EKNettoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EKNettoTextBox.TabIndex = 8
        Me.EKNettoTextBox.Text = "1"
        '
        'VKNettoTextBox
        '
        Me.VKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "VKNetto", True))
        Me.VKNettoTextBox.Location = New System.Drawing.Point(95, 223)
        Me.VKNettoTextBox.Name = "VKNettoTextBox"
        Me.VKNettoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoTextBox.TabIndex = 10
        Me.VKNettoTextBox.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 252)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 218
        Me.Label1.Text = "Ertrag:"
        '
        'VKBruttoTextBox
        '
        Me.VKBruttoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "VKBrutto", True))
        Me.VKBruttoTextBox.Location = New System.Drawing.Point(292, 222)
        Me.VKBruttoTextBox.Name = "VKBruttoTextBox"
        Me.VKBruttoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKBruttoTextBox.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 225)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "VKBrutto:"
        '
        'BildpfadTextBox
        '
        Me.BildpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Bildpfad", True))
        Me.BildpfadTextBox.Location = New System.Drawing.Point(452, 222)
        Me.BildpfadTextBox.Name = "BildpfadTextBox"
        Me.BildpfadTextBox.Size = New System.Drawing.Size(407, 20)
        Me.BildpfadTextBox.TabIndex = 19
        '
        'ButtonSuchBildPfad
        '
        Me.ButtonSuchBildPfad.ForeColor = System.Drawing.Color.Blue
        Me.ButtonSuchBildPfad.Location = New System.Drawing.Point(865, 222)
        Me.ButtonSuchBildPfad.Name = "ButtonSuchBildPfad"
        Me.ButtonSuchBildPfad.Size = New System.Drawing.Size(20, 20)
        Me.ButtonSuchBildPfad.TabIndex = 223
        Me.ButtonSuchBildPfad.Text = "S"
        Me.ButtonSuchBildPfad.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(888, 194)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(115, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 224
        Me.PictureBox1.TabStop = False
        '
        'EANTextBox
        '
        Me.EANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "EAN", True))
        Me.EANTextBox.Location = New System.Drawing.Point(95, 274)
        Me.EANTextBox.Name = "EANTextBox"
        Me.EANTextBox.Size = New System.Drawing.Size(204, 20)
        Me.EANTextBox.TabIndex = 13
        '
        'FirmaDataGridView
        '
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn27, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.nächsteArtNummer})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        Me.FirmaDataGridView.Location = New System.Drawing.Point(1133, 399)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.Size = New System.Drawing.Size(62, 68)
        Me.FirmaDataGridView.TabIndex = 225
        Me.FirmaDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Mandant"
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
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Telefon1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Telefon2"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn15.HeaderText = "UstID"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn16.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn17.HeaderText = "nächsteRNr"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn19.HeaderText = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn21.HeaderText = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn23.HeaderText = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn25.HeaderText = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn27.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Bemerkungen"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Währung"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'nächsteArtNummer
        '
        Me.nächsteArtNummer.DataPropertyName = "nächsteArtNummer"
        Me.nächsteArtNummer.HeaderText = "nächsteArtNummer"
        Me.nächsteArtNummer.Name = "nächsteArtNummer"
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView8)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.ButtonPanelEA)
        Me.GroupBox1.Controls.Add(Me.KalkFaktorTextBox)
        Me.GroupBox1.Controls.Add(Me.LinkLabelice)
        Me.GroupBox1.Controls.Add(Me.VKNettoTextBox)
        Me.GroupBox1.Controls.Add(Me.EKNettoTextBox)
        Me.GroupBox1.Controls.Add(NrLabel)
        Me.GroupBox1.Controls.Add(Me.NrTextBox)
        Me.GroupBox1.Controls.Add(EANLabel)
        Me.GroupBox1.Controls.Add(VKNettoLabel)
        Me.GroupBox1.Controls.Add(Me.EANTextBox)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(KalkFaktorLabel)
        Me.GroupBox1.Controls.Add(Me.ButtonSuchBildPfad)
        Me.GroupBox1.Controls.Add(EKNettoLabel)
        Me.GroupBox1.Controls.Add(BildpfadLabel)
        Me.GroupBox1.Controls.Add(Me.SteuersatzNrTextBox)
        Me.GroupBox1.Controls.Add(Me.BildpfadTextBox)
        Me.GroupBox1.Controls.Add(SteuersatzNrLabel)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.MengeneinheitTextBox)
        Me.GroupBox1.Controls.Add(Me.VKBruttoTextBox)
        Me.GroupBox1.Controls.Add(MengeneinheitLabel)
        Me.GroupBox1.Controls.Add(Me.LangtextTextBoxXXX)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(LangtextLabel)
        Me.GroupBox1.Controls.Add(Me.Bezeichnung2TextBox)
        Me.GroupBox1.Controls.Add(Bezeichnung2Label)
        Me.GroupBox1.Controls.Add(Me.Bezeichnung1TextBox)
        Me.GroupBox1.Controls.Add(Bezeichnung1Label)
        Me.GroupBox1.Controls.Add(Me.SteuerTextBox)
        Me.GroupBox1.Controls.Add(Me.OberbegriffTextBox)
        Me.GroupBox1.Controls.Add(Me.METextBox)
        Me.GroupBox1.Controls.Add(OberbegriffLabel)
        Me.GroupBox1.Controls.Add(Me.MESuchButton)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.STSuchButton)
        Me.GroupBox1.Controls.Add(Me.StSatzTextBox)
        Me.GroupBox1.Controls.Add(Me.ErtragTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1009, 328)
        Me.GroupBox1.TabIndex = 226
        Me.GroupBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(378, 252)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 104)
        Me.Panel1.TabIndex = 227
        Me.Panel1.Visible = False
        '
        'ButtonPanelEA
        '
        Me.ButtonPanelEA.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPanelEA.Location = New System.Drawing.Point(233, 169)
        Me.ButtonPanelEA.Name = "ButtonPanelEA"
        Me.ButtonPanelEA.Size = New System.Drawing.Size(44, 42)
        Me.ButtonPanelEA.TabIndex = 228
        Me.ButtonPanelEA.Text = "X"
        Me.ButtonPanelEA.UseVisualStyleBackColor = True
        '
        'LinkLabelice
        '
        Me.LinkLabelice.AutoSize = True
        Me.LinkLabelice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelice.Location = New System.Drawing.Point(316, 276)
        Me.LinkLabelice.Name = "LinkLabelice"
        Me.LinkLabelice.Size = New System.Drawing.Size(38, 13)
        Me.LinkLabelice.TabIndex = 226
        Me.LinkLabelice.TabStop = True
        Me.LinkLabelice.Text = "IceCat"
        '
        'ErtragTextBox
        '
        Me.ErtragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Ertrag", True))
        Me.ErtragTextBox.Location = New System.Drawing.Point(95, 249)
        Me.ErtragTextBox.Name = "ErtragTextBox"
        Me.ErtragTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ErtragTextBox.TabIndex = 228
        '
        'ButtonFilterReset
        '
        Me.ButtonFilterReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFilterReset.Location = New System.Drawing.Point(1041, 313)
        Me.ButtonFilterReset.Name = "ButtonFilterReset"
        Me.ButtonFilterReset.Size = New System.Drawing.Size(112, 20)
        Me.ButtonFilterReset.TabIndex = 227
        Me.ButtonFilterReset.Text = "Suchfilter Reset"
        Me.ButtonFilterReset.UseVisualStyleBackColor = True
        '
        'HistorieDataGridView
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HistorieDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.HistorieDataGridView.AutoGenerateColumns = False
        Me.HistorieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistorieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58})
        Me.HistorieDataGridView.DataSource = Me.HistorieBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HistorieDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.HistorieDataGridView.Location = New System.Drawing.Point(12, 521)
        Me.HistorieDataGridView.Name = "HistorieDataGridView"
        Me.HistorieDataGridView.ReadOnly = True
        Me.HistorieDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistorieDataGridView.Size = New System.Drawing.Size(999, 203)
        Me.HistorieDataGridView.TabIndex = 227
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn31.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn34.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn41.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn42.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn43.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn44.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn45.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn46.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn47.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn48.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn54.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn55.HeaderText = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "PositionsIndex"
        Me.DataGridViewTextBoxColumn57.HeaderText = "PositionsIndex"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'HistorieBindingSource
        '
        Me.HistorieBindingSource.DataMember = "Historie"
        Me.HistorieBindingSource.DataSource = Me.SFDataDataSet
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "EAN", True))
        Me.TextBox1.Location = New System.Drawing.Point(1094, 619)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 242
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HistorieBindingSource, "Datum", True))
        Me.DatumDateTimePicker.Enabled = False
        Me.DatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(1094, 599)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DatumDateTimePicker.TabIndex = 241
        '
        'VKBruttoGesamtTextBox
        '
        Me.VKBruttoGesamtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKBruttoGesamtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKBruttoGesamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "VKBruttoGesamt", True))
        Me.VKBruttoGesamtTextBox.Location = New System.Drawing.Point(1094, 579)
        Me.VKBruttoGesamtTextBox.Name = "VKBruttoGesamtTextBox"
        Me.VKBruttoGesamtTextBox.ReadOnly = True
        Me.VKBruttoGesamtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKBruttoGesamtTextBox.TabIndex = 239
        '
        'VKNettoGesamtTextBox
        '
        Me.VKNettoGesamtTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKNettoGesamtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKNettoGesamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "VKNettoGesamt", True))
        Me.VKNettoGesamtTextBox.Location = New System.Drawing.Point(1094, 559)
        Me.VKNettoGesamtTextBox.Name = "VKNettoGesamtTextBox"
        Me.VKNettoGesamtTextBox.ReadOnly = True
        Me.VKNettoGesamtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoGesamtTextBox.TabIndex = 237
        '
        'VKNettoRabTextBox
        '
        Me.VKNettoRabTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VKNettoRabTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VKNettoRabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "VKNettoRab", True))
        Me.VKNettoRabTextBox.Location = New System.Drawing.Point(1094, 539)
        Me.VKNettoRabTextBox.Name = "VKNettoRabTextBox"
        Me.VKNettoRabTextBox.ReadOnly = True
        Me.VKNettoRabTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VKNettoRabTextBox.TabIndex = 234
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "VKNetto", True))
        Me.TextBox2.Location = New System.Drawing.Point(1094, 519)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 233
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "Mengeneinheit", True))
        Me.TextBox3.Location = New System.Drawing.Point(1200, 499)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(44, 20)
        Me.TextBox3.TabIndex = 231
        '
        'MengeTextBox
        '
        Me.MengeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MengeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MengeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "Menge", True))
        Me.MengeTextBox.Location = New System.Drawing.Point(1094, 499)
        Me.MengeTextBox.Name = "MengeTextBox"
        Me.MengeTextBox.ReadOnly = True
        Me.MengeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MengeTextBox.TabIndex = 229
        '
        'TextBoxKNr
        '
        Me.TextBoxKNr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxKNr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxKNr.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HistorieBindingSource, "Kunde", True))
        Me.TextBoxKNr.Location = New System.Drawing.Point(1094, 656)
        Me.TextBoxKNr.Name = "TextBoxKNr"
        Me.TextBoxKNr.ReadOnly = True
        Me.TextBoxKNr.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxKNr.TabIndex = 244
        '
        'OberbegriffTextBox1
        '
        Me.OberbegriffTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.OberbegriffTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OberbegriffTextBox1.Location = New System.Drawing.Point(1094, 682)
        Me.OberbegriffTextBox1.Name = "OberbegriffTextBox1"
        Me.OberbegriffTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.OberbegriffTextBox1.TabIndex = 247
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.SFDataDataSet
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AbschlägeTableAdapter = Nothing
        Me.TableAdapterManager.ActiveUserTableAdapter = Nothing
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Me.ArtikelTableAdapter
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
        Me.TableAdapterManager.VorgaengeTableAdapter = Nothing
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'MEinheitenTableAdapter
        '
        Me.MEinheitenTableAdapter.ClearBeforeFill = True
        '
        'KundenArtikelBindingSource
        '
        Me.KundenArtikelBindingSource.DataMember = "Kundenartikel"
        Me.KundenArtikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenartikelTableAdapter
        '
        Me.KundenartikelTableAdapter.ClearBeforeFill = True
        '
        'HistorieTableAdapter
        '
        Me.HistorieTableAdapter.ClearBeforeFill = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'Artikelstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.EndeButton
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.OberbegriffTextBox1)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.TextBoxKNr)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(VKBruttoGesamtLabel)
        Me.Controls.Add(Me.VKBruttoGesamtTextBox)
        Me.Controls.Add(VKNettoGesamtLabel)
        Me.Controls.Add(Me.VKNettoGesamtTextBox)
        Me.Controls.Add(VKNettoRabLabel)
        Me.Controls.Add(Me.VKNettoRabTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(MengeLabel)
        Me.Controls.Add(Me.MengeTextBox)
        Me.Controls.Add(Me.HistorieDataGridView)
        Me.Controls.Add(Me.ButtonFilterReset)
        Me.Controls.Add(Me.SuchBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FirmaDataGridView)
        Me.Controls.Add(Me.ArtSuchButton)
        Me.Controls.Add(Me.ArtKopierenButton)
        Me.Controls.Add(Me.ArtLöschButton)
        Me.Controls.Add(Me.ArtNeuButton)
        Me.Controls.Add(Me.ArtSpeichernButton)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EndeButton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Artikelstamm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Artikelstamm"
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBox.ResumeLayout(False)
        Me.SuchBox.PerformLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
