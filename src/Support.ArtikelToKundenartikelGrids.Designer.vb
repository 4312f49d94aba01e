Partial Class Support
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AnsprechpartnerKundeBindingSource.DataSource = Me.SFDataDataSet
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ArtikelDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.ArtikelDataGridView.AutoGenerateColumns = False
        Me.ArtikelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArtikelDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71})
        Me.ArtikelDataGridView.DataSource = Me.ArtikelBindingSource
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArtikelDataGridView.DefaultCellStyle = DataGridViewCellStyle29
        Me.ArtikelDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ArtikelDataGridView.Name = "ArtikelDataGridView"
        Me.ArtikelDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.ArtikelDataGridView.TabIndex = 26
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn57.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn64.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn65.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn66.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn67.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "VKBrutto"
        Me.DataGridViewTextBoxColumn68.HeaderText = "VKBrutto"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn71.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "Artikel"
        Me.ArtikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'BankenDataGridView
        '
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BankenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.BankenDataGridView.AutoGenerateColumns = False
        Me.BankenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86})
        Me.BankenDataGridView.DataSource = Me.BankenBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BankenDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.BankenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.BankenDataGridView.Name = "BankenDataGridView"
        Me.BankenDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.BankenDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Nummer"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn78.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "E-Mail"
        Me.DataGridViewTextBoxColumn83.HeaderText = "E-Mail"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "BIC"
        Me.DataGridViewTextBoxColumn84.HeaderText = "BIC"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "IBAN"
        Me.DataGridViewTextBoxColumn85.HeaderText = "IBAN"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Typ"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'BankenBindingSource
        '
        Me.BankenBindingSource.DataMember = "Banken"
        Me.BankenBindingSource.DataSource = Me.SFDataDataSet
        '
        'BenutzerDataGridView
        '
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BenutzerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.BenutzerDataGridView.AutoGenerateColumns = False
        Me.BenutzerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BenutzerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92})
        Me.BenutzerDataGridView.DataSource = Me.BenutzerBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BenutzerDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.BenutzerDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.BenutzerDataGridView.Name = "BenutzerDataGridView"
        Me.BenutzerDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.BenutzerDataGridView.TabIndex = 28
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn87.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "Kuerzel"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Kuerzel"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Admin"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Admin"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "Passwort"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Passwort"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.SFDataDataSet
        '
        'BuchungenDataGridView
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BuchungenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.BuchungenDataGridView.AutoGenerateColumns = False
        Me.BuchungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuchungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn97, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137})
        Me.BuchungenDataGridView.DataSource = Me.BuchungenBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BuchungenDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.BuchungenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.BuchungenDataGridView.Name = "BuchungenDataGridView"
        Me.BuchungenDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.BuchungenDataGridView.TabIndex = 29
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn93.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn94.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn96.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn97.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn99.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn100.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn101.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn102.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn103.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn104.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn105.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn107.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn108.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn110.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn111.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn112.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "DatumNetto"
        Me.DataGridViewTextBoxColumn113.HeaderText = "DatumNetto"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "BetragNetto"
        Me.DataGridViewTextBoxColumn114.HeaderText = "BetragNetto"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn115.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "DatumSKto1"
        Me.DataGridViewTextBoxColumn116.HeaderText = "DatumSKto1"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn117.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "BetragSkto1"
        Me.DataGridViewTextBoxColumn118.HeaderText = "BetragSkto1"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn119.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "DatumSkto2"
        Me.DataGridViewTextBoxColumn120.HeaderText = "DatumSkto2"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn121.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "BetragSkto2"
        Me.DataGridViewTextBoxColumn122.HeaderText = "BetragSkto2"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn123.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "DatumFT"
        Me.DataGridViewTextBoxColumn124.HeaderText = "DatumFT"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "BetragFT"
        Me.DataGridViewTextBoxColumn125.HeaderText = "BetragFT"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "Mahnstufe"
        Me.DataGridViewTextBoxColumn126.HeaderText = "Mahnstufe"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn127.HeaderText = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "BetragOffen"
        Me.DataGridViewTextBoxColumn128.HeaderText = "BetragOffen"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "gewSkonti"
        Me.DataGridViewTextBoxColumn129.HeaderText = "gewSkonti"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "erledigt"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "erledigt"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "bebucht"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "bebucht"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn130.HeaderText = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "Zahldatum"
        Me.DataGridViewTextBoxColumn131.HeaderText = "Zahldatum"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "Zahlart"
        Me.DataGridViewTextBoxColumn132.HeaderText = "Zahlart"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "Bank"
        Me.DataGridViewTextBoxColumn133.HeaderText = "Bank"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn134.HeaderText = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "BuText"
        Me.DataGridViewTextBoxColumn135.HeaderText = "BuText"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn136.HeaderText = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn137.HeaderText = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'BuchungenBindingSource
        '
        Me.BuchungenBindingSource.DataMember = "Buchungen"
        Me.BuchungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'FirmaDataGridView
        '
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FirmaDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FirmaDataGridView.DefaultCellStyle = DataGridViewCellStyle7
        Me.FirmaDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.FirmaDataGridView.TabIndex = 30
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn138.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn139.HeaderText = "Mandant"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn140.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn141.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn142.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn143.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn144.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn145.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn146.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn147.HeaderText = "Telefon1"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn148.HeaderText = "Telefon2"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn149.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn150.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn151.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn152.HeaderText = "UstID"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn153.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn154.HeaderText = "nächsteRNr"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn155.HeaderText = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn156.HeaderText = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn157.HeaderText = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn158.HeaderText = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn159.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn160.HeaderText = "Bemerkungen"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn161.HeaderText = "Währung"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn162.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn163.HeaderText = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn164.HeaderText = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "Formularpfad"
        Me.DataGridViewTextBoxColumn165.HeaderText = "Formularpfad"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn166.HeaderText = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn167.HeaderText = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'HistorieDataGridView
        '
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HistorieDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.HistorieDataGridView.AutoGenerateColumns = False
        Me.HistorieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistorieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn181, Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn184, Me.DataGridViewTextBoxColumn185, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195})
        Me.HistorieDataGridView.DataSource = Me.HistorieBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HistorieDataGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.HistorieDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.HistorieDataGridView.Name = "HistorieDataGridView"
        Me.HistorieDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.HistorieDataGridView.TabIndex = 31
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn168.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn169.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn170.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn171.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn172.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn173.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn174.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn175.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn176.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn177.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn178.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn179.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn180.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn181.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn182.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn183.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn184.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn185.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn186.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn187.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn188.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn189.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn190.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn191.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn192.HeaderText = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn193.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.DataPropertyName = "PositionsIndex"
        Me.DataGridViewTextBoxColumn194.HeaderText = "PositionsIndex"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn195.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'HistorieBindingSource
        '
        Me.HistorieBindingSource.DataMember = "Historie"
        Me.HistorieBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenDataGridView
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KundenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.KundenDataGridView.AutoGenerateColumns = False
        Me.KundenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KundenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn196, Me.DataGridViewTextBoxColumn197, Me.DataGridViewTextBoxColumn198, Me.DataGridViewTextBoxColumn199, Me.DataGridViewTextBoxColumn200, Me.DataGridViewTextBoxColumn201, Me.DataGridViewTextBoxColumn202, Me.DataGridViewTextBoxColumn203, Me.DataGridViewTextBoxColumn204, Me.DataGridViewTextBoxColumn205, Me.DataGridViewTextBoxColumn206, Me.DataGridViewTextBoxColumn207, Me.DataGridViewTextBoxColumn208, Me.DataGridViewTextBoxColumn209, Me.DataGridViewTextBoxColumn210, Me.DataGridViewTextBoxColumn211, Me.DataGridViewTextBoxColumn212, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewTextBoxColumn213, Me.DataGridViewTextBoxColumn214, Me.DataGridViewTextBoxColumn215, Me.DataGridViewTextBoxColumn216, Me.DataGridViewTextBoxColumn217})
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KundenDataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.KundenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.KundenDataGridView.Name = "KundenDataGridView"
        Me.KundenDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.KundenDataGridView.TabIndex = 32
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn196.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn197.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn198.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn199.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn200.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn201.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn202.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn203.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.DataPropertyName = "PLZPostfach"
        Me.DataGridViewTextBoxColumn204.HeaderText = "PLZPostfach"
        Me.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        '
        'DataGridViewTextBoxColumn205
        '
        Me.DataGridViewTextBoxColumn205.DataPropertyName = "Postfach"
        Me.DataGridViewTextBoxColumn205.HeaderText = "Postfach"
        Me.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        '
        'DataGridViewTextBoxColumn206
        '
        Me.DataGridViewTextBoxColumn206.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn206.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        '
        'DataGridViewTextBoxColumn207
        '
        Me.DataGridViewTextBoxColumn207.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn207.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        '
        'DataGridViewTextBoxColumn208
        '
        Me.DataGridViewTextBoxColumn208.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn208.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        '
        'DataGridViewTextBoxColumn209
        '
        Me.DataGridViewTextBoxColumn209.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn209.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209"
        '
        'DataGridViewTextBoxColumn210
        '
        Me.DataGridViewTextBoxColumn210.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn210.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210"
        '
        'DataGridViewTextBoxColumn211
        '
        Me.DataGridViewTextBoxColumn211.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn211.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211"
        '
        'DataGridViewTextBoxColumn212
        '
        Me.DataGridViewTextBoxColumn212.DataPropertyName = "UstId"
        Me.DataGridViewTextBoxColumn212.HeaderText = "UstId"
        Me.DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewTextBoxColumn213
        '
        Me.DataGridViewTextBoxColumn213.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn213.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213"
        '
        'DataGridViewTextBoxColumn214
        '
        Me.DataGridViewTextBoxColumn214.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn214.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214"
        '
        'DataGridViewTextBoxColumn215
        '
        Me.DataGridViewTextBoxColumn215.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn215.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215"
        '
        'DataGridViewTextBoxColumn216
        '
        Me.DataGridViewTextBoxColumn216.DataPropertyName = "KNr"
        Me.DataGridViewTextBoxColumn216.HeaderText = "KNr"
        Me.DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216"
        '
        'DataGridViewTextBoxColumn217
        '
        Me.DataGridViewTextBoxColumn217.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn217.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217"
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenartikelDataGridView
        '
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KundenartikelDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.KundenartikelDataGridView.AutoGenerateColumns = False
        Me.KundenartikelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
