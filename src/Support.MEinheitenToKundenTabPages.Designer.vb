Partial Class Support
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn417, Me.DataGridViewTextBoxColumn418, Me.DataGridViewTextBoxColumn419, Me.DataGridViewTextBoxColumn420, Me.DataGridViewCheckBoxColumn43, Me.DataGridViewTextBoxColumn421, Me.DataGridViewCheckBoxColumn44, Me.DataGridViewTextBoxColumn422, Me.DataGridViewTextBoxColumn423, Me.DataGridViewTextBoxColumn424, Me.DataGridViewTextBoxColumn425, Me.DataGridViewTextBoxColumn426, Me.DataGridViewCheckBoxColumn45, Me.DataGridViewTextBoxColumn427, Me.DataGridViewTextBoxColumn428, Me.DataGridViewCheckBoxColumn46, Me.DataGridViewCheckBoxColumn47, Me.DataGridViewCheckBoxColumn48, Me.DataGridViewTextBoxColumn429, Me.DataGridViewTextBoxColumn430, Me.DataGridViewTextBoxColumn431, Me.DataGridViewTextBoxColumn432, Me.DataGridViewTextBoxColumn433, Me.DataGridViewTextBoxColumn434, Me.DataGridViewTextBoxColumn435, Me.DataGridViewTextBoxColumn436, Me.DataGridViewTextBoxColumn437, Me.DataGridViewTextBoxColumn438, Me.DataGridViewTextBoxColumn439, Me.DataGridViewTextBoxColumn440, Me.DataGridViewTextBoxColumn441, Me.DataGridViewTextBoxColumn442, Me.DataGridViewTextBoxColumn443, Me.DataGridViewTextBoxColumn444, Me.DataGridViewTextBoxColumn445, Me.DataGridViewTextBoxColumn446, Me.DataGridViewTextBoxColumn447, Me.DataGridViewTextBoxColumn448, Me.DataGridViewTextBoxColumn449, Me.DataGridViewTextBoxColumn450, Me.DataGridViewTextBoxColumn451, Me.DataGridViewTextBoxColumn452, Me.DataGridViewTextBoxColumn453, Me.DataGridViewCheckBoxColumn49, Me.DataGridViewCheckBoxColumn50, Me.DataGridViewTextBoxColumn454, Me.DataGridViewTextBoxColumn455, Me.DataGridViewTextBoxColumn456, Me.DataGridViewTextBoxColumn457, Me.DataGridViewTextBoxColumn458, Me.DataGridViewTextBoxColumn459, Me.DataGridViewTextBoxColumn460, Me.DataGridViewTextBoxColumn461})
        Me.DataGridView6.DataSource = Me.BuchungenBindingSource
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle75.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView6.DefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView6.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView6.TabIndex = 29
        '
        'DataGridViewTextBoxColumn417
        '
        Me.DataGridViewTextBoxColumn417.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn417.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn417.Name = "DataGridViewTextBoxColumn417"
        '
        'DataGridViewTextBoxColumn418
        '
        Me.DataGridViewTextBoxColumn418.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn418.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn418.Name = "DataGridViewTextBoxColumn418"
        '
        'DataGridViewTextBoxColumn419
        '
        Me.DataGridViewTextBoxColumn419.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn419.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn419.Name = "DataGridViewTextBoxColumn419"
        '
        'DataGridViewTextBoxColumn420
        '
        Me.DataGridViewTextBoxColumn420.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn420.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn420.Name = "DataGridViewTextBoxColumn420"
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn43.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn43.Name = "DataGridViewCheckBoxColumn43"
        '
        'DataGridViewTextBoxColumn421
        '
        Me.DataGridViewTextBoxColumn421.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn421.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn421.Name = "DataGridViewTextBoxColumn421"
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn44.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn44.Name = "DataGridViewCheckBoxColumn44"
        '
        'DataGridViewTextBoxColumn422
        '
        Me.DataGridViewTextBoxColumn422.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn422.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn422.Name = "DataGridViewTextBoxColumn422"
        '
        'DataGridViewTextBoxColumn423
        '
        Me.DataGridViewTextBoxColumn423.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn423.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn423.Name = "DataGridViewTextBoxColumn423"
        '
        'DataGridViewTextBoxColumn424
        '
        Me.DataGridViewTextBoxColumn424.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn424.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn424.Name = "DataGridViewTextBoxColumn424"
        '
        'DataGridViewTextBoxColumn425
        '
        Me.DataGridViewTextBoxColumn425.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn425.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn425.Name = "DataGridViewTextBoxColumn425"
        '
        'DataGridViewTextBoxColumn426
        '
        Me.DataGridViewTextBoxColumn426.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn426.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn426.Name = "DataGridViewTextBoxColumn426"
        '
        'DataGridViewCheckBoxColumn45
        '
        Me.DataGridViewCheckBoxColumn45.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn45.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn45.Name = "DataGridViewCheckBoxColumn45"
        '
        'DataGridViewTextBoxColumn427
        '
        Me.DataGridViewTextBoxColumn427.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn427.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn427.Name = "DataGridViewTextBoxColumn427"
        '
        'DataGridViewTextBoxColumn428
        '
        Me.DataGridViewTextBoxColumn428.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn428.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn428.Name = "DataGridViewTextBoxColumn428"
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn46.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn46.Name = "DataGridViewCheckBoxColumn46"
        '
        'DataGridViewCheckBoxColumn47
        '
        Me.DataGridViewCheckBoxColumn47.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn47.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn47.Name = "DataGridViewCheckBoxColumn47"
        '
        'DataGridViewCheckBoxColumn48
        '
        Me.DataGridViewCheckBoxColumn48.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn48.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn48.Name = "DataGridViewCheckBoxColumn48"
        '
        'DataGridViewTextBoxColumn429
        '
        Me.DataGridViewTextBoxColumn429.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn429.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn429.Name = "DataGridViewTextBoxColumn429"
        '
        'DataGridViewTextBoxColumn430
        '
        Me.DataGridViewTextBoxColumn430.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn430.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn430.Name = "DataGridViewTextBoxColumn430"
        '
        'DataGridViewTextBoxColumn431
        '
        Me.DataGridViewTextBoxColumn431.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn431.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn431.Name = "DataGridViewTextBoxColumn431"
        '
        'DataGridViewTextBoxColumn432
        '
        Me.DataGridViewTextBoxColumn432.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn432.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn432.Name = "DataGridViewTextBoxColumn432"
        '
        'DataGridViewTextBoxColumn433
        '
        Me.DataGridViewTextBoxColumn433.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn433.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn433.Name = "DataGridViewTextBoxColumn433"
        '
        'DataGridViewTextBoxColumn434
        '
        Me.DataGridViewTextBoxColumn434.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn434.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn434.Name = "DataGridViewTextBoxColumn434"
        '
        'DataGridViewTextBoxColumn435
        '
        Me.DataGridViewTextBoxColumn435.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn435.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn435.Name = "DataGridViewTextBoxColumn435"
        '
        'DataGridViewTextBoxColumn436
        '
        Me.DataGridViewTextBoxColumn436.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn436.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn436.Name = "DataGridViewTextBoxColumn436"
        '
        'DataGridViewTextBoxColumn437
        '
        Me.DataGridViewTextBoxColumn437.DataPropertyName = "DatumNetto"
        Me.DataGridViewTextBoxColumn437.HeaderText = "DatumNetto"
        Me.DataGridViewTextBoxColumn437.Name = "DataGridViewTextBoxColumn437"
        '
        'DataGridViewTextBoxColumn438
        '
        Me.DataGridViewTextBoxColumn438.DataPropertyName = "BetragNetto"
        Me.DataGridViewTextBoxColumn438.HeaderText = "BetragNetto"
        Me.DataGridViewTextBoxColumn438.Name = "DataGridViewTextBoxColumn438"
        '
        'DataGridViewTextBoxColumn439
        '
        Me.DataGridViewTextBoxColumn439.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn439.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn439.Name = "DataGridViewTextBoxColumn439"
        '
        'DataGridViewTextBoxColumn440
        '
        Me.DataGridViewTextBoxColumn440.DataPropertyName = "DatumSKto1"
        Me.DataGridViewTextBoxColumn440.HeaderText = "DatumSKto1"
        Me.DataGridViewTextBoxColumn440.Name = "DataGridViewTextBoxColumn440"
        '
        'DataGridViewTextBoxColumn441
        '
        Me.DataGridViewTextBoxColumn441.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn441.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn441.Name = "DataGridViewTextBoxColumn441"
        '
        'DataGridViewTextBoxColumn442
        '
        Me.DataGridViewTextBoxColumn442.DataPropertyName = "BetragSkto1"
        Me.DataGridViewTextBoxColumn442.HeaderText = "BetragSkto1"
        Me.DataGridViewTextBoxColumn442.Name = "DataGridViewTextBoxColumn442"
        '
        'DataGridViewTextBoxColumn443
        '
        Me.DataGridViewTextBoxColumn443.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn443.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn443.Name = "DataGridViewTextBoxColumn443"
        '
        'DataGridViewTextBoxColumn444
        '
        Me.DataGridViewTextBoxColumn444.DataPropertyName = "DatumSkto2"
        Me.DataGridViewTextBoxColumn444.HeaderText = "DatumSkto2"
        Me.DataGridViewTextBoxColumn444.Name = "DataGridViewTextBoxColumn444"
        '
        'DataGridViewTextBoxColumn445
        '
        Me.DataGridViewTextBoxColumn445.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn445.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn445.Name = "DataGridViewTextBoxColumn445"
        '
        'DataGridViewTextBoxColumn446
        '
        Me.DataGridViewTextBoxColumn446.DataPropertyName = "BetragSkto2"
        Me.DataGridViewTextBoxColumn446.HeaderText = "BetragSkto2"
        Me.DataGridViewTextBoxColumn446.Name = "DataGridViewTextBoxColumn446"
        '
        'DataGridViewTextBoxColumn447
        '
        Me.DataGridViewTextBoxColumn447.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn447.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn447.Name = "DataGridViewTextBoxColumn447"
        '
        'DataGridViewTextBoxColumn448
        '
        Me.DataGridViewTextBoxColumn448.DataPropertyName = "DatumFT"
        Me.DataGridViewTextBoxColumn448.HeaderText = "DatumFT"
        Me.DataGridViewTextBoxColumn448.Name = "DataGridViewTextBoxColumn448"
        '
        'DataGridViewTextBoxColumn449
        '
        Me.DataGridViewTextBoxColumn449.DataPropertyName = "BetragFT"
        Me.DataGridViewTextBoxColumn449.HeaderText = "BetragFT"
        Me.DataGridViewTextBoxColumn449.Name = "DataGridViewTextBoxColumn449"
        '
        'DataGridViewTextBoxColumn450
        '
        Me.DataGridViewTextBoxColumn450.DataPropertyName = "Mahnstufe"
        Me.DataGridViewTextBoxColumn450.HeaderText = "Mahnstufe"
        Me.DataGridViewTextBoxColumn450.Name = "DataGridViewTextBoxColumn450"
        '
        'DataGridViewTextBoxColumn451
        '
        Me.DataGridViewTextBoxColumn451.DataPropertyName = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn451.HeaderText = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn451.Name = "DataGridViewTextBoxColumn451"
        '
        'DataGridViewTextBoxColumn452
        '
        Me.DataGridViewTextBoxColumn452.DataPropertyName = "BetragOffen"
        Me.DataGridViewTextBoxColumn452.HeaderText = "BetragOffen"
        Me.DataGridViewTextBoxColumn452.Name = "DataGridViewTextBoxColumn452"
        '
        'DataGridViewTextBoxColumn453
        '
        Me.DataGridViewTextBoxColumn453.DataPropertyName = "gewSkonti"
        Me.DataGridViewTextBoxColumn453.HeaderText = "gewSkonti"
        Me.DataGridViewTextBoxColumn453.Name = "DataGridViewTextBoxColumn453"
        '
        'DataGridViewCheckBoxColumn49
        '
        Me.DataGridViewCheckBoxColumn49.DataPropertyName = "erledigt"
        Me.DataGridViewCheckBoxColumn49.HeaderText = "erledigt"
        Me.DataGridViewCheckBoxColumn49.Name = "DataGridViewCheckBoxColumn49"
        '
        'DataGridViewCheckBoxColumn50
        '
        Me.DataGridViewCheckBoxColumn50.DataPropertyName = "bebucht"
        Me.DataGridViewCheckBoxColumn50.HeaderText = "bebucht"
        Me.DataGridViewCheckBoxColumn50.Name = "DataGridViewCheckBoxColumn50"
        '
        'DataGridViewTextBoxColumn454
        '
        Me.DataGridViewTextBoxColumn454.DataPropertyName = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn454.HeaderText = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn454.Name = "DataGridViewTextBoxColumn454"
        '
        'DataGridViewTextBoxColumn455
        '
        Me.DataGridViewTextBoxColumn455.DataPropertyName = "Zahldatum"
        Me.DataGridViewTextBoxColumn455.HeaderText = "Zahldatum"
        Me.DataGridViewTextBoxColumn455.Name = "DataGridViewTextBoxColumn455"
        '
        'DataGridViewTextBoxColumn456
        '
        Me.DataGridViewTextBoxColumn456.DataPropertyName = "Zahlart"
        Me.DataGridViewTextBoxColumn456.HeaderText = "Zahlart"
        Me.DataGridViewTextBoxColumn456.Name = "DataGridViewTextBoxColumn456"
        '
        'DataGridViewTextBoxColumn457
        '
        Me.DataGridViewTextBoxColumn457.DataPropertyName = "Bank"
        Me.DataGridViewTextBoxColumn457.HeaderText = "Bank"
        Me.DataGridViewTextBoxColumn457.Name = "DataGridViewTextBoxColumn457"
        '
        'DataGridViewTextBoxColumn458
        '
        Me.DataGridViewTextBoxColumn458.DataPropertyName = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn458.HeaderText = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn458.Name = "DataGridViewTextBoxColumn458"
        '
        'DataGridViewTextBoxColumn459
        '
        Me.DataGridViewTextBoxColumn459.DataPropertyName = "BuText"
        Me.DataGridViewTextBoxColumn459.HeaderText = "BuText"
        Me.DataGridViewTextBoxColumn459.Name = "DataGridViewTextBoxColumn459"
        '
        'DataGridViewTextBoxColumn460
        '
        Me.DataGridViewTextBoxColumn460.DataPropertyName = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn460.HeaderText = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn460.Name = "DataGridViewTextBoxColumn460"
        '
        'DataGridViewTextBoxColumn461
        '
        Me.DataGridViewTextBoxColumn461.DataPropertyName = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn461.HeaderText = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn461.Name = "DataGridViewTextBoxColumn461"
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage30.Controls.Add(Me.DataGridView7)
        Me.TabPage30.Location = New System.Drawing.Point(4, 24)
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage30.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage30.TabIndex = 20
        Me.TabPage30.Text = "MEinheiten"
        '
        'DataGridView7
        '
        DataGridViewCellStyle76.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView7.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle76
        Me.DataGridView7.AutoGenerateColumns = False
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn462, Me.DataGridViewTextBoxColumn463, Me.DataGridViewTextBoxColumn464})
        Me.DataGridView7.DataSource = Me.MEinheitenBindingSource
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle77.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView7.DefaultCellStyle = DataGridViewCellStyle77
        Me.DataGridView7.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView7.TabIndex = 36
        '
        'DataGridViewTextBoxColumn462
        '
        Me.DataGridViewTextBoxColumn462.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn462.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn462.Name = "DataGridViewTextBoxColumn462"
        '
        'DataGridViewTextBoxColumn463
        '
        Me.DataGridViewTextBoxColumn463.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn463.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn463.Name = "DataGridViewTextBoxColumn463"
        '
        'DataGridViewTextBoxColumn464
        '
        Me.DataGridViewTextBoxColumn464.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn464.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn464.Name = "DataGridViewTextBoxColumn464"
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage31.Controls.Add(Me.DataGridView8)
        Me.TabPage31.Location = New System.Drawing.Point(4, 24)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage31.TabIndex = 21
        Me.TabPage31.Text = "Netlocks"
        '
        'DataGridView8
        '
        DataGridViewCellStyle78.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView8.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle78
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn465, Me.DataGridViewTextBoxColumn466, Me.DataGridViewTextBoxColumn467, Me.DataGridViewTextBoxColumn468})
        Me.DataGridView8.DataSource = Me.NetLocksBindingSource
        DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle79.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle79.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle79.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle79.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle79.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView8.DefaultCellStyle = DataGridViewCellStyle79
        Me.DataGridView8.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView8.TabIndex = 37
        '
        'DataGridViewTextBoxColumn465
        '
        Me.DataGridViewTextBoxColumn465.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn465.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn465.Name = "DataGridViewTextBoxColumn465"
        '
        'DataGridViewTextBoxColumn466
        '
        Me.DataGridViewTextBoxColumn466.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn466.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn466.Name = "DataGridViewTextBoxColumn466"
        '
        'DataGridViewTextBoxColumn467
        '
        Me.DataGridViewTextBoxColumn467.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn467.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn467.Name = "DataGridViewTextBoxColumn467"
        '
        'DataGridViewTextBoxColumn468
        '
        Me.DataGridViewTextBoxColumn468.DataPropertyName = "LockPC"
        Me.DataGridViewTextBoxColumn468.HeaderText = "LockPC"
        Me.DataGridViewTextBoxColumn468.Name = "DataGridViewTextBoxColumn468"
        '
        'TabPage32
        '
        Me.TabPage32.Controls.Add(Me.DataGridView9)
        Me.TabPage32.Location = New System.Drawing.Point(4, 24)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage32.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage32.TabIndex = 22
        Me.TabPage32.Text = "PrintConfig"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'DataGridView9
        '
        DataGridViewCellStyle80.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView9.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle80
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn469, Me.DataGridViewTextBoxColumn470, Me.DataGridViewTextBoxColumn471, Me.DataGridViewTextBoxColumn472, Me.DataGridViewTextBoxColumn473, Me.DataGridViewTextBoxColumn474, Me.DataGridViewTextBoxColumn475, Me.DataGridViewCheckBoxColumn51})
        Me.DataGridView9.DataSource = Me.PrintConfigBindingSource
        DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle81.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle81.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle81.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle81.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle81.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView9.DefaultCellStyle = DataGridViewCellStyle81
        Me.DataGridView9.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView9.TabIndex = 38
        '
        'DataGridViewTextBoxColumn469
        '
        Me.DataGridViewTextBoxColumn469.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn469.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn469.Name = "DataGridViewTextBoxColumn469"
        '
        'DataGridViewTextBoxColumn470
        '
        Me.DataGridViewTextBoxColumn470.DataPropertyName = "PC"
        Me.DataGridViewTextBoxColumn470.HeaderText = "PC"
        Me.DataGridViewTextBoxColumn470.Name = "DataGridViewTextBoxColumn470"
        '
        'DataGridViewTextBoxColumn471
        '
        Me.DataGridViewTextBoxColumn471.DataPropertyName = "VorgangsArt"
        Me.DataGridViewTextBoxColumn471.HeaderText = "VorgangsArt"
        Me.DataGridViewTextBoxColumn471.Name = "DataGridViewTextBoxColumn471"
        '
        'DataGridViewTextBoxColumn472
        '
        Me.DataGridViewTextBoxColumn472.DataPropertyName = "Anzahl1"
        Me.DataGridViewTextBoxColumn472.HeaderText = "Anzahl1"
        Me.DataGridViewTextBoxColumn472.Name = "DataGridViewTextBoxColumn472"
        '
        'DataGridViewTextBoxColumn473
        '
        Me.DataGridViewTextBoxColumn473.DataPropertyName = "DruckerOriginal"
        Me.DataGridViewTextBoxColumn473.HeaderText = "DruckerOriginal"
        Me.DataGridViewTextBoxColumn473.Name = "DataGridViewTextBoxColumn473"
        '
        'DataGridViewTextBoxColumn474
        '
        Me.DataGridViewTextBoxColumn474.DataPropertyName = "Anzahl2"
        Me.DataGridViewTextBoxColumn474.HeaderText = "Anzahl2"
        Me.DataGridViewTextBoxColumn474.Name = "DataGridViewTextBoxColumn474"
        '
        'DataGridViewTextBoxColumn475
        '
        Me.DataGridViewTextBoxColumn475.DataPropertyName = "DruckerKopie"
        Me.DataGridViewTextBoxColumn475.HeaderText = "DruckerKopie"
        Me.DataGridViewTextBoxColumn475.Name = "DataGridViewTextBoxColumn475"
        '
        'DataGridViewCheckBoxColumn51
        '
        Me.DataGridViewCheckBoxColumn51.DataPropertyName = "mitVorschau"
        Me.DataGridViewCheckBoxColumn51.HeaderText = "mitVorschau"
        Me.DataGridViewCheckBoxColumn51.Name = "DataGridViewCheckBoxColumn51"
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage33.Controls.Add(Me.DataGridView10)
        Me.TabPage33.Location = New System.Drawing.Point(4, 24)
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage33.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage33.TabIndex = 23
        Me.TabPage33.Text = "SperrKZ"
        '
        'DataGridView10
        '
        DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView10.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle82
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn476, Me.DataGridViewTextBoxColumn477, Me.DataGridViewTextBoxColumn478, Me.DataGridViewCheckBoxColumn52})
        Me.DataGridView10.DataSource = Me.SperrKZBindingSource
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle83.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView10.DefaultCellStyle = DataGridViewCellStyle83
        Me.DataGridView10.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView10.TabIndex = 39
        '
        'DataGridViewTextBoxColumn476
        '
        Me.DataGridViewTextBoxColumn476.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn476.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn476.Name = "DataGridViewTextBoxColumn476"
        '
        'DataGridViewTextBoxColumn477
        '
        Me.DataGridViewTextBoxColumn477.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn477.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn477.Name = "DataGridViewTextBoxColumn477"
        '
        'DataGridViewTextBoxColumn478
        '
        Me.DataGridViewTextBoxColumn478.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn478.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn478.Name = "DataGridViewTextBoxColumn478"
        '
        'DataGridViewCheckBoxColumn52
        '
        Me.DataGridViewCheckBoxColumn52.DataPropertyName = "Sperre"
        Me.DataGridViewCheckBoxColumn52.HeaderText = "Sperre"
        Me.DataGridViewCheckBoxColumn52.Name = "DataGridViewCheckBoxColumn52"
        '
        'TabPage34
        '
        Me.TabPage34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage34.Controls.Add(Me.DataGridView11)
        Me.TabPage34.Location = New System.Drawing.Point(4, 24)
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage34.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage34.TabIndex = 24
        Me.TabPage34.Text = "Steuersätze"
        '
        'DataGridView11
        '
        DataGridViewCellStyle84.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle84
        Me.DataGridView11.AutoGenerateColumns = False
        Me.DataGridView11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn479, Me.DataGridViewTextBoxColumn480, Me.DataGridViewTextBoxColumn481, Me.DataGridViewTextBoxColumn482})
        Me.DataGridView11.DataSource = Me.SteuerSaetzeBindingSource
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle85.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView11.DefaultCellStyle = DataGridViewCellStyle85
        Me.DataGridView11.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView11.Name = "DataGridView11"
        Me.DataGridView11.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView11.TabIndex = 40
        '
        'DataGridViewTextBoxColumn479
        '
        Me.DataGridViewTextBoxColumn479.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn479.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn479.Name = "DataGridViewTextBoxColumn479"
        '
        'DataGridViewTextBoxColumn480
        '
        Me.DataGridViewTextBoxColumn480.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn480.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn480.Name = "DataGridViewTextBoxColumn480"
        '
        'DataGridViewTextBoxColumn481
        '
        Me.DataGridViewTextBoxColumn481.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn481.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn481.Name = "DataGridViewTextBoxColumn481"
        '
        'DataGridViewTextBoxColumn482
        '
        Me.DataGridViewTextBoxColumn482.DataPropertyName = "StSatz"
        Me.DataGridViewTextBoxColumn482.HeaderText = "StSatz"
        Me.DataGridViewTextBoxColumn482.Name = "DataGridViewTextBoxColumn482"
        '
        'TabPage35
        '
        Me.TabPage35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage35.Controls.Add(Me.DataGridView12)
        Me.TabPage35.Location = New System.Drawing.Point(4, 24)
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage35.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage35.TabIndex = 25
        Me.TabPage35.Text = "Textbausteine"
        '
        'DataGridView12
        '
        DataGridViewCellStyle86.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle86
        Me.DataGridView12.AutoGenerateColumns = False
        Me.DataGridView12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn483, Me.DataGridViewTextBoxColumn484, Me.DataGridViewCheckBoxColumn53, Me.DataGridViewCheckBoxColumn54, Me.DataGridViewCheckBoxColumn55, Me.DataGridViewTextBoxColumn485, Me.DataGridViewTextBoxColumn486, Me.DataGridViewTextBoxColumn487, Me.DataGridViewTextBoxColumn488})
        Me.DataGridView12.DataSource = Me.TextbausteineBindingSource
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView12.DefaultCellStyle = DataGridViewCellStyle87
        Me.DataGridView12.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView12.Name = "DataGridView12"
        Me.DataGridView12.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView12.TabIndex = 41
        '
        'DataGridViewTextBoxColumn483
        '
        Me.DataGridViewTextBoxColumn483.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn483.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn483.Name = "DataGridViewTextBoxColumn483"
        '
        'DataGridViewTextBoxColumn484
        '
        Me.DataGridViewTextBoxColumn484.DataPropertyName = "Schriftart"
        Me.DataGridViewTextBoxColumn484.HeaderText = "Schriftart"
        Me.DataGridViewTextBoxColumn484.Name = "DataGridViewTextBoxColumn484"
        '
        'DataGridViewCheckBoxColumn53
        '
        Me.DataGridViewCheckBoxColumn53.DataPropertyName = "SchriftstilFett"
        Me.DataGridViewCheckBoxColumn53.HeaderText = "SchriftstilFett"
        Me.DataGridViewCheckBoxColumn53.Name = "DataGridViewCheckBoxColumn53"
        '
        'DataGridViewCheckBoxColumn54
        '
        Me.DataGridViewCheckBoxColumn54.DataPropertyName = "SchriftstilKursiv"
        Me.DataGridViewCheckBoxColumn54.HeaderText = "SchriftstilKursiv"
        Me.DataGridViewCheckBoxColumn54.Name = "DataGridViewCheckBoxColumn54"
        '
        'DataGridViewCheckBoxColumn55
        '
        Me.DataGridViewCheckBoxColumn55.DataPropertyName = "Unterstrichen"
        Me.DataGridViewCheckBoxColumn55.HeaderText = "Unterstrichen"
        Me.DataGridViewCheckBoxColumn55.Name = "DataGridViewCheckBoxColumn55"
        '
        'DataGridViewTextBoxColumn485
        '
        Me.DataGridViewTextBoxColumn485.DataPropertyName = "Schriftgrösse"
        Me.DataGridViewTextBoxColumn485.HeaderText = "Schriftgrösse"
        Me.DataGridViewTextBoxColumn485.Name = "DataGridViewTextBoxColumn485"
        '
        'DataGridViewTextBoxColumn486
        '
        Me.DataGridViewTextBoxColumn486.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn486.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn486.Name = "DataGridViewTextBoxColumn486"
        '
        'DataGridViewTextBoxColumn487
        '
        Me.DataGridViewTextBoxColumn487.DataPropertyName = "Farbe"
        Me.DataGridViewTextBoxColumn487.HeaderText = "Farbe"
        Me.DataGridViewTextBoxColumn487.Name = "DataGridViewTextBoxColumn487"
        '
        'DataGridViewTextBoxColumn488
        '
        Me.DataGridViewTextBoxColumn488.DataPropertyName = "Bezeichnung"
        Me.DataGridViewTextBoxColumn488.HeaderText = "Bezeichnung"
        Me.DataGridViewTextBoxColumn488.Name = "DataGridViewTextBoxColumn488"
        '
        'TabPage36
        '
        Me.TabPage36.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage36.Controls.Add(Me.DataGridView13)
        Me.TabPage36.Location = New System.Drawing.Point(4, 24)
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage36.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage36.TabIndex = 26
        Me.TabPage36.Text = "Firma"
        '
        'DataGridView13
        '
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle88
        Me.DataGridView13.AutoGenerateColumns = False
        Me.DataGridView13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn489, Me.DataGridViewTextBoxColumn490, Me.DataGridViewTextBoxColumn491, Me.DataGridViewTextBoxColumn492, Me.DataGridViewTextBoxColumn493, Me.DataGridViewTextBoxColumn494, Me.DataGridViewTextBoxColumn495, Me.DataGridViewTextBoxColumn496, Me.DataGridViewTextBoxColumn497, Me.DataGridViewTextBoxColumn498, Me.DataGridViewTextBoxColumn499, Me.DataGridViewTextBoxColumn500, Me.DataGridViewTextBoxColumn501, Me.DataGridViewTextBoxColumn502, Me.DataGridViewTextBoxColumn503, Me.DataGridViewCheckBoxColumn56, Me.DataGridViewTextBoxColumn504, Me.DataGridViewTextBoxColumn505, Me.DataGridViewTextBoxColumn506, Me.DataGridViewTextBoxColumn507, Me.DataGridViewTextBoxColumn508, Me.DataGridViewTextBoxColumn509, Me.DataGridViewTextBoxColumn510, Me.DataGridViewCheckBoxColumn57, Me.DataGridViewTextBoxColumn511, Me.DataGridViewTextBoxColumn512, Me.DataGridViewTextBoxColumn513, Me.DataGridViewTextBoxColumn514, Me.DataGridViewTextBoxColumn515, Me.DataGridViewTextBoxColumn516, Me.DataGridViewTextBoxColumn517, Me.DataGridViewTextBoxColumn518})
        Me.DataGridView13.DataSource = Me.FirmaBindingSource
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView13.DefaultCellStyle = DataGridViewCellStyle89
        Me.DataGridView13.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView13.Name = "DataGridView13"
        Me.DataGridView13.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView13.TabIndex = 30
        '
        'DataGridViewTextBoxColumn489
        '
        Me.DataGridViewTextBoxColumn489.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn489.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn489.Name = "DataGridViewTextBoxColumn489"
        '
        'DataGridViewTextBoxColumn490
        '
        Me.DataGridViewTextBoxColumn490.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn490.HeaderText = "Mandant"
        Me.DataGridViewTextBoxColumn490.Name = "DataGridViewTextBoxColumn490"
        '
        'DataGridViewTextBoxColumn491
        '
        Me.DataGridViewTextBoxColumn491.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn491.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn491.Name = "DataGridViewTextBoxColumn491"
        '
        'DataGridViewTextBoxColumn492
        '
        Me.DataGridViewTextBoxColumn492.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn492.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn492.Name = "DataGridViewTextBoxColumn492"
        '
        'DataGridViewTextBoxColumn493
        '
        Me.DataGridViewTextBoxColumn493.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn493.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn493.Name = "DataGridViewTextBoxColumn493"
        '
        'DataGridViewTextBoxColumn494
        '
        Me.DataGridViewTextBoxColumn494.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn494.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn494.Name = "DataGridViewTextBoxColumn494"
        '
        'DataGridViewTextBoxColumn495
        '
        Me.DataGridViewTextBoxColumn495.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn495.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn495.Name = "DataGridViewTextBoxColumn495"
        '
        'DataGridViewTextBoxColumn496
        '
        Me.DataGridViewTextBoxColumn496.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn496.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn496.Name = "DataGridViewTextBoxColumn496"
        '
        'DataGridViewTextBoxColumn497
        '
        Me.DataGridViewTextBoxColumn497.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn497.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn497.Name = "DataGridViewTextBoxColumn497"
        '
        'DataGridViewTextBoxColumn498
        '
        Me.DataGridViewTextBoxColumn498.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn498.HeaderText = "Telefon1"
        Me.DataGridViewTextBoxColumn498.Name = "DataGridViewTextBoxColumn498"
        '
        'DataGridViewTextBoxColumn499
        '
        Me.DataGridViewTextBoxColumn499.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn499.HeaderText = "Telefon2"
        Me.DataGridViewTextBoxColumn499.Name = "DataGridViewTextBoxColumn499"
        '
        'DataGridViewTextBoxColumn500
        '
        Me.DataGridViewTextBoxColumn500.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn500.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn500.Name = "DataGridViewTextBoxColumn500"
        '
        'DataGridViewTextBoxColumn501
        '
        Me.DataGridViewTextBoxColumn501.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn501.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn501.Name = "DataGridViewTextBoxColumn501"
        '
        'DataGridViewTextBoxColumn502
        '
        Me.DataGridViewTextBoxColumn502.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn502.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn502.Name = "DataGridViewTextBoxColumn502"
        '
        'DataGridViewTextBoxColumn503
        '
        Me.DataGridViewTextBoxColumn503.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn503.HeaderText = "UstID"
        Me.DataGridViewTextBoxColumn503.Name = "DataGridViewTextBoxColumn503"
        '
        'DataGridViewCheckBoxColumn56
        '
        Me.DataGridViewCheckBoxColumn56.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn56.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn56.Name = "DataGridViewCheckBoxColumn56"
        '
        'DataGridViewTextBoxColumn504
        '
        Me.DataGridViewTextBoxColumn504.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn504.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn504.Name = "DataGridViewTextBoxColumn504"
        '
        'DataGridViewTextBoxColumn505
        '
        Me.DataGridViewTextBoxColumn505.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn505.HeaderText = "nächsteRNr"
        Me.DataGridViewTextBoxColumn505.Name = "DataGridViewTextBoxColumn505"
        '
        'DataGridViewTextBoxColumn506
        '
        Me.DataGridViewTextBoxColumn506.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn506.HeaderText = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn506.Name = "DataGridViewTextBoxColumn506"
        '
        'DataGridViewTextBoxColumn507
        '
        Me.DataGridViewTextBoxColumn507.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn507.HeaderText = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn507.Name = "DataGridViewTextBoxColumn507"
        '
        'DataGridViewTextBoxColumn508
        '
        Me.DataGridViewTextBoxColumn508.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn508.HeaderText = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn508.Name = "DataGridViewTextBoxColumn508"
        '
        'DataGridViewTextBoxColumn509
        '
        Me.DataGridViewTextBoxColumn509.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn509.HeaderText = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn509.Name = "DataGridViewTextBoxColumn509"
        '
        'DataGridViewTextBoxColumn510
        '
        Me.DataGridViewTextBoxColumn510.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn510.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn510.Name = "DataGridViewTextBoxColumn510"
        '
        'DataGridViewCheckBoxColumn57
        '
        Me.DataGridViewCheckBoxColumn57.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn57.HeaderText = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn57.Name = "DataGridViewCheckBoxColumn57"
        '
        'DataGridViewTextBoxColumn511
        '
        Me.DataGridViewTextBoxColumn511.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn511.HeaderText = "Bemerkungen"
        Me.DataGridViewTextBoxColumn511.Name = "DataGridViewTextBoxColumn511"
        '
        'DataGridViewTextBoxColumn512
        '
        Me.DataGridViewTextBoxColumn512.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn512.HeaderText = "Währung"
        Me.DataGridViewTextBoxColumn512.Name = "DataGridViewTextBoxColumn512"
        '
        'DataGridViewTextBoxColumn513
        '
        Me.DataGridViewTextBoxColumn513.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn513.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn513.Name = "DataGridViewTextBoxColumn513"
        '
        'DataGridViewTextBoxColumn514
        '
        Me.DataGridViewTextBoxColumn514.DataPropertyName = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn514.HeaderText = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn514.Name = "DataGridViewTextBoxColumn514"
        '
        'DataGridViewTextBoxColumn515
        '
        Me.DataGridViewTextBoxColumn515.DataPropertyName = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn515.HeaderText = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn515.Name = "DataGridViewTextBoxColumn515"
        '
        'DataGridViewTextBoxColumn516
        '
        Me.DataGridViewTextBoxColumn516.DataPropertyName = "Formularpfad"
        Me.DataGridViewTextBoxColumn516.HeaderText = "Formularpfad"
        Me.DataGridViewTextBoxColumn516.Name = "DataGridViewTextBoxColumn516"
        '
        'DataGridViewTextBoxColumn517
        '
        Me.DataGridViewTextBoxColumn517.DataPropertyName = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn517.HeaderText = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn517.Name = "DataGridViewTextBoxColumn517"
        '
        'DataGridViewTextBoxColumn518
        '
        Me.DataGridViewTextBoxColumn518.DataPropertyName = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn518.HeaderText = "VorgangsArchivpfad"
        Me.DataGridViewTextBoxColumn518.Name = "DataGridViewTextBoxColumn518"
        '
        'TabPage37
        '
        Me.TabPage37.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage37.Controls.Add(Me.DataGridView14)
        Me.TabPage37.Location = New System.Drawing.Point(4, 24)
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage37.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage37.TabIndex = 27
        Me.TabPage37.Text = "Historie"
        '
        'DataGridView14
        '
        DataGridViewCellStyle90.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView14.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle90
        Me.DataGridView14.AutoGenerateColumns = False
        Me.DataGridView14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn519, Me.DataGridViewTextBoxColumn520, Me.DataGridViewTextBoxColumn521, Me.DataGridViewTextBoxColumn522, Me.DataGridViewTextBoxColumn523, Me.DataGridViewTextBoxColumn524, Me.DataGridViewTextBoxColumn525, Me.DataGridViewTextBoxColumn526, Me.DataGridViewTextBoxColumn527, Me.DataGridViewTextBoxColumn528, Me.DataGridViewTextBoxColumn529, Me.DataGridViewTextBoxColumn530, Me.DataGridViewTextBoxColumn531, Me.DataGridViewTextBoxColumn532, Me.DataGridViewTextBoxColumn533, Me.DataGridViewTextBoxColumn534, Me.DataGridViewTextBoxColumn535, Me.DataGridViewTextBoxColumn536, Me.DataGridViewTextBoxColumn537, Me.DataGridViewTextBoxColumn538, Me.DataGridViewTextBoxColumn539, Me.DataGridViewTextBoxColumn540, Me.DataGridViewTextBoxColumn541, Me.DataGridViewTextBoxColumn542, Me.DataGridViewTextBoxColumn543, Me.DataGridViewTextBoxColumn544, Me.DataGridViewTextBoxColumn545, Me.DataGridViewTextBoxColumn546})
        Me.DataGridView14.DataSource = Me.HistorieBindingSource
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView14.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridView14.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView14.Name = "DataGridView14"
        Me.DataGridView14.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView14.TabIndex = 31
        '
        'DataGridViewTextBoxColumn519
        '
        Me.DataGridViewTextBoxColumn519.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn519.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn519.Name = "DataGridViewTextBoxColumn519"
        '
        'DataGridViewTextBoxColumn520
        '
        Me.DataGridViewTextBoxColumn520.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn520.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn520.Name = "DataGridViewTextBoxColumn520"
        '
        'DataGridViewTextBoxColumn521
        '
        Me.DataGridViewTextBoxColumn521.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn521.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn521.Name = "DataGridViewTextBoxColumn521"
        '
        'DataGridViewTextBoxColumn522
        '
        Me.DataGridViewTextBoxColumn522.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn522.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn522.Name = "DataGridViewTextBoxColumn522"
        '
        'DataGridViewTextBoxColumn523
        '
        Me.DataGridViewTextBoxColumn523.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn523.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn523.Name = "DataGridViewTextBoxColumn523"
        '
        'DataGridViewTextBoxColumn524
        '
        Me.DataGridViewTextBoxColumn524.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn524.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn524.Name = "DataGridViewTextBoxColumn524"
        '
        'DataGridViewTextBoxColumn525
        '
        Me.DataGridViewTextBoxColumn525.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn525.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn525.Name = "DataGridViewTextBoxColumn525"
        '
        'DataGridViewTextBoxColumn526
        '
        Me.DataGridViewTextBoxColumn526.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn526.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn526.Name = "DataGridViewTextBoxColumn526"
        '
        'DataGridViewTextBoxColumn527
        '
        Me.DataGridViewTextBoxColumn527.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn527.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn527.Name = "DataGridViewTextBoxColumn527"
        '
        'DataGridViewTextBoxColumn528
        '
        Me.DataGridViewTextBoxColumn528.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn528.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn528.Name = "DataGridViewTextBoxColumn528"
        '
        'DataGridViewTextBoxColumn529
        '
        Me.DataGridViewTextBoxColumn529.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn529.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn529.Name = "DataGridViewTextBoxColumn529"
        '
        'DataGridViewTextBoxColumn530
        '
        Me.DataGridViewTextBoxColumn530.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn530.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn530.Name = "DataGridViewTextBoxColumn530"
        '
        'DataGridViewTextBoxColumn531
        '
        Me.DataGridViewTextBoxColumn531.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn531.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn531.Name = "DataGridViewTextBoxColumn531"
        '
        'DataGridViewTextBoxColumn532
        '
        Me.DataGridViewTextBoxColumn532.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn532.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn532.Name = "DataGridViewTextBoxColumn532"
        '
        'DataGridViewTextBoxColumn533
        '
        Me.DataGridViewTextBoxColumn533.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn533.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn533.Name = "DataGridViewTextBoxColumn533"
        '
        'DataGridViewTextBoxColumn534
        '
        Me.DataGridViewTextBoxColumn534.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn534.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn534.Name = "DataGridViewTextBoxColumn534"
        '
        'DataGridViewTextBoxColumn535
        '
        Me.DataGridViewTextBoxColumn535.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn535.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn535.Name = "DataGridViewTextBoxColumn535"
        '
        'DataGridViewTextBoxColumn536
        '
        Me.DataGridViewTextBoxColumn536.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn536.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn536.Name = "DataGridViewTextBoxColumn536"
        '
        'DataGridViewTextBoxColumn537
        '
        Me.DataGridViewTextBoxColumn537.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn537.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn537.Name = "DataGridViewTextBoxColumn537"
        '
        'DataGridViewTextBoxColumn538
        '
        Me.DataGridViewTextBoxColumn538.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn538.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn538.Name = "DataGridViewTextBoxColumn538"
        '
        'DataGridViewTextBoxColumn539
        '
        Me.DataGridViewTextBoxColumn539.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn539.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn539.Name = "DataGridViewTextBoxColumn539"
        '
        'DataGridViewTextBoxColumn540
        '
        Me.DataGridViewTextBoxColumn540.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn540.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn540.Name = "DataGridViewTextBoxColumn540"
        '
        'DataGridViewTextBoxColumn541
        '
        Me.DataGridViewTextBoxColumn541.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn541.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn541.Name = "DataGridViewTextBoxColumn541"
        '
        'DataGridViewTextBoxColumn542
        '
        Me.DataGridViewTextBoxColumn542.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn542.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn542.Name = "DataGridViewTextBoxColumn542"
        '
        'DataGridViewTextBoxColumn543
        '
        Me.DataGridViewTextBoxColumn543.DataPropertyName = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn543.HeaderText = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn543.Name = "DataGridViewTextBoxColumn543"
        '
        'DataGridViewTextBoxColumn544
        '
        Me.DataGridViewTextBoxColumn544.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn544.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn544.Name = "DataGridViewTextBoxColumn544"
        '
        'DataGridViewTextBoxColumn545
        '
        Me.DataGridViewTextBoxColumn545.DataPropertyName = "PositionsIndex"
        Me.DataGridViewTextBoxColumn545.HeaderText = "PositionsIndex"
        Me.DataGridViewTextBoxColumn545.Name = "DataGridViewTextBoxColumn545"
        '
        'DataGridViewTextBoxColumn546
        '
        Me.DataGridViewTextBoxColumn546.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn546.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn546.Name = "DataGridViewTextBoxColumn546"
        '
        'TabPage38
        '
        Me.TabPage38.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage38.Controls.Add(Me.DataGridView15)
    End Sub


End Class
