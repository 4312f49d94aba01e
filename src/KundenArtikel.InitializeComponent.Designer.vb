Partial Class KundenArtikel
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim OberbegriffLabel As System.Windows.Forms.Label
        Dim Bezeichnung1Label As System.Windows.Forms.Label
        Dim Bezeichnung2Label As System.Windows.Forms.Label
        Dim LangtextLabel As System.Windows.Forms.Label
        Dim NrLabel As System.Windows.Forms.Label
        Dim MengeneinheitLabel As System.Windows.Forms.Label
        Dim SteuersatzNrLabel As System.Windows.Forms.Label
        Dim EKNettoLabel As System.Windows.Forms.Label
        Dim KalkFaktorLabel As System.Windows.Forms.Label
        Dim VKNettoLabel As System.Windows.Forms.Label
        Dim VKBruttoLabel As System.Windows.Forms.Label
        Dim ErtragLabel As System.Windows.Forms.Label
        Dim MengeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(KundenArtikel))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Me.EndeButton = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Nr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Langtext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mengeneinheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKBrutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bildpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.METextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.SuchBox = New System.Windows.Forms.GroupBox()
        Me.Fragment3TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment2TextBox = New System.Windows.Forms.TextBox()
        Me.AbbruchButton = New System.Windows.Forms.Button()
        Me.Fragment1TextBox = New System.Windows.Forms.TextBox()
        Me.ArtSuchButton = New System.Windows.Forms.Button()
        Me.ArtKopierenButton = New System.Windows.Forms.Button()
        Me.KArtLöschButton = New System.Windows.Forms.Button()
        Me.KArtSpeichernButton = New System.Windows.Forms.Button()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.LangtextTextBox = New System.Windows.Forms.TextBox()
        Me.MengeneinheitTextBox = New System.Windows.Forms.TextBox()
        Me.SteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.EKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.KalkFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.NrTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.KANr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAOberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KABezeichnung1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KABezeichnung2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KALangtext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAMengeneinheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KASteuersatz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAEKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAKalkFaktor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAVKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAVKBrutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAErtrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KAKunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ertrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenartikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LabelStamm = New System.Windows.Forms.Label()
        Me.LabelKunde = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KVKBruttoTextBox = New System.Windows.Forms.TextBox()
        Me.KErtragTextBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.KSteuerTextBox = New System.Windows.Forms.TextBox()
        Me.KMETextBox = New System.Windows.Forms.TextBox()
        Me.KMESuchButton = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KStSatzTextBox = New System.Windows.Forms.TextBox()
        Me.KSTSuchButton = New System.Windows.Forms.Button()
        Me.KoberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.KBezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.KBezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.KLangtextTextBox = New System.Windows.Forms.TextBox()
        Me.KMengeneinheitTextBox = New System.Windows.Forms.TextBox()
        Me.KSteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.KEKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.KKalkFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.KVKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.KartNrTextBox = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.KArtSuchButton = New System.Windows.Forms.Button()
        Me.UebernahmeButton = New System.Windows.Forms.Button()
        Me.Suchbox2 = New System.Windows.Forms.GroupBox()
        Me.KAbbruchButton = New System.Windows.Forms.Button()
        Me.KOKButton = New System.Windows.Forms.Button()
        Me.FragmentTextBox2 = New System.Windows.Forms.TextBox()
        Me.KundeTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VKBruttoTextBox = New System.Windows.Forms.TextBox()
        Me.ErtragTextBox = New System.Windows.Forms.TextBox()
        Me.MengeTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonÜbernehmen = New System.Windows.Forms.Button()
        Me.ArtikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.KundenartikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenartikelTableAdapter()
        Me.MEinheitenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter()
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        OberbegriffLabel = New System.Windows.Forms.Label()
        Bezeichnung1Label = New System.Windows.Forms.Label()
        Bezeichnung2Label = New System.Windows.Forms.Label()
        LangtextLabel = New System.Windows.Forms.Label()
        MengeneinheitLabel = New System.Windows.Forms.Label()
        SteuersatzNrLabel = New System.Windows.Forms.Label()
        EKNettoLabel = New System.Windows.Forms.Label()
        KalkFaktorLabel = New System.Windows.Forms.Label()
        VKNettoLabel = New System.Windows.Forms.Label()
        NrLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        VKBruttoLabel = New System.Windows.Forms.Label()
        ErtragLabel = New System.Windows.Forms.Label()
        MengeLabel = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBox.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenartikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Suchbox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OberbegriffLabel
        '
        OberbegriffLabel.AutoSize = True
        OberbegriffLabel.Location = New System.Drawing.Point(18, 331)
        OberbegriffLabel.Name = "OberbegriffLabel"
        OberbegriffLabel.Size = New System.Drawing.Size(62, 13)
        OberbegriffLabel.TabIndex = 226
        OberbegriffLabel.Text = "Oberbegriff:"
        '
        'Bezeichnung1Label
        '
        Bezeichnung1Label.AutoSize = True
        Bezeichnung1Label.Location = New System.Drawing.Point(18, 351)
        Bezeichnung1Label.Name = "Bezeichnung1Label"
        Bezeichnung1Label.Size = New System.Drawing.Size(78, 13)
        Bezeichnung1Label.TabIndex = 227
        Bezeichnung1Label.Text = "Bezeichnung1:"
        '
        'Bezeichnung2Label
        '
        Bezeichnung2Label.AutoSize = True
        Bezeichnung2Label.Location = New System.Drawing.Point(18, 371)
        Bezeichnung2Label.Name = "Bezeichnung2Label"
        Bezeichnung2Label.Size = New System.Drawing.Size(78, 13)
        Bezeichnung2Label.TabIndex = 228
        Bezeichnung2Label.Text = "Bezeichnung2:"
        '
        'LangtextLabel
        '
        LangtextLabel.AutoSize = True
        LangtextLabel.Location = New System.Drawing.Point(18, 404)
        LangtextLabel.Name = "LangtextLabel"
        LangtextLabel.Size = New System.Drawing.Size(51, 13)
        LangtextLabel.TabIndex = 229
        LangtextLabel.Text = "Langtext:"
        '
        'MengeneinheitLabel
        '
        MengeneinheitLabel.AutoSize = True
        MengeneinheitLabel.Location = New System.Drawing.Point(18, 490)
        MengeneinheitLabel.Name = "MengeneinheitLabel"
        MengeneinheitLabel.Size = New System.Drawing.Size(80, 13)
        MengeneinheitLabel.TabIndex = 230
        MengeneinheitLabel.Text = "Mengeneinheit:"
        '
        'SteuersatzNrLabel
        '
        SteuersatzNrLabel.AutoSize = True
        SteuersatzNrLabel.Location = New System.Drawing.Point(18, 511)
        SteuersatzNrLabel.Name = "SteuersatzNrLabel"
        SteuersatzNrLabel.Size = New System.Drawing.Size(74, 13)
        SteuersatzNrLabel.TabIndex = 231
        SteuersatzNrLabel.Text = "Steuersatz Nr:"
        '
        'EKNettoLabel
        '
        EKNettoLabel.AutoSize = True
        EKNettoLabel.Location = New System.Drawing.Point(277, 311)
        EKNettoLabel.Name = "EKNettoLabel"
        EKNettoLabel.Size = New System.Drawing.Size(50, 13)
        EKNettoLabel.TabIndex = 232
        EKNettoLabel.Text = "EKNetto:"
        '
        'KalkFaktorLabel
        '
        KalkFaktorLabel.AutoSize = True
        KalkFaktorLabel.Location = New System.Drawing.Point(277, 331)
        KalkFaktorLabel.Name = "KalkFaktorLabel"
        KalkFaktorLabel.Size = New System.Drawing.Size(64, 13)
        KalkFaktorLabel.TabIndex = 233
        KalkFaktorLabel.Text = "Kalk Faktor:"
        '
        'VKNettoLabel
        '
        VKNettoLabel.AutoSize = True
        VKNettoLabel.Location = New System.Drawing.Point(277, 351)
        VKNettoLabel.Name = "VKNettoLabel"
        VKNettoLabel.Size = New System.Drawing.Size(50, 13)
        VKNettoLabel.TabIndex = 234
        VKNettoLabel.Text = "VKNetto:"
        '
        'NrLabel
        '
        NrLabel.AutoSize = True
        NrLabel.Location = New System.Drawing.Point(18, 311)
        NrLabel.Name = "NrLabel"
        NrLabel.Size = New System.Drawing.Size(59, 13)
        NrLabel.TabIndex = 235
        NrLabel.Text = "Artikel - Nr:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(543, 334)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(62, 13)
        Label9.TabIndex = 272
        Label9.Text = "Oberbegriff:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(543, 354)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(78, 13)
        Label10.TabIndex = 273
        Label10.Text = "Bezeichnung1:"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(543, 374)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(78, 13)
        Label11.TabIndex = 274
        Label11.Text = "Bezeichnung2:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(543, 407)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(51, 13)
        Label12.TabIndex = 275
        Label12.Text = "Langtext:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(543, 493)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(80, 13)
        Label13.TabIndex = 276
        Label13.Text = "Mengeneinheit:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(543, 514)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(74, 13)
        Label14.TabIndex = 277
        Label14.Text = "Steuersatz Nr:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(802, 314)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(50, 13)
        Label15.TabIndex = 278
        Label15.Text = "EKNetto:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(802, 334)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(64, 13)
        Label16.TabIndex = 279
        Label16.Text = "Kalk Faktor:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(802, 354)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(50, 13)
        Label17.TabIndex = 280
        Label17.Text = "VKNetto:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(543, 314)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(59, 13)
        Label18.TabIndex = 281
        Label18.Text = "Artikel - Nr:"
        '
        'VKBruttoLabel
        '
        VKBruttoLabel.AutoSize = True
        VKBruttoLabel.Location = New System.Drawing.Point(277, 371)
        VKBruttoLabel.Name = "VKBruttoLabel"
        VKBruttoLabel.Size = New System.Drawing.Size(52, 13)
        VKBruttoLabel.TabIndex = 0
        VKBruttoLabel.Text = "VKBrutto:"
        '
        'ErtragLabel
        '
        ErtragLabel.AutoSize = True
        ErtragLabel.Location = New System.Drawing.Point(277, 388)
        ErtragLabel.Name = "ErtragLabel"
        ErtragLabel.Size = New System.Drawing.Size(38, 13)
        ErtragLabel.TabIndex = 0
        ErtragLabel.Text = "Ertrag:"
        '
        'MengeLabel
        '
        MengeLabel.AutoSize = True
        MengeLabel.Location = New System.Drawing.Point(835, 493)
        MengeLabel.Name = "MengeLabel"
        MengeLabel.Size = New System.Drawing.Size(43, 13)
        MengeLabel.TabIndex = 0
        MengeLabel.Text = "Menge:"
        '
        'EndeButton
        '
        Me.EndeButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.EndeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndeButton.Location = New System.Drawing.Point(1133, 686)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(119, 31)
        Me.EndeButton.TabIndex = 11
        Me.EndeButton.Text = "ENDE"
        Me.EndeButton.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Nr, Me.Oberbegriff, Me.Bezeichnung1, Me.Bezeichnung2, Me.Langtext, Me.Mengeneinheit, Me.SteuersatzNr, Me.EKNetto, Me.KalkFaktor, Me.VKNetto, Me.VKBrutto, Me.DataGridViewTextBoxColumn2, Me.Bildpfad, Me.EAN})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 577)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(995, 149)
        Me.DataGridView1.TabIndex = 174
        '
        'Nr
        '
        Me.Nr.DataPropertyName = "Nr"
        Me.Nr.HeaderText = "Nr"
        Me.Nr.Name = "Nr"
        Me.Nr.ReadOnly = True
        '
        'Oberbegriff
        '
        Me.Oberbegriff.DataPropertyName = "Oberbegriff"
        Me.Oberbegriff.HeaderText = "Oberbegriff"
        Me.Oberbegriff.Name = "Oberbegriff"
        Me.Oberbegriff.ReadOnly = True
        '
        'Bezeichnung1
        '
        Me.Bezeichnung1.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1.Name = "Bezeichnung1"
        Me.Bezeichnung1.ReadOnly = True
        '
        'Bezeichnung2
        '
        Me.Bezeichnung2.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2.Name = "Bezeichnung2"
        Me.Bezeichnung2.ReadOnly = True
        '
        'Langtext
        '
        Me.Langtext.DataPropertyName = "Langtext"
        Me.Langtext.HeaderText = "Langtext"
        Me.Langtext.Name = "Langtext"
        Me.Langtext.ReadOnly = True
        '
        'Mengeneinheit
        '
        Me.Mengeneinheit.DataPropertyName = "Mengeneinheit"
        Me.Mengeneinheit.HeaderText = "Mengeneinheit"
        Me.Mengeneinheit.Name = "Mengeneinheit"
        Me.Mengeneinheit.ReadOnly = True
        '
        'SteuersatzNr
        '
        Me.SteuersatzNr.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNr.HeaderText = "SteuersatzNr"
        Me.SteuersatzNr.Name = "SteuersatzNr"
        Me.SteuersatzNr.ReadOnly = True
        '
        'EKNetto
        '
        Me.EKNetto.DataPropertyName = "EKNetto"
        Me.EKNetto.HeaderText = "EKNetto"
        Me.EKNetto.Name = "EKNetto"
        Me.EKNetto.ReadOnly = True
        '
        'KalkFaktor
        '
        Me.KalkFaktor.DataPropertyName = "KalkFaktor"
        Me.KalkFaktor.HeaderText = "KalkFaktor"
        Me.KalkFaktor.Name = "KalkFaktor"
        Me.KalkFaktor.ReadOnly = True
        '
        'VKNetto
        '
        Me.VKNetto.DataPropertyName = "VKNetto"
        Me.VKNetto.HeaderText = "VKNetto"
        Me.VKNetto.Name = "VKNetto"
        Me.VKNetto.ReadOnly = True
        '
        'VKBrutto
        '
        Me.VKBrutto.DataPropertyName = "VKBrutto"
        Me.VKBrutto.HeaderText = "VKBrutto"
        Me.VKBrutto.Name = "VKBrutto"
        Me.VKBrutto.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(257, 20)
        Me.Label7.TabIndex = 175
        Me.Label7.Text = "Artikel des gewählten Kunden :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(12, 554)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 20)
        Me.Label1.TabIndex = 176
        Me.Label1.Text = "Artikelstamm"
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn3, Me.TextDataGridViewTextBoxColumn1, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridView8.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridView8.Location = New System.Drawing.Point(668, 561)
        Me.DataGridView8.MultiSelect = False
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView8.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView8.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView8.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView8.TabIndex = 249
        Me.DataGridView8.Visible = False
        '
        'NrDataGridViewTextBoxColumn3
        '
        Me.NrDataGridViewTextBoxColumn3.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn3.Name = "NrDataGridViewTextBoxColumn3"
        Me.NrDataGridViewTextBoxColumn3.ReadOnly = True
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
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn2, Me.TextDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.MEinheitenBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(668, 536)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 251
        Me.DataGridView2.Visible = False
        '
        'NrDataGridViewTextBoxColumn2
        '
        Me.NrDataGridViewTextBoxColumn2.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn2.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn2.Name = "NrDataGridViewTextBoxColumn2"
        Me.NrDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MEinheitenBindingSource
        '
        Me.MEinheitenBindingSource.DataMember = "MEinheiten"
        Me.MEinheitenBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SteuerTextBox.Location = New System.Drawing.Point(216, 515)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.ReadOnly = True
        Me.SteuerTextBox.Size = New System.Drawing.Size(166, 13)
        Me.SteuerTextBox.TabIndex = 250
        Me.SteuerTextBox.TabStop = False
        '
        'METextBox
        '
        Me.METextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.METextBox.Location = New System.Drawing.Point(169, 493)
        Me.METextBox.Name = "METextBox"
        Me.METextBox.ReadOnly = True
        Me.METextBox.Size = New System.Drawing.Size(56, 13)
        Me.METextBox.TabIndex = 248
        Me.METextBox.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(195, 514)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "%"
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StSatzTextBox.Location = New System.Drawing.Point(169, 514)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.ReadOnly = True
        Me.StSatzTextBox.Size = New System.Drawing.Size(20, 13)
        Me.StSatzTextBox.TabIndex = 245
        Me.StSatzTextBox.TabStop = False
        '
        'SuchBox
        '
        Me.SuchBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SuchBox.Controls.Add(Me.Fragment3TextBox)
        Me.SuchBox.Controls.Add(Me.Fragment2TextBox)
        Me.SuchBox.Controls.Add(Me.AbbruchButton)
        Me.SuchBox.Controls.Add(Me.Fragment1TextBox)
        Me.SuchBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuchBox.Location = New System.Drawing.Point(143, 490)
        Me.SuchBox.Name = "SuchBox"
        Me.SuchBox.Size = New System.Drawing.Size(233, 76)
        Me.SuchBox.TabIndex = 243
        Me.SuchBox.TabStop = False
        Me.SuchBox.Text = "VOLLTEXT - Suche"
        Me.SuchBox.Visible = False
        '
        'Fragment3TextBox
        '
        Me.Fragment3TextBox.Location = New System.Drawing.Point(154, 19)
        Me.Fragment3TextBox.Name = "Fragment3TextBox"
        Me.Fragment3TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment3TextBox.TabIndex = 1
        '
        'Fragment2TextBox
        '
        Me.Fragment2TextBox.Location = New System.Drawing.Point(80, 19)
        Me.Fragment2TextBox.Name = "Fragment2TextBox"
        Me.Fragment2TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment2TextBox.TabIndex = 0
        '
        'AbbruchButton
        '
        Me.AbbruchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbbruchButton.Location = New System.Drawing.Point(154, 44)
        Me.AbbruchButton.Name = "AbbruchButton"
        Me.AbbruchButton.Size = New System.Drawing.Size(68, 23)
        Me.AbbruchButton.TabIndex = 2
        Me.AbbruchButton.Text = "Abbruch"
        Me.AbbruchButton.UseVisualStyleBackColor = True
        '
        'Fragment1TextBox
        '
        Me.Fragment1TextBox.Location = New System.Drawing.Point(6, 19)
        Me.Fragment1TextBox.Name = "Fragment1TextBox"
        Me.Fragment1TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment1TextBox.TabIndex = 1
        '
        'ArtSuchButton
        '
        Me.ArtSuchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtSuchButton.Location = New System.Drawing.Point(388, 490)
        Me.ArtSuchButton.Name = "ArtSuchButton"
        Me.ArtSuchButton.Size = New System.Drawing.Size(83, 20)
        Me.ArtSuchButton.TabIndex = 242
        Me.ArtSuchButton.Text = "Suchen"
        Me.ArtSuchButton.UseVisualStyleBackColor = True
        '
        'ArtKopierenButton
        '
        Me.ArtKopierenButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ArtKopierenButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArtKopierenButton.Location = New System.Drawing.Point(388, 511)
        Me.ArtKopierenButton.Name = "ArtKopierenButton"
        Me.ArtKopierenButton.Size = New System.Drawing.Size(83, 20)
        Me.ArtKopierenButton.TabIndex = 241
        Me.ArtKopierenButton.Text = "Übernahme"
        Me.ArtKopierenButton.UseVisualStyleBackColor = True
        '
        'KArtLöschButton
        '
        Me.KArtLöschButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KArtLöschButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KArtLöschButton.ForeColor = System.Drawing.Color.Red
        Me.KArtLöschButton.Location = New System.Drawing.Point(866, 217)
        Me.KArtLöschButton.Name = "KArtLöschButton"
        Me.KArtLöschButton.Size = New System.Drawing.Size(140, 24)
        Me.KArtLöschButton.TabIndex = 238
        Me.KArtLöschButton.Text = "Löschen"
        Me.KArtLöschButton.UseVisualStyleBackColor = True
        '
        'KArtSpeichernButton
        '
        Me.KArtSpeichernButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KArtSpeichernButton.Enabled = False
        Me.KArtSpeichernButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KArtSpeichernButton.Location = New System.Drawing.Point(720, 217)
        Me.KArtSpeichernButton.Name = "KArtSpeichernButton"
        Me.KArtSpeichernButton.Size = New System.Drawing.Size(140, 24)
        Me.KArtSpeichernButton.TabIndex = 10
        Me.KArtSpeichernButton.Text = "Speichern"
        Me.KArtSpeichernButton.UseVisualStyleBackColor = True
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(99, 328)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.ReadOnly = True
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(159, 20)
        Me.OberbegriffTextBox.TabIndex = 2
        Me.OberbegriffTextBox.TabStop = False
        '
        'Bezeichnung1TextBox
        '
        Me.Bezeichnung1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Bezeichnung1", True))
        Me.Bezeichnung1TextBox.Location = New System.Drawing.Point(99, 348)
        Me.Bezeichnung1TextBox.Name = "Bezeichnung1TextBox"
        Me.Bezeichnung1TextBox.ReadOnly = True
        Me.Bezeichnung1TextBox.Size = New System.Drawing.Size(159, 20)
        Me.Bezeichnung1TextBox.TabIndex = 3
        Me.Bezeichnung1TextBox.TabStop = False
        '
        'Bezeichnung2TextBox
        '
        Me.Bezeichnung2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Bezeichnung2", True))
        Me.Bezeichnung2TextBox.Location = New System.Drawing.Point(99, 368)
        Me.Bezeichnung2TextBox.Name = "Bezeichnung2TextBox"
        Me.Bezeichnung2TextBox.ReadOnly = True
        Me.Bezeichnung2TextBox.Size = New System.Drawing.Size(159, 20)
        Me.Bezeichnung2TextBox.TabIndex = 2
        Me.Bezeichnung2TextBox.TabStop = False
        '
        'LangtextTextBox
        '
        Me.LangtextTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LangtextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Langtext", True))
        Me.LangtextTextBox.Location = New System.Drawing.Point(99, 401)
        Me.LangtextTextBox.Multiline = True
        Me.LangtextTextBox.Name = "LangtextTextBox"
        Me.LangtextTextBox.ReadOnly = True
        Me.LangtextTextBox.Size = New System.Drawing.Size(372, 86)
        Me.LangtextTextBox.TabIndex = 3
        Me.LangtextTextBox.TabStop = False
        '
        'MengeneinheitTextBox
        '
        Me.MengeneinheitTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MengeneinheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Mengeneinheit", True))
        Me.MengeneinheitTextBox.Location = New System.Drawing.Point(102, 487)
        Me.MengeneinheitTextBox.Name = "MengeneinheitTextBox"
        Me.MengeneinheitTextBox.ReadOnly = True
        Me.MengeneinheitTextBox.Size = New System.Drawing.Size(35, 20)
        Me.MengeneinheitTextBox.TabIndex = 4
        Me.MengeneinheitTextBox.TabStop = False
        '
        'SteuersatzNrTextBox
        '
        Me.SteuersatzNrTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "SteuersatzNr", True))
        Me.SteuersatzNrTextBox.Location = New System.Drawing.Point(102, 507)
        Me.SteuersatzNrTextBox.Name = "SteuersatzNrTextBox"
        Me.SteuersatzNrTextBox.ReadOnly = True
        Me.SteuersatzNrTextBox.Size = New System.Drawing.Size(35, 20)
        Me.SteuersatzNrTextBox.TabIndex = 5
        Me.SteuersatzNrTextBox.TabStop = False
        '
        'EKNettoTextBox
        '
        Me.EKNettoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "EKNetto", True))
        Me.EKNettoTextBox.Location = New System.Drawing.Point(361, 308)
        Me.EKNettoTextBox.Name = "EKNettoTextBox"
        Me.EKNettoTextBox.ReadOnly = True
        Me.EKNettoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.EKNettoTextBox.TabIndex = 6
        Me.EKNettoTextBox.TabStop = False
        '
        'KalkFaktorTextBox
        '
        Me.KalkFaktorTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KalkFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "KalkFaktor", True))
        Me.KalkFaktorTextBox.Location = New System.Drawing.Point(361, 328)
        Me.KalkFaktorTextBox.Name = "KalkFaktorTextBox"
        Me.KalkFaktorTextBox.ReadOnly = True
        Me.KalkFaktorTextBox.Size = New System.Drawing.Size(110, 20)
        Me.KalkFaktorTextBox.TabIndex = 7
        Me.KalkFaktorTextBox.TabStop = False
        '
        'VKNettoTextBox
        '
        Me.VKNettoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "VKNetto", True))
        Me.VKNettoTextBox.Location = New System.Drawing.Point(361, 348)
        Me.VKNettoTextBox.Name = "VKNettoTextBox"
        Me.VKNettoTextBox.ReadOnly = True
        Me.VKNettoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.VKNettoTextBox.TabIndex = 8
        Me.VKNettoTextBox.TabStop = False
        '
        'NrTextBox
        '
        Me.NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Nr", True))
        Me.NrTextBox.Location = New System.Drawing.Point(99, 308)
        Me.NrTextBox.Name = "NrTextBox"
        Me.NrTextBox.ReadOnly = True
        Me.NrTextBox.Size = New System.Drawing.Size(159, 20)
        Me.NrTextBox.TabIndex = 216
        Me.NrTextBox.TabStop = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KANr, Me.KAOberbegriff, Me.KABezeichnung1, Me.KABezeichnung2, Me.KALangtext, Me.KAMengeneinheit, Me.Menge, Me.KASteuersatz, Me.KAEKNetto, Me.KAKalkFaktor, Me.KAVKNetto, Me.KAVKBrutto, Me.KAErtrag, Me.KAKunde, Me.Ertrag, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView3.DataSource = Me.KundenartikelBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(11, 37)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        Me.DataGridView3.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(995, 168)
        Me.DataGridView3.TabIndex = 252
        '
        'KANr
        '
        Me.KANr.DataPropertyName = "Nr"
        Me.KANr.HeaderText = "Nr"
        Me.KANr.Name = "KANr"
        Me.KANr.ReadOnly = True
        '
        'KAOberbegriff
        '
        Me.KAOberbegriff.DataPropertyName = "Oberbegriff"
        Me.KAOberbegriff.HeaderText = "Oberbegriff"
        Me.KAOberbegriff.Name = "KAOberbegriff"
        Me.KAOberbegriff.ReadOnly = True
        '
        'KABezeichnung1
        '
        Me.KABezeichnung1.DataPropertyName = "Bezeichnung1"
        Me.KABezeichnung1.HeaderText = "Bezeichnung1"
        Me.KABezeichnung1.Name = "KABezeichnung1"
        Me.KABezeichnung1.ReadOnly = True
        '
        'KABezeichnung2
        '
        Me.KABezeichnung2.DataPropertyName = "Bezeichnung2"
        Me.KABezeichnung2.HeaderText = "Bezeichnung2"
        Me.KABezeichnung2.Name = "KABezeichnung2"
        Me.KABezeichnung2.ReadOnly = True
        '
        'KALangtext
        '
        Me.KALangtext.DataPropertyName = "Langtext"
        Me.KALangtext.HeaderText = "Langtext"
        Me.KALangtext.Name = "KALangtext"
        Me.KALangtext.ReadOnly = True
        '
        'KAMengeneinheit
        '
        Me.KAMengeneinheit.DataPropertyName = "Mengeneinheit"
        Me.KAMengeneinheit.HeaderText = "Mengeneinheit"
        Me.KAMengeneinheit.Name = "KAMengeneinheit"
        Me.KAMengeneinheit.ReadOnly = True
        '
        'Menge
        '
        Me.Menge.DataPropertyName = "Menge"
        Me.Menge.HeaderText = "Menge"
        Me.Menge.Name = "Menge"
        Me.Menge.ReadOnly = True
        '
        'KASteuersatz
        '
        Me.KASteuersatz.DataPropertyName = "SteuersatzNr"
        Me.KASteuersatz.HeaderText = "SteuersatzNr"
        Me.KASteuersatz.Name = "KASteuersatz"
        Me.KASteuersatz.ReadOnly = True
        '
        'KAEKNetto
        '
        Me.KAEKNetto.DataPropertyName = "EKNetto"
        Me.KAEKNetto.HeaderText = "EKNetto"
        Me.KAEKNetto.Name = "KAEKNetto"
        Me.KAEKNetto.ReadOnly = True
        '
        'KAKalkFaktor
        '
        Me.KAKalkFaktor.DataPropertyName = "KalkFaktor"
        Me.KAKalkFaktor.HeaderText = "KalkFaktor"
        Me.KAKalkFaktor.Name = "KAKalkFaktor"
        Me.KAKalkFaktor.ReadOnly = True
        '
        'KAVKNetto
        '
        Me.KAVKNetto.DataPropertyName = "VKNetto"
        Me.KAVKNetto.HeaderText = "VKNetto"
        Me.KAVKNetto.Name = "KAVKNetto"
        Me.KAVKNetto.ReadOnly = True
        '
        'KAVKBrutto
        '
        Me.KAVKBrutto.DataPropertyName = "VKBrutto"
        Me.KAVKBrutto.HeaderText = "VKBrutto"
        Me.KAVKBrutto.Name = "KAVKBrutto"
        Me.KAVKBrutto.ReadOnly = True
        '
        'KAErtrag
        '
        Me.KAErtrag.DataPropertyName = "Ertrag"
        Me.KAErtrag.HeaderText = "Ertrag"
        Me.KAErtrag.Name = "KAErtrag"
        Me.KAErtrag.ReadOnly = True
        '
        'KAKunde
        '
        Me.KAKunde.DataPropertyName = "Kunde"
        Me.KAKunde.HeaderText = "Kunde"
        Me.KAKunde.Name = "KAKunde"
        Me.KAKunde.ReadOnly = True
        '
        'Ertrag
        '
        Me.Ertrag.DataPropertyName = "Ertrag"
        Me.Ertrag.HeaderText = "Ertrag"
        Me.Ertrag.Name = "Ertrag"
        Me.Ertrag.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn1.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KundenartikelBindingSource
        '
        Me.KundenartikelBindingSource.DataMember = "Kundenartikel"
        Me.KundenartikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Green
        Me.TextBox1.Location = New System.Drawing.Point(450, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(187, 19)
        Me.TextBox1.TabIndex = 257
        '
        'LabelStamm
        '
        Me.LabelStamm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelStamm.AutoSize = True
        Me.LabelStamm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStamm.ForeColor = System.Drawing.Color.Blue
        Me.LabelStamm.Location = New System.Drawing.Point(155, 261)
        Me.LabelStamm.Name = "LabelStamm"
        Me.LabelStamm.Size = New System.Drawing.Size(160, 20)
        Me.LabelStamm.TabIndex = 259
        Me.LabelStamm.Text = "Stammdatenartikel"
        '
        'LabelKunde
        '
        Me.LabelKunde.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelKunde.AutoSize = True
        Me.LabelKunde.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelKunde.ForeColor = System.Drawing.Color.Green
        Me.LabelKunde.Location = New System.Drawing.Point(719, 261)
        Me.LabelKunde.Name = "LabelKunde"
        Me.LabelKunde.Size = New System.Drawing.Size(119, 20)
        Me.LabelKunde.TabIndex = 260
        Me.LabelKunde.Text = "Kundenartikel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(802, 374)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 290
        Me.Label4.Text = "VKBrutto:"
        '
        'KVKBruttoTextBox
        '
        Me.KVKBruttoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KVKBruttoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "VKBrutto", True))
        Me.KVKBruttoTextBox.Location = New System.Drawing.Point(886, 371)
        Me.KVKBruttoTextBox.Name = "KVKBruttoTextBox"
        Me.KVKBruttoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.KVKBruttoTextBox.TabIndex = 7
        '
        'KErtragTextBox
        '
        Me.KErtragTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.KErtragTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KErtragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Ertrag", True))
        Me.KErtragTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KErtragTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.KErtragTextBox.Location = New System.Drawing.Point(889, 391)
        Me.KErtragTextBox.Name = "KErtragTextBox"
        Me.KErtragTextBox.Size = New System.Drawing.Size(100, 13)
        Me.KErtragTextBox.TabIndex = 289
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(802, 391)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 288
        Me.Label5.Text = "Ertrag:"
        '
        'KSteuerTextBox
        '
        Me.KSteuerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KSteuerTextBox.Location = New System.Drawing.Point(741, 514)
        Me.KSteuerTextBox.Name = "KSteuerTextBox"
        Me.KSteuerTextBox.ReadOnly = True
        Me.KSteuerTextBox.Size = New System.Drawing.Size(255, 13)
        Me.KSteuerTextBox.TabIndex = 287
        '
        'KMETextBox
        '
        Me.KMETextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KMETextBox.Location = New System.Drawing.Point(694, 496)
        Me.KMETextBox.Name = "KMETextBox"
        Me.KMETextBox.ReadOnly = True
        Me.KMETextBox.Size = New System.Drawing.Size(56, 13)
        Me.KMETextBox.TabIndex = 286
        '
        'KMESuchButton
        '
        Me.KMESuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.KMESuchButton.Enabled = False
        Me.KMESuchButton.ForeColor = System.Drawing.Color.White
        Me.KMESuchButton.Location = New System.Drawing.Point(668, 491)
        Me.KMESuchButton.Name = "KMESuchButton"
        Me.KMESuchButton.Size = New System.Drawing.Size(20, 20)
        Me.KMESuchButton.TabIndex = 285
        Me.KMESuchButton.Text = "S"
        Me.KMESuchButton.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(720, 514)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 284
        Me.Label8.Text = "%"
        '
        'KStSatzTextBox
        '
        Me.KStSatzTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KStSatzTextBox.Location = New System.Drawing.Point(694, 513)
        Me.KStSatzTextBox.Name = "KStSatzTextBox"
        Me.KStSatzTextBox.ReadOnly = True
        Me.KStSatzTextBox.Size = New System.Drawing.Size(20, 13)
        Me.KStSatzTextBox.TabIndex = 283
        '
        'KSTSuchButton
        '
        Me.KSTSuchButton.BackColor = System.Drawing.Color.Fuchsia
        Me.KSTSuchButton.Enabled = False
        Me.KSTSuchButton.ForeColor = System.Drawing.Color.White
        Me.KSTSuchButton.Location = New System.Drawing.Point(668, 510)
        Me.KSTSuchButton.Name = "KSTSuchButton"
        Me.KSTSuchButton.Size = New System.Drawing.Size(20, 20)
        Me.KSTSuchButton.TabIndex = 282
        Me.KSTSuchButton.Text = "S"
        Me.KSTSuchButton.UseVisualStyleBackColor = False
        '
        'KoberbegriffTextBox
        '
        Me.KoberbegriffTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KoberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Oberbegriff", True))
        Me.KoberbegriffTextBox.Location = New System.Drawing.Point(624, 331)
        Me.KoberbegriffTextBox.Name = "KoberbegriffTextBox"
        Me.KoberbegriffTextBox.Size = New System.Drawing.Size(159, 20)
        Me.KoberbegriffTextBox.TabIndex = 0
        '
        'KBezeichnung1TextBox
        '
        Me.KBezeichnung1TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KBezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Bezeichnung1", True))
        Me.KBezeichnung1TextBox.Location = New System.Drawing.Point(624, 351)
        Me.KBezeichnung1TextBox.Name = "KBezeichnung1TextBox"
        Me.KBezeichnung1TextBox.Size = New System.Drawing.Size(159, 20)
        Me.KBezeichnung1TextBox.TabIndex = 1
        '
        'KBezeichnung2TextBox
        '
        Me.KBezeichnung2TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KBezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Bezeichnung2", True))
        Me.KBezeichnung2TextBox.Location = New System.Drawing.Point(624, 371)
        Me.KBezeichnung2TextBox.Name = "KBezeichnung2TextBox"
        Me.KBezeichnung2TextBox.Size = New System.Drawing.Size(159, 20)
        Me.KBezeichnung2TextBox.TabIndex = 2
        '
        'KLangtextTextBox
        '
        Me.KLangtextTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KLangtextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Langtext", True))
        Me.KLangtextTextBox.Location = New System.Drawing.Point(624, 404)
        Me.KLangtextTextBox.Multiline = True
        Me.KLangtextTextBox.Name = "KLangtextTextBox"
        Me.KLangtextTextBox.Size = New System.Drawing.Size(372, 86)
        Me.KLangtextTextBox.TabIndex = 3
        '
        'KMengeneinheitTextBox
        '
        Me.KMengeneinheitTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KMengeneinheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Mengeneinheit", True))
        Me.KMengeneinheitTextBox.Enabled = False
        Me.KMengeneinheitTextBox.Location = New System.Drawing.Point(627, 490)
        Me.KMengeneinheitTextBox.Name = "KMengeneinheitTextBox"
        Me.KMengeneinheitTextBox.Size = New System.Drawing.Size(35, 20)
        Me.KMengeneinheitTextBox.TabIndex = 8
        '
        'KSteuersatzNrTextBox
        '
        Me.KSteuersatzNrTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KSteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "SteuersatzNr", True))
        Me.KSteuersatzNrTextBox.Enabled = False
        Me.KSteuersatzNrTextBox.Location = New System.Drawing.Point(627, 510)
        Me.KSteuersatzNrTextBox.Name = "KSteuersatzNrTextBox"
        Me.KSteuersatzNrTextBox.Size = New System.Drawing.Size(35, 20)
        Me.KSteuersatzNrTextBox.TabIndex = 9
        '
        'KEKNettoTextBox
        '
        Me.KEKNettoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KEKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "EKNetto", True))
        Me.KEKNettoTextBox.Location = New System.Drawing.Point(886, 311)
        Me.KEKNettoTextBox.Name = "KEKNettoTextBox"
        Me.KEKNettoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.KEKNettoTextBox.TabIndex = 4
        '
        'KKalkFaktorTextBox
        '
        Me.KKalkFaktorTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KKalkFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "KalkFaktor", True))
        Me.KKalkFaktorTextBox.Location = New System.Drawing.Point(886, 331)
        Me.KKalkFaktorTextBox.Name = "KKalkFaktorTextBox"
        Me.KKalkFaktorTextBox.Size = New System.Drawing.Size(110, 20)
        Me.KKalkFaktorTextBox.TabIndex = 5
        '
        'KVKNettoTextBox
        '
        Me.KVKNettoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KVKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "VKNetto", True))
        Me.KVKNettoTextBox.Location = New System.Drawing.Point(886, 351)
        Me.KVKNettoTextBox.Name = "KVKNettoTextBox"
        Me.KVKNettoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.KVKNettoTextBox.TabIndex = 6
        '
        'KartNrTextBox
        '
        Me.KartNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Nr", True))
        Me.KartNrTextBox.Location = New System.Drawing.Point(624, 311)
        Me.KartNrTextBox.Name = "KartNrTextBox"
        Me.KartNrTextBox.ReadOnly = True
        Me.KartNrTextBox.Size = New System.Drawing.Size(159, 20)
        Me.KartNrTextBox.TabIndex = 271
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1264, 729)
        Me.ShapeContainer1.TabIndex = 291
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape2
        '
        Me.RectangleShape2.BorderColor = System.Drawing.Color.Green
        Me.RectangleShape2.Location = New System.Drawing.Point(535, 252)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(471, 285)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.BorderColor = System.Drawing.Color.Blue
        Me.RectangleShape1.Location = New System.Drawing.Point(12, 252)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(469, 285)
        '
        'KArtSuchButton
        '
        Me.KArtSuchButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KArtSuchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KArtSuchButton.Location = New System.Drawing.Point(574, 217)
        Me.KArtSuchButton.Name = "KArtSuchButton"
        Me.KArtSuchButton.Size = New System.Drawing.Size(140, 24)
        Me.KArtSuchButton.TabIndex = 292
        Me.KArtSuchButton.Text = "Suchen"
        Me.KArtSuchButton.UseVisualStyleBackColor = True
        '
        'UebernahmeButton
        '
        Me.UebernahmeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UebernahmeButton.ForeColor = System.Drawing.Color.Green
        Me.UebernahmeButton.Location = New System.Drawing.Point(485, 319)
        Me.UebernahmeButton.Name = "UebernahmeButton"
        Me.UebernahmeButton.Size = New System.Drawing.Size(46, 128)
        Me.UebernahmeButton.TabIndex = 293
        Me.UebernahmeButton.Text = ">>"
        Me.UebernahmeButton.UseVisualStyleBackColor = True
        '
        'Suchbox2
        '
        Me.Suchbox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Suchbox2.Controls.Add(Me.KAbbruchButton)
        Me.Suchbox2.Controls.Add(Me.KOKButton)
        Me.Suchbox2.Controls.Add(Me.FragmentTextBox2)
        Me.Suchbox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Suchbox2.Location = New System.Drawing.Point(1059, 37)
        Me.Suchbox2.Name = "Suchbox2"
        Me.Suchbox2.Size = New System.Drawing.Size(181, 78)
        Me.Suchbox2.TabIndex = 294
        Me.Suchbox2.TabStop = False
        Me.Suchbox2.Text = "VOLLTEXT - Suche"
        Me.Suchbox2.Visible = False
        '
        'KAbbruchButton
        '
        Me.KAbbruchButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KAbbruchButton.Location = New System.Drawing.Point(92, 45)
        Me.KAbbruchButton.Name = "KAbbruchButton"
        Me.KAbbruchButton.Size = New System.Drawing.Size(75, 23)
        Me.KAbbruchButton.TabIndex = 3
        Me.KAbbruchButton.Text = "Abbruch"
        Me.KAbbruchButton.UseVisualStyleBackColor = True
        '
        'KOKButton
        '
        Me.KOKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KOKButton.Location = New System.Drawing.Point(6, 45)
        Me.KOKButton.Name = "KOKButton"
        Me.KOKButton.Size = New System.Drawing.Size(75, 23)
        Me.KOKButton.TabIndex = 2
        Me.KOKButton.Text = "OK"
        Me.KOKButton.UseVisualStyleBackColor = True
        '
        'FragmentTextBox2
        '
        Me.FragmentTextBox2.Location = New System.Drawing.Point(6, 19)
        Me.FragmentTextBox2.Name = "FragmentTextBox2"
        Me.FragmentTextBox2.Size = New System.Drawing.Size(161, 20)
        Me.FragmentTextBox2.TabIndex = 1
        '
        'KundeTextBox
        '
        Me.KundeTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.KundeTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KundeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Kunde", True))
        Me.KundeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KundeTextBox.ForeColor = System.Drawing.Color.Green
        Me.KundeTextBox.Location = New System.Drawing.Point(282, 9)
        Me.KundeTextBox.Name = "KundeTextBox"
        Me.KundeTextBox.Size = New System.Drawing.Size(162, 19)
        Me.KundeTextBox.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(12, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(261, 33)
        Me.Label2.TabIndex = 295
        Me.Label2.Text = "Artikel vorhanden !"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'VKBruttoTextBox
        '
        Me.VKBruttoTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VKBruttoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "VKBrutto", True))
        Me.VKBruttoTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VKBruttoTextBox.Location = New System.Drawing.Point(361, 368)
        Me.VKBruttoTextBox.Name = "VKBruttoTextBox"
        Me.VKBruttoTextBox.ReadOnly = True
        Me.VKBruttoTextBox.Size = New System.Drawing.Size(110, 20)
        Me.VKBruttoTextBox.TabIndex = 1
        Me.VKBruttoTextBox.TabStop = False
        '
        'ErtragTextBox
        '
        Me.ErtragTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.ErtragTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ErtragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ArtikelBindingSource, "Ertrag", True))
        Me.ErtragTextBox.Location = New System.Drawing.Point(361, 388)
        Me.ErtragTextBox.Name = "ErtragTextBox"
        Me.ErtragTextBox.ReadOnly = True
        Me.ErtragTextBox.Size = New System.Drawing.Size(110, 13)
        Me.ErtragTextBox.TabIndex = 1
        Me.ErtragTextBox.TabStop = False
        '
        'MengeTextBox
        '
        Me.MengeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MengeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenartikelBindingSource, "Menge", True))
        Me.MengeTextBox.Location = New System.Drawing.Point(896, 490)
        Me.MengeTextBox.Name = "MengeTextBox"
        Me.MengeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MengeTextBox.TabIndex = 1
        '
        'ButtonÜbernehmen
        '
        Me.ButtonÜbernehmen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonÜbernehmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜbernehmen.ForeColor = System.Drawing.Color.Red
        Me.ButtonÜbernehmen.Location = New System.Drawing.Point(282, 208)
        Me.ButtonÜbernehmen.Name = "ButtonÜbernehmen"
        Me.ButtonÜbernehmen.Size = New System.Drawing.Size(286, 33)
        Me.ButtonÜbernehmen.TabIndex = 296
        Me.ButtonÜbernehmen.Text = "als weiteren Artikel übenehmen"
        Me.ButtonÜbernehmen.UseVisualStyleBackColor = False
        Me.ButtonÜbernehmen.Visible = False
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Me.KundenartikelTableAdapter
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
        'KundenartikelTableAdapter
        '
        Me.KundenartikelTableAdapter.ClearBeforeFill = True
        '
        'MEinheitenTableAdapter
        '
        Me.MEinheitenTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'KundenArtikel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.EndeButton
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.ButtonÜbernehmen)
        Me.Controls.Add(Me.LabelStamm)
        Me.Controls.Add(Me.SuchBox)
        Me.Controls.Add(MengeLabel)
        Me.Controls.Add(Me.MengeTextBox)
        Me.Controls.Add(Me.KundeTextBox)
        Me.Controls.Add(ErtragLabel)
        Me.Controls.Add(Me.ErtragTextBox)
        Me.Controls.Add(VKBruttoLabel)
        Me.Controls.Add(Me.VKBruttoTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Suchbox2)
        Me.Controls.Add(Me.UebernahmeButton)
        Me.Controls.Add(Me.KArtSuchButton)
        Me.Controls.Add(Me.LabelKunde)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KVKBruttoTextBox)
        Me.Controls.Add(Me.KErtragTextBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.KSteuerTextBox)
        Me.Controls.Add(Me.KMETextBox)
        Me.Controls.Add(Me.KMESuchButton)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.KStSatzTextBox)
        Me.Controls.Add(Me.KSTSuchButton)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.KoberbegriffTextBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.KBezeichnung1TextBox)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Me.KBezeichnung2TextBox)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.KLangtextTextBox)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.KMengeneinheitTextBox)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.KSteuersatzNrTextBox)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.KEKNettoTextBox)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Me.KKalkFaktorTextBox)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.KVKNettoTextBox)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Me.KartNrTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView8)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.SteuerTextBox)
        Me.Controls.Add(Me.METextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.StSatzTextBox)
        Me.Controls.Add(Me.ArtSuchButton)
        Me.Controls.Add(Me.ArtKopierenButton)
        Me.Controls.Add(Me.KArtLöschButton)
        Me.Controls.Add(Me.KArtSpeichernButton)
        Me.Controls.Add(OberbegriffLabel)
        Me.Controls.Add(Me.OberbegriffTextBox)
        Me.Controls.Add(Bezeichnung1Label)
        Me.Controls.Add(Me.Bezeichnung1TextBox)
        Me.Controls.Add(Bezeichnung2Label)
        Me.Controls.Add(Me.Bezeichnung2TextBox)
        Me.Controls.Add(LangtextLabel)
        Me.Controls.Add(Me.LangtextTextBox)
        Me.Controls.Add(MengeneinheitLabel)
        Me.Controls.Add(Me.MengeneinheitTextBox)
        Me.Controls.Add(SteuersatzNrLabel)
        Me.Controls.Add(Me.SteuersatzNrTextBox)
        Me.Controls.Add(EKNettoLabel)
        Me.Controls.Add(Me.EKNettoTextBox)
        Me.Controls.Add(KalkFaktorLabel)
        Me.Controls.Add(Me.KalkFaktorTextBox)
        Me.Controls.Add(VKNettoLabel)
        Me.Controls.Add(Me.VKNettoTextBox)
        Me.Controls.Add(NrLabel)
        Me.Controls.Add(Me.NrTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EndeButton)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "KundenArtikel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kundenartikel"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBox.ResumeLayout(False)
        Me.SuchBox.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenartikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Suchbox2.ResumeLayout(False)
        Me.Suchbox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
