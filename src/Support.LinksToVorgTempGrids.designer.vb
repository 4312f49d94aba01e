Partial Class Support
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle136 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle137 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle138 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle139 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle140 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle143 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle144 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle145 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle146 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle147 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle148 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.KundenartikelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn218, Me.DataGridViewTextBoxColumn219, Me.DataGridViewTextBoxColumn220, Me.DataGridViewTextBoxColumn221, Me.DataGridViewTextBoxColumn222, Me.DataGridViewTextBoxColumn223, Me.DataGridViewTextBoxColumn224, Me.DataGridViewTextBoxColumn225, Me.DataGridViewTextBoxColumn226, Me.DataGridViewTextBoxColumn227, Me.DataGridViewTextBoxColumn228, Me.DataGridViewTextBoxColumn229, Me.DataGridViewTextBoxColumn230, Me.DataGridViewTextBoxColumn231, Me.DataGridViewTextBoxColumn232, Me.DataGridViewTextBoxColumn233})
        Me.KundenartikelDataGridView.DataSource = Me.KundenartikelBindingSource
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle132.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle132.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle132.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle132.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle132.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KundenartikelDataGridView.DefaultCellStyle = DataGridViewCellStyle132
        Me.KundenartikelDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.KundenartikelDataGridView.Name = "KundenartikelDataGridView"
        Me.KundenartikelDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.KundenartikelDataGridView.TabIndex = 34
        '
        'DataGridViewTextBoxColumn218
        '
        Me.DataGridViewTextBoxColumn218.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn218.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218"
        '
        'DataGridViewTextBoxColumn219
        '
        Me.DataGridViewTextBoxColumn219.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn219.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219"
        '
        'DataGridViewTextBoxColumn220
        '
        Me.DataGridViewTextBoxColumn220.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn220.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220"
        '
        'DataGridViewTextBoxColumn221
        '
        Me.DataGridViewTextBoxColumn221.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn221.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221"
        '
        'DataGridViewTextBoxColumn222
        '
        Me.DataGridViewTextBoxColumn222.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn222.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn222.Name = "DataGridViewTextBoxColumn222"
        '
        'DataGridViewTextBoxColumn223
        '
        Me.DataGridViewTextBoxColumn223.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn223.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn223.Name = "DataGridViewTextBoxColumn223"
        '
        'DataGridViewTextBoxColumn224
        '
        Me.DataGridViewTextBoxColumn224.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn224.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn224.Name = "DataGridViewTextBoxColumn224"
        '
        'DataGridViewTextBoxColumn225
        '
        Me.DataGridViewTextBoxColumn225.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn225.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn225.Name = "DataGridViewTextBoxColumn225"
        '
        'DataGridViewTextBoxColumn226
        '
        Me.DataGridViewTextBoxColumn226.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn226.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn226.Name = "DataGridViewTextBoxColumn226"
        '
        'DataGridViewTextBoxColumn227
        '
        Me.DataGridViewTextBoxColumn227.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn227.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn227.Name = "DataGridViewTextBoxColumn227"
        '
        'DataGridViewTextBoxColumn228
        '
        Me.DataGridViewTextBoxColumn228.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn228.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn228.Name = "DataGridViewTextBoxColumn228"
        '
        'DataGridViewTextBoxColumn229
        '
        Me.DataGridViewTextBoxColumn229.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn229.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn229.Name = "DataGridViewTextBoxColumn229"
        '
        'DataGridViewTextBoxColumn230
        '
        Me.DataGridViewTextBoxColumn230.DataPropertyName = "VKBrutto"
        Me.DataGridViewTextBoxColumn230.HeaderText = "VKBrutto"
        Me.DataGridViewTextBoxColumn230.Name = "DataGridViewTextBoxColumn230"
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn231.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231"
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn232.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232"
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn233.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233"
        '
        'KundenartikelBindingSource
        '
        Me.KundenartikelBindingSource.DataMember = "Kundenartikel"
        Me.KundenartikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'LinksDataGridView
        '
        DataGridViewCellStyle133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinksDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle133
        Me.LinksDataGridView.AutoGenerateColumns = False
        Me.LinksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LinksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn234, Me.DataGridViewTextBoxColumn235, Me.DataGridViewTextBoxColumn236})
        Me.LinksDataGridView.DataSource = Me.LinksBindingSource
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle134.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle134.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle134.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle134.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle134.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LinksDataGridView.DefaultCellStyle = DataGridViewCellStyle134
        Me.LinksDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.LinksDataGridView.Name = "LinksDataGridView"
        Me.LinksDataGridView.Size = New System.Drawing.Size(1176, 304)
        Me.LinksDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn234.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234"
        '
        'DataGridViewTextBoxColumn235
        '
        Me.DataGridViewTextBoxColumn235.DataPropertyName = "Link"
        Me.DataGridViewTextBoxColumn235.HeaderText = "Link"
        Me.DataGridViewTextBoxColumn235.Name = "DataGridViewTextBoxColumn235"
        '
        'DataGridViewTextBoxColumn236
        '
        Me.DataGridViewTextBoxColumn236.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn236.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn236.Name = "DataGridViewTextBoxColumn236"
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.SFDataDataSet
        '
        'MEinheitenDataGridView
        '
        DataGridViewCellStyle135.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MEinheitenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle135
        Me.MEinheitenDataGridView.AutoGenerateColumns = False
        Me.MEinheitenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MEinheitenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn237, Me.DataGridViewTextBoxColumn238, Me.DataGridViewTextBoxColumn239})
        Me.MEinheitenDataGridView.DataSource = Me.MEinheitenBindingSource
        DataGridViewCellStyle136.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle136.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle136.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle136.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle136.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle136.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MEinheitenDataGridView.DefaultCellStyle = DataGridViewCellStyle136
        Me.MEinheitenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.MEinheitenDataGridView.Name = "MEinheitenDataGridView"
        Me.MEinheitenDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.MEinheitenDataGridView.TabIndex = 36
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn237.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237"
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn238.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238"
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn239.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239"
        '
        'MEinheitenBindingSource
        '
        Me.MEinheitenBindingSource.DataMember = "MEinheiten"
        Me.MEinheitenBindingSource.DataSource = Me.SFDataDataSet
        '
        'NetLocksDataGridView
        '
        DataGridViewCellStyle137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetLocksDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle137
        Me.NetLocksDataGridView.AutoGenerateColumns = False
        Me.NetLocksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NetLocksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn240, Me.DataGridViewTextBoxColumn241, Me.DataGridViewTextBoxColumn242, Me.DataGridViewTextBoxColumn243})
        Me.NetLocksDataGridView.DataSource = Me.NetLocksBindingSource
        DataGridViewCellStyle138.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle138.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle138.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle138.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle138.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle138.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NetLocksDataGridView.DefaultCellStyle = DataGridViewCellStyle138
        Me.NetLocksDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.NetLocksDataGridView.Name = "NetLocksDataGridView"
        Me.NetLocksDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.NetLocksDataGridView.TabIndex = 37
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn240.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240"
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn241.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241"
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn242.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242"
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.DataPropertyName = "LockPC"
        Me.DataGridViewTextBoxColumn243.HeaderText = "LockPC"
        Me.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243"
        '
        'NetLocksBindingSource
        '
        Me.NetLocksBindingSource.DataMember = "NetLocks"
        Me.NetLocksBindingSource.DataSource = Me.SFDataDataSet
        '
        'PrintConfigDataGridView
        '
        DataGridViewCellStyle139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PrintConfigDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle139
        Me.PrintConfigDataGridView.AutoGenerateColumns = False
        Me.PrintConfigDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrintConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn244, Me.DataGridViewTextBoxColumn245, Me.DataGridViewTextBoxColumn246, Me.DataGridViewTextBoxColumn247, Me.DataGridViewTextBoxColumn248, Me.DataGridViewTextBoxColumn249, Me.DataGridViewTextBoxColumn250, Me.DataGridViewCheckBoxColumn25})
        Me.PrintConfigDataGridView.DataSource = Me.PrintConfigBindingSource
        DataGridViewCellStyle140.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle140.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle140.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle140.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle140.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle140.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrintConfigDataGridView.DefaultCellStyle = DataGridViewCellStyle140
        Me.PrintConfigDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.PrintConfigDataGridView.Name = "PrintConfigDataGridView"
        Me.PrintConfigDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.PrintConfigDataGridView.TabIndex = 38
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn244.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244"
        '
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.DataPropertyName = "PC"
        Me.DataGridViewTextBoxColumn245.HeaderText = "PC"
        Me.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245"
        '
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.DataPropertyName = "VorgangsArt"
        Me.DataGridViewTextBoxColumn246.HeaderText = "VorgangsArt"
        Me.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246"
        '
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.DataPropertyName = "Anzahl1"
        Me.DataGridViewTextBoxColumn247.HeaderText = "Anzahl1"
        Me.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247"
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.DataPropertyName = "DruckerOriginal"
        Me.DataGridViewTextBoxColumn248.HeaderText = "DruckerOriginal"
        Me.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248"
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.DataPropertyName = "Anzahl2"
        Me.DataGridViewTextBoxColumn249.HeaderText = "Anzahl2"
        Me.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249"
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.DataPropertyName = "DruckerKopie"
        Me.DataGridViewTextBoxColumn250.HeaderText = "DruckerKopie"
        Me.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "mitVorschau"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "mitVorschau"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'PrintConfigBindingSource
        '
        Me.PrintConfigBindingSource.DataMember = "PrintConfig"
        Me.PrintConfigBindingSource.DataSource = Me.SFDataDataSet
        '
        'SperrKZDataGridView
        '
        DataGridViewCellStyle141.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SperrKZDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle141
        Me.SperrKZDataGridView.AutoGenerateColumns = False
        Me.SperrKZDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SperrKZDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn251, Me.DataGridViewTextBoxColumn252, Me.DataGridViewTextBoxColumn253, Me.DataGridViewCheckBoxColumn26})
        Me.SperrKZDataGridView.DataSource = Me.SperrKZBindingSource
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle142.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle142.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle142.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle142.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle142.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SperrKZDataGridView.DefaultCellStyle = DataGridViewCellStyle142
        Me.SperrKZDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.SperrKZDataGridView.Name = "SperrKZDataGridView"
        Me.SperrKZDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.SperrKZDataGridView.TabIndex = 39
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn251.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251"
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn252.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252"
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn253.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253"
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "Sperre"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "Sperre"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        '
        'SperrKZBindingSource
        '
        Me.SperrKZBindingSource.DataMember = "SperrKZ"
        Me.SperrKZBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerSaetzeDataGridView
        '
        DataGridViewCellStyle143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SteuerSaetzeDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle143
        Me.SteuerSaetzeDataGridView.AutoGenerateColumns = False
        Me.SteuerSaetzeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SteuerSaetzeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn254, Me.DataGridViewTextBoxColumn255, Me.DataGridViewTextBoxColumn256, Me.DataGridViewTextBoxColumn257})
        Me.SteuerSaetzeDataGridView.DataSource = Me.SteuerSaetzeBindingSource
        DataGridViewCellStyle144.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle144.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle144.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle144.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle144.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle144.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SteuerSaetzeDataGridView.DefaultCellStyle = DataGridViewCellStyle144
        Me.SteuerSaetzeDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.SteuerSaetzeDataGridView.Name = "SteuerSaetzeDataGridView"
        Me.SteuerSaetzeDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.SteuerSaetzeDataGridView.TabIndex = 40
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn254.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254"
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn255.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255"
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn256.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256"
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "StSatz"
        Me.DataGridViewTextBoxColumn257.HeaderText = "StSatz"
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'TextbausteineDataGridView
        '
        DataGridViewCellStyle145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextbausteineDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle145
        Me.TextbausteineDataGridView.AutoGenerateColumns = False
        Me.TextbausteineDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TextbausteineDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn258, Me.DataGridViewTextBoxColumn259, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewTextBoxColumn260, Me.DataGridViewTextBoxColumn261, Me.DataGridViewTextBoxColumn262, Me.DataGridViewTextBoxColumn263})
        Me.TextbausteineDataGridView.DataSource = Me.TextbausteineBindingSource
        DataGridViewCellStyle146.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle146.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle146.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle146.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle146.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle146.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TextbausteineDataGridView.DefaultCellStyle = DataGridViewCellStyle146
        Me.TextbausteineDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.TextbausteineDataGridView.Name = "TextbausteineDataGridView"
        Me.TextbausteineDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.TextbausteineDataGridView.TabIndex = 41
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn258.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "Schriftart"
        Me.DataGridViewTextBoxColumn259.HeaderText = "Schriftart"
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "SchriftstilFett"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "SchriftstilFett"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "SchriftstilKursiv"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "SchriftstilKursiv"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "Unterstrichen"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "Unterstrichen"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "Schriftgrösse"
        Me.DataGridViewTextBoxColumn260.HeaderText = "Schriftgrösse"
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn261.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "Farbe"
        Me.DataGridViewTextBoxColumn262.HeaderText = "Farbe"
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "Bezeichnung"
        Me.DataGridViewTextBoxColumn263.HeaderText = "Bezeichnung"
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        '
        'TextbausteineBindingSource
        '
        Me.TextbausteineBindingSource.DataMember = "Textbausteine"
        Me.TextbausteineBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgangsPositionenDataGridView
        '
        Me.VorgangsPositionenDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle147.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VorgangsPositionenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle147
        Me.VorgangsPositionenDataGridView.AutoGenerateColumns = False
        Me.VorgangsPositionenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VorgangsPositionenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn265, Me.DataGridViewTextBoxColumn266, Me.DataGridViewTextBoxColumn267, Me.DataGridViewTextBoxColumn268, Me.DataGridViewTextBoxColumn269, Me.DataGridViewTextBoxColumn270, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn272, Me.DataGridViewTextBoxColumn273, Me.DataGridViewTextBoxColumn274, Me.DataGridViewTextBoxColumn275, Me.DataGridViewTextBoxColumn276, Me.DataGridViewTextBoxColumn277, Me.DataGridViewTextBoxColumn278, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn281, Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283, Me.DataGridViewTextBoxColumn284, Me.DataGridViewTextBoxColumn285, Me.DataGridViewTextBoxColumn286, Me.DataGridViewTextBoxColumn287, Me.DataGridViewTextBoxColumn288})
        Me.VorgangsPositionenDataGridView.DataSource = Me.VorgangsPositionenBindingSource
        DataGridViewCellStyle148.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle148.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle148.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle148.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle148.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle148.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VorgangsPositionenDataGridView.DefaultCellStyle = DataGridViewCellStyle148
        Me.VorgangsPositionenDataGridView.Dock = System.Windows.Forms.DockStyle.Left
        Me.VorgangsPositionenDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.VorgangsPositionenDataGridView.Name = "VorgangsPositionenDataGridView"
        Me.VorgangsPositionenDataGridView.Size = New System.Drawing.Size(1180, 307)
        Me.VorgangsPositionenDataGridView.TabIndex = 42
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn264.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn265.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265"
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn266.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266"
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn267.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267"
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn268.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268"
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn269.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269"
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn270.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270"
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn271.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn272.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn273.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273"
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn274.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274"
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn275.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275"
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn276.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276"
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn277.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277"
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn278.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278"
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn279.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn280.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn281.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn282.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn283.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn284.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn285.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn286.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn287.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn288.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        '
        'VorgangsPositionenBindingSource
        '
        Me.VorgangsPositionenBindingSource.DataMember = "VorgangsPositionen"
        Me.VorgangsPositionenBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgPosTempDataGridView
        '
        DataGridViewCellStyle149.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VorgPosTempDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle149
        Me.VorgPosTempDataGridView.AutoGenerateColumns = False
        Me.VorgPosTempDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VorgPosTempDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn289, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn305, Me.DataGridViewTextBoxColumn306, Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313})
        Me.VorgPosTempDataGridView.DataSource = Me.VorgPosTempBindingSource
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle150.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle150.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle150.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle150.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle150.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VorgPosTempDataGridView.DefaultCellStyle = DataGridViewCellStyle150
        Me.VorgPosTempDataGridView.Location = New System.Drawing.Point(4, 4)
        Me.VorgPosTempDataGridView.Name = "VorgPosTempDataGridView"
        Me.VorgPosTempDataGridView.Size = New System.Drawing.Size(1178, 305)
        Me.VorgPosTempDataGridView.TabIndex = 43
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn289.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn290.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn291.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn292.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn293.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn294.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn295.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn296.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn297.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn298.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn299.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn300.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn301.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn302.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn303.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn304.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        '
        'DataGridViewTextBoxColumn305
        '
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn305.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        '
        'DataGridViewTextBoxColumn306
        '
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn306.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        '
        'DataGridViewTextBoxColumn307
        '
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn307.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        '
        'DataGridViewTextBoxColumn308
        '
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn308.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        '
        'DataGridViewTextBoxColumn309
        '
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn309.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        '
        'DataGridViewTextBoxColumn310
        '
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn310.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn311.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn312.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn313
        '
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn313.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        '
        'VorgPosTempBindingSource
        '
        Me.VorgPosTempBindingSource.DataMember = "VorgPosTemp"
        Me.VorgPosTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgTempDataGridView
        '
        DataGridViewCellStyle151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VorgTempDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle151
        Me.VorgTempDataGridView.AutoGenerateColumns = False
        Me.VorgTempDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VorgTempDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn314, Me.DataGridViewTextBoxColumn315, Me.DataGridViewTextBoxColumn316, Me.DataGridViewTextBoxColumn317, Me.DataGridViewTextBoxColumn318, Me.DataGridViewTextBoxColumn319, Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322, Me.DataGridViewTextBoxColumn323, Me.DataGridViewTextBoxColumn324, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewTextBoxColumn325, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329, Me.DataGridViewTextBoxColumn330, Me.DataGridViewTextBoxColumn331, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewTextBoxColumn332, Me.DataGridViewTextBoxColumn333, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewTextBoxColumn334, Me.DataGridViewTextBoxColumn335, Me.DataGridViewTextBoxColumn336, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewTextBoxColumn337, Me.DataGridViewTextBoxColumn338, Me.DataGridViewTextBoxColumn339, Me.DataGridViewTextBoxColumn340, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewCheckBoxColumn39, Me.DataGridViewTextBoxColumn341, Me.DataGridViewTextBoxColumn342, Me.DataGridViewTextBoxColumn343, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewTextBoxColumn344, Me.DataGridViewTextBoxColumn345, Me.DataGridViewTextBoxColumn346, Me.DataGridViewTextBoxColumn347, Me.DataGridViewTextBoxColumn348, Me.DataGridViewTextBoxColumn349})
        Me.VorgTempDataGridView.DataSource = Me.VorgTempBindingSource
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle152.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle152.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle152.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle152.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle152.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VorgTempDataGridView.DefaultCellStyle = DataGridViewCellStyle152
        Me.VorgTempDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.VorgTempDataGridView.Name = "VorgTempDataGridView"
        Me.VorgTempDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.VorgTempDataGridView.TabIndex = 44
        '
        'DataGridViewTextBoxColumn314
        '
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn314.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        '
        'DataGridViewTextBoxColumn315
        '
        Me.DataGridViewTextBoxColumn315.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn315.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn315.Name = "DataGridViewTextBoxColumn315"
        '
        'DataGridViewTextBoxColumn316
        '
        Me.DataGridViewTextBoxColumn316.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn316.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn316.Name = "DataGridViewTextBoxColumn316"
        '
        'DataGridViewTextBoxColumn317
        '
        Me.DataGridViewTextBoxColumn317.DataPropertyName = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn317.HeaderText = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn317.Name = "DataGridViewTextBoxColumn317"
        '
        'DataGridViewTextBoxColumn318
        '
        Me.DataGridViewTextBoxColumn318.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn318.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn318.Name = "DataGridViewTextBoxColumn318"
        '
        'DataGridViewTextBoxColumn319
        '
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn319.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        '
        'DataGridViewTextBoxColumn320
        '
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn320.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        '
        'DataGridViewTextBoxColumn321
        '
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn321.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        '
        'DataGridViewTextBoxColumn322
        '
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn322.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        '
        'DataGridViewTextBoxColumn323
        '
        Me.DataGridViewTextBoxColumn323.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn323.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn323.Name = "DataGridViewTextBoxColumn323"
        '
        'DataGridViewTextBoxColumn324
        '
        Me.DataGridViewTextBoxColumn324.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn324.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn324.Name = "DataGridViewTextBoxColumn324"
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn325.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn326.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn327.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn328.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn329.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn330.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
        '
        'DataGridViewTextBoxColumn331
        '
        Me.DataGridViewTextBoxColumn331.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn331.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn331.Name = "DataGridViewTextBoxColumn331"
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn332.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn333.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "Vortext"
        Me.DataGridViewTextBoxColumn334.HeaderText = "Vortext"
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "SchriftartVT"
        Me.DataGridViewTextBoxColumn335.HeaderText = "SchriftartVT"
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn336.HeaderText = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        '
        'DataGridViewTextBoxColumn337
        '
        Me.DataGridViewTextBoxColumn337.DataPropertyName = "FarbeVT"
        Me.DataGridViewTextBoxColumn337.HeaderText = "FarbeVT"
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        '
        'DataGridViewTextBoxColumn338
        '
        Me.DataGridViewTextBoxColumn338.DataPropertyName = "Endtext"
        Me.DataGridViewTextBoxColumn338.HeaderText = "Endtext"
        Me.DataGridViewTextBoxColumn338.Name = "DataGridViewTextBoxColumn338"
        '
        'DataGridViewTextBoxColumn339
        '
        Me.DataGridViewTextBoxColumn339.DataPropertyName = "SchriftartET"
        Me.DataGridViewTextBoxColumn339.HeaderText = "SchriftartET"
        Me.DataGridViewTextBoxColumn339.Name = "DataGridViewTextBoxColumn339"
        '
        'DataGridViewTextBoxColumn340
        '
        Me.DataGridViewTextBoxColumn340.DataPropertyName = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn340.HeaderText = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn340.Name = "DataGridViewTextBoxColumn340"
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        '
        'DataGridViewTextBoxColumn341
        '
        Me.DataGridViewTextBoxColumn341.DataPropertyName = "FarbeET"
        Me.DataGridViewTextBoxColumn341.HeaderText = "FarbeET"
        Me.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341"
        '
        'DataGridViewTextBoxColumn342
        '
        Me.DataGridViewTextBoxColumn342.DataPropertyName = "HerkunftNr"
        Me.DataGridViewTextBoxColumn342.HeaderText = "HerkunftNr"
        Me.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342"
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.DataPropertyName = "HerkunftArt"
        Me.DataGridViewTextBoxColumn343.HeaderText = "HerkunftArt"
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
    End Sub

End Class
