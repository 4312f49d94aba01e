Partial Class Support
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn344.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn345.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn346.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn347.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn348.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        '
        'DataGridViewTextBoxColumn349
        '
        Me.DataGridViewTextBoxColumn349.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn349.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn349.Name = "DataGridViewTextBoxColumn349"
        '
        'VorgTempBindingSource
        '
        Me.VorgTempBindingSource.DataMember = "VorgTemp"
        Me.VorgTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlartenDataGridView
        '
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZahlartenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle61
        Me.ZahlartenDataGridView.AutoGenerateColumns = False
        Me.ZahlartenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZahlartenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn350, Me.DataGridViewTextBoxColumn351})
        Me.ZahlartenDataGridView.DataSource = Me.ZahlartenBindingSource
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ZahlartenDataGridView.DefaultCellStyle = DataGridViewCellStyle62
        Me.ZahlartenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ZahlartenDataGridView.Name = "ZahlartenDataGridView"
        Me.ZahlartenDataGridView.Size = New System.Drawing.Size(1176, 301)
        Me.ZahlartenDataGridView.TabIndex = 45
        '
        'DataGridViewTextBoxColumn350
        '
        Me.DataGridViewTextBoxColumn350.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn350.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn350.Name = "DataGridViewTextBoxColumn350"
        '
        'DataGridViewTextBoxColumn351
        '
        Me.DataGridViewTextBoxColumn351.DataPropertyName = "Zahlart"
        Me.DataGridViewTextBoxColumn351.HeaderText = "Zahlart"
        Me.DataGridViewTextBoxColumn351.Name = "DataGridViewTextBoxColumn351"
        '
        'ZahlartenBindingSource
        '
        Me.ZahlartenBindingSource.DataMember = "Zahlarten"
        Me.ZahlartenBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlungsbedingungenDataGridView
        '
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ZahlungsbedingungenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle63
        Me.ZahlungsbedingungenDataGridView.AutoGenerateColumns = False
        Me.ZahlungsbedingungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZahlungsbedingungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn352, Me.DataGridViewTextBoxColumn353, Me.DataGridViewTextBoxColumn354, Me.DataGridViewTextBoxColumn355, Me.DataGridViewTextBoxColumn356, Me.DataGridViewTextBoxColumn357, Me.DataGridViewTextBoxColumn358, Me.DataGridViewTextBoxColumn359, Me.DataGridViewTextBoxColumn360})
        Me.ZahlungsbedingungenDataGridView.DataSource = Me.ZahlungsbedingungenBindingSource
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ZahlungsbedingungenDataGridView.DefaultCellStyle = DataGridViewCellStyle64
        Me.ZahlungsbedingungenDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.ZahlungsbedingungenDataGridView.Name = "ZahlungsbedingungenDataGridView"
        Me.ZahlungsbedingungenDataGridView.Size = New System.Drawing.Size(1176, 304)
        Me.ZahlungsbedingungenDataGridView.TabIndex = 46
        '
        'DataGridViewTextBoxColumn352
        '
        Me.DataGridViewTextBoxColumn352.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn352.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn352.Name = "DataGridViewTextBoxColumn352"
        '
        'DataGridViewTextBoxColumn353
        '
        Me.DataGridViewTextBoxColumn353.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn353.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn353.Name = "DataGridViewTextBoxColumn353"
        '
        'DataGridViewTextBoxColumn354
        '
        Me.DataGridViewTextBoxColumn354.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn354.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn354.Name = "DataGridViewTextBoxColumn354"
        '
        'DataGridViewTextBoxColumn355
        '
        Me.DataGridViewTextBoxColumn355.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn355.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn355.Name = "DataGridViewTextBoxColumn355"
        '
        'DataGridViewTextBoxColumn356
        '
        Me.DataGridViewTextBoxColumn356.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn356.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn356.Name = "DataGridViewTextBoxColumn356"
        '
        'DataGridViewTextBoxColumn357
        '
        Me.DataGridViewTextBoxColumn357.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn357.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn357.Name = "DataGridViewTextBoxColumn357"
        '
        'DataGridViewTextBoxColumn358
        '
        Me.DataGridViewTextBoxColumn358.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn358.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn358.Name = "DataGridViewTextBoxColumn358"
        '
        'DataGridViewTextBoxColumn359
        '
        Me.DataGridViewTextBoxColumn359.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn359.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn359.Name = "DataGridViewTextBoxColumn359"
        '
        'DataGridViewTextBoxColumn360
        '
        Me.DataGridViewTextBoxColumn360.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn360.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn360.Name = "DataGridViewTextBoxColumn360"
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Controls.Add(Me.TabPage16)
        Me.TabControl1.Controls.Add(Me.TabPage17)
        Me.TabControl1.Controls.Add(Me.TabPage18)
        Me.TabControl1.Controls.Add(Me.TabPage19)
        Me.TabControl1.Controls.Add(Me.TabPage20)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage22)
        Me.TabControl1.Controls.Add(Me.TabPage23)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ItemSize = New System.Drawing.Size(30, 20)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1240, 341)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 49
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.ActiveUserDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage1.TabIndex = 14
        Me.TabPage1.Text = "ActiveUser"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.AnsprechpartnerKundeDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage2.TabIndex = 15
        Me.TabPage2.Text = "AnsprechpartnerKunde"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.ArtikelDataGridView)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage3.TabIndex = 16
        Me.TabPage3.Text = "Artikel"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.BankenDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage4.TabIndex = 17
        Me.TabPage4.Text = "Banken"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.BenutzerDataGridView)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage5.TabIndex = 18
        Me.TabPage5.Text = "Benutzer"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.BuchungenDataGridView)
        Me.TabPage6.Location = New System.Drawing.Point(4, 24)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage6.TabIndex = 19
        Me.TabPage6.Text = "Buchungen"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.MEinheitenDataGridView)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage7.TabIndex = 20
        Me.TabPage7.Text = "MEinheiten"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.NetLocksDataGridView)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage8.TabIndex = 21
        Me.TabPage8.Text = "Netlocks"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.PrintConfigDataGridView)
        Me.TabPage9.Location = New System.Drawing.Point(4, 24)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage9.TabIndex = 22
        Me.TabPage9.Text = "PrintConfig"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage10.Controls.Add(Me.SperrKZDataGridView)
        Me.TabPage10.Location = New System.Drawing.Point(4, 24)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage10.TabIndex = 23
        Me.TabPage10.Text = "SperrKZ"
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.SteuerSaetzeDataGridView)
        Me.TabPage11.Location = New System.Drawing.Point(4, 24)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage11.TabIndex = 24
        Me.TabPage11.Text = "Steuersätze"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.TextbausteineDataGridView)
        Me.TabPage12.Location = New System.Drawing.Point(4, 24)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage12.TabIndex = 25
        Me.TabPage12.Text = "Textbausteine"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage13.Controls.Add(Me.FirmaDataGridView)
        Me.TabPage13.Location = New System.Drawing.Point(4, 24)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage13.TabIndex = 26
        Me.TabPage13.Text = "Firma"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage14.Controls.Add(Me.HistorieDataGridView)
        Me.TabPage14.Location = New System.Drawing.Point(4, 24)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage14.TabIndex = 27
        Me.TabPage14.Text = "Historie"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage15.Controls.Add(Me.KundenDataGridView)
        Me.TabPage15.Location = New System.Drawing.Point(4, 24)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage15.TabIndex = 28
        Me.TabPage15.Text = "Kunden"
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage16.Controls.Add(Me.KundenartikelDataGridView)
        Me.TabPage16.Location = New System.Drawing.Point(4, 24)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage16.TabIndex = 29
        Me.TabPage16.Text = "Kundenartikel"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.LinksDataGridView)
        Me.TabPage17.Location = New System.Drawing.Point(4, 24)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage17.TabIndex = 30
        Me.TabPage17.Text = "Links"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage18.Controls.Add(Me.VorgaengeDataGridView)
        Me.TabPage18.Location = New System.Drawing.Point(4, 24)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage18.TabIndex = 31
        Me.TabPage18.Text = "Vorgaenge"
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage19.Controls.Add(Me.VorgangsPositionenDataGridView)
        Me.TabPage19.Location = New System.Drawing.Point(4, 24)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage19.TabIndex = 32
        Me.TabPage19.Text = "Vorgangspositionen"
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage20.Controls.Add(Me.VorgPosTempDataGridView)
        Me.TabPage20.Location = New System.Drawing.Point(4, 24)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(1)
        Me.TabPage20.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage20.TabIndex = 33
        Me.TabPage20.Text = "VorgPosTemp"
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage21.Controls.Add(Me.VorgTempDataGridView)
        Me.TabPage21.Location = New System.Drawing.Point(4, 24)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage21.TabIndex = 34
        Me.TabPage21.Text = "VorgTemp"
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage22.Controls.Add(Me.ZahlartenDataGridView)
        Me.TabPage22.Location = New System.Drawing.Point(4, 24)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage22.TabIndex = 35
        Me.TabPage22.Text = "Zahlarten"
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage23.Controls.Add(Me.ZahlungsbedingungenDataGridView)
        Me.TabPage23.Location = New System.Drawing.Point(4, 24)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage23.TabIndex = 36
        Me.TabPage23.Text = "Zahlungsbedingungen"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage24)
        Me.TabControl2.Controls.Add(Me.TabPage25)
        Me.TabControl2.Controls.Add(Me.TabPage26)
        Me.TabControl2.Controls.Add(Me.TabPage27)
        Me.TabControl2.Controls.Add(Me.TabPage28)
        Me.TabControl2.Controls.Add(Me.TabPage29)
        Me.TabControl2.Controls.Add(Me.TabPage30)
        Me.TabControl2.Controls.Add(Me.TabPage31)
        Me.TabControl2.Controls.Add(Me.TabPage32)
        Me.TabControl2.Controls.Add(Me.TabPage33)
        Me.TabControl2.Controls.Add(Me.TabPage34)
        Me.TabControl2.Controls.Add(Me.TabPage35)
        Me.TabControl2.Controls.Add(Me.TabPage36)
        Me.TabControl2.Controls.Add(Me.TabPage37)
        Me.TabControl2.Controls.Add(Me.TabPage38)
        Me.TabControl2.Controls.Add(Me.TabPage39)
        Me.TabControl2.Controls.Add(Me.TabPage40)
        Me.TabControl2.Controls.Add(Me.TabPage41)
        Me.TabControl2.Controls.Add(Me.TabPage42)
        Me.TabControl2.Controls.Add(Me.TabPage43)
        Me.TabControl2.Controls.Add(Me.TabPage44)
        Me.TabControl2.Controls.Add(Me.TabPage45)
        Me.TabControl2.Controls.Add(Me.TabPage46)
        Me.TabControl2.HotTrack = True
        Me.TabControl2.ItemSize = New System.Drawing.Size(30, 20)
        Me.TabControl2.Location = New System.Drawing.Point(12, 368)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1240, 341)
        Me.TabControl2.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl2.TabIndex = 50
        '
        'TabPage24
        '
        Me.TabPage24.AutoScroll = True
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.Controls.Add(Me.DataGridView1)
        Me.TabPage24.Location = New System.Drawing.Point(4, 24)
        Me.TabPage24.Margin = New System.Windows.Forms.Padding(1)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage24.TabIndex = 14
        Me.TabPage24.Text = "ActiveUser"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle65
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn361, Me.DataGridViewTextBoxColumn362, Me.DataGridViewTextBoxColumn363})
        Me.DataGridView1.DataSource = Me.ActiveUserBindingSource
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle66.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle66.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle66.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle66.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle66
        Me.DataGridView1.Location = New System.Drawing.Point(3, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1179, 301)
        Me.DataGridView1.TabIndex = 24
        '
        'DataGridViewTextBoxColumn361
        '
        Me.DataGridViewTextBoxColumn361.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn361.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn361.Name = "DataGridViewTextBoxColumn361"
        '
        'DataGridViewTextBoxColumn362
        '
        Me.DataGridViewTextBoxColumn362.DataPropertyName = "user"
        Me.DataGridViewTextBoxColumn362.HeaderText = "user"
        Me.DataGridViewTextBoxColumn362.Name = "DataGridViewTextBoxColumn362"
        '
        'DataGridViewTextBoxColumn363
        '
        Me.DataGridViewTextBoxColumn363.DataPropertyName = "pc"
        Me.DataGridViewTextBoxColumn363.HeaderText = "pc"
        Me.DataGridViewTextBoxColumn363.Name = "DataGridViewTextBoxColumn363"
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage25.Controls.Add(Me.DataGridView2)
        Me.TabPage25.Location = New System.Drawing.Point(4, 24)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage25.TabIndex = 15
        Me.TabPage25.Text = "AnsprechpartnerKunde"
        '
        'DataGridView2
        '
        DataGridViewCellStyle67.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle67
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn364, Me.DataGridViewTextBoxColumn365, Me.DataGridViewTextBoxColumn366, Me.DataGridViewTextBoxColumn367, Me.DataGridViewTextBoxColumn368, Me.DataGridViewTextBoxColumn369, Me.DataGridViewTextBoxColumn370, Me.DataGridViewTextBoxColumn371, Me.DataGridViewTextBoxColumn372, Me.DataGridViewTextBoxColumn373, Me.DataGridViewTextBoxColumn374, Me.DataGridViewTextBoxColumn375, Me.DataGridViewTextBoxColumn376, Me.DataGridViewTextBoxColumn377, Me.DataGridViewTextBoxColumn378, Me.DataGridViewTextBoxColumn379, Me.DataGridViewTextBoxColumn380})
        Me.DataGridView2.DataSource = Me.AnsprechpartnerKundeBindingSource
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle68.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle68.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle68.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle68.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle68
        Me.DataGridView2.Location = New System.Drawing.Point(6, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1176, 307)
        Me.DataGridView2.TabIndex = 25
        '
        'DataGridViewTextBoxColumn364
        '
        Me.DataGridViewTextBoxColumn364.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn364.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn364.Name = "DataGridViewTextBoxColumn364"
        '
        'DataGridViewTextBoxColumn365
        '
        Me.DataGridViewTextBoxColumn365.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn365.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn365.Name = "DataGridViewTextBoxColumn365"
        '
        'DataGridViewTextBoxColumn366
        '
        Me.DataGridViewTextBoxColumn366.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn366.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn366.Name = "DataGridViewTextBoxColumn366"
        '
        'DataGridViewTextBoxColumn367
        '
        Me.DataGridViewTextBoxColumn367.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn367.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn367.Name = "DataGridViewTextBoxColumn367"
        '
        'DataGridViewTextBoxColumn368
        '
        Me.DataGridViewTextBoxColumn368.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn368.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn368.Name = "DataGridViewTextBoxColumn368"
        '
        'DataGridViewTextBoxColumn369
        '
        Me.DataGridViewTextBoxColumn369.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn369.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn369.Name = "DataGridViewTextBoxColumn369"
        '
        'DataGridViewTextBoxColumn370
        '
        Me.DataGridViewTextBoxColumn370.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn370.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn370.Name = "DataGridViewTextBoxColumn370"
        '
        'DataGridViewTextBoxColumn371
        '
        Me.DataGridViewTextBoxColumn371.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn371.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn371.Name = "DataGridViewTextBoxColumn371"
        '
        'DataGridViewTextBoxColumn372
        '
        Me.DataGridViewTextBoxColumn372.DataPropertyName = "PLZPostfach"
        Me.DataGridViewTextBoxColumn372.HeaderText = "PLZPostfach"
        Me.DataGridViewTextBoxColumn372.Name = "DataGridViewTextBoxColumn372"
        '
        'DataGridViewTextBoxColumn373
        '
        Me.DataGridViewTextBoxColumn373.DataPropertyName = "Postfach"
        Me.DataGridViewTextBoxColumn373.HeaderText = "Postfach"
        Me.DataGridViewTextBoxColumn373.Name = "DataGridViewTextBoxColumn373"
        '
        'DataGridViewTextBoxColumn374
        '
        Me.DataGridViewTextBoxColumn374.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn374.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn374.Name = "DataGridViewTextBoxColumn374"
        '
        'DataGridViewTextBoxColumn375
        '
        Me.DataGridViewTextBoxColumn375.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn375.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn375.Name = "DataGridViewTextBoxColumn375"
        '
        'DataGridViewTextBoxColumn376
        '
        Me.DataGridViewTextBoxColumn376.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn376.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn376.Name = "DataGridViewTextBoxColumn376"
        '
        'DataGridViewTextBoxColumn377
        '
        Me.DataGridViewTextBoxColumn377.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn377.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn377.Name = "DataGridViewTextBoxColumn377"
        '
        'DataGridViewTextBoxColumn378
        '
        Me.DataGridViewTextBoxColumn378.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn378.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn378.Name = "DataGridViewTextBoxColumn378"
        '
        'DataGridViewTextBoxColumn379
        '
        Me.DataGridViewTextBoxColumn379.DataPropertyName = "WEB"
        Me.DataGridViewTextBoxColumn379.HeaderText = "WEB"
        Me.DataGridViewTextBoxColumn379.Name = "DataGridViewTextBoxColumn379"
        '
        'DataGridViewTextBoxColumn380
        '
        Me.DataGridViewTextBoxColumn380.DataPropertyName = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn380.HeaderText = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn380.Name = "DataGridViewTextBoxColumn380"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage26.Controls.Add(Me.DataGridView3)
        Me.TabPage26.Location = New System.Drawing.Point(4, 24)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage26.TabIndex = 16
        Me.TabPage26.Text = "Artikel"
        '
        'DataGridView3
        '
        DataGridViewCellStyle69.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle69
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn381, Me.DataGridViewTextBoxColumn382, Me.DataGridViewTextBoxColumn383, Me.DataGridViewTextBoxColumn384, Me.DataGridViewTextBoxColumn385, Me.DataGridViewTextBoxColumn386, Me.DataGridViewTextBoxColumn387, Me.DataGridViewTextBoxColumn388, Me.DataGridViewTextBoxColumn389, Me.DataGridViewTextBoxColumn390, Me.DataGridViewTextBoxColumn391, Me.DataGridViewTextBoxColumn392, Me.DataGridViewTextBoxColumn393, Me.DataGridViewTextBoxColumn394, Me.DataGridViewTextBoxColumn395})
        Me.DataGridView3.DataSource = Me.ArtikelBindingSource
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle70.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle70.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle70.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle70.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle70
        Me.DataGridView3.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView3.TabIndex = 26
        '
        'DataGridViewTextBoxColumn381
        '
        Me.DataGridViewTextBoxColumn381.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn381.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn381.Name = "DataGridViewTextBoxColumn381"
        '
        'DataGridViewTextBoxColumn382
        '
        Me.DataGridViewTextBoxColumn382.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn382.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn382.Name = "DataGridViewTextBoxColumn382"
        '
        'DataGridViewTextBoxColumn383
        '
        Me.DataGridViewTextBoxColumn383.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn383.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn383.Name = "DataGridViewTextBoxColumn383"
        '
        'DataGridViewTextBoxColumn384
        '
        Me.DataGridViewTextBoxColumn384.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn384.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn384.Name = "DataGridViewTextBoxColumn384"
        '
        'DataGridViewTextBoxColumn385
        '
        Me.DataGridViewTextBoxColumn385.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn385.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn385.Name = "DataGridViewTextBoxColumn385"
        '
        'DataGridViewTextBoxColumn386
        '
        Me.DataGridViewTextBoxColumn386.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn386.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn386.Name = "DataGridViewTextBoxColumn386"
        '
        'DataGridViewTextBoxColumn387
        '
        Me.DataGridViewTextBoxColumn387.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn387.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn387.Name = "DataGridViewTextBoxColumn387"
        '
        'DataGridViewTextBoxColumn388
        '
        Me.DataGridViewTextBoxColumn388.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn388.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn388.Name = "DataGridViewTextBoxColumn388"
        '
        'DataGridViewTextBoxColumn389
        '
        Me.DataGridViewTextBoxColumn389.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn389.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn389.Name = "DataGridViewTextBoxColumn389"
        '
        'DataGridViewTextBoxColumn390
        '
        Me.DataGridViewTextBoxColumn390.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn390.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn390.Name = "DataGridViewTextBoxColumn390"
        '
        'DataGridViewTextBoxColumn391
        '
        Me.DataGridViewTextBoxColumn391.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn391.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn391.Name = "DataGridViewTextBoxColumn391"
        '
        'DataGridViewTextBoxColumn392
        '
        Me.DataGridViewTextBoxColumn392.DataPropertyName = "VKBrutto"
        Me.DataGridViewTextBoxColumn392.HeaderText = "VKBrutto"
        Me.DataGridViewTextBoxColumn392.Name = "DataGridViewTextBoxColumn392"
        '
        'DataGridViewTextBoxColumn393
        '
        Me.DataGridViewTextBoxColumn393.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn393.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn393.Name = "DataGridViewTextBoxColumn393"
        '
        'DataGridViewTextBoxColumn394
        '
        Me.DataGridViewTextBoxColumn394.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn394.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn394.Name = "DataGridViewTextBoxColumn394"
        '
        'DataGridViewTextBoxColumn395
        '
        Me.DataGridViewTextBoxColumn395.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn395.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn395.Name = "DataGridViewTextBoxColumn395"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage27.Controls.Add(Me.DataGridView4)
        Me.TabPage27.Location = New System.Drawing.Point(4, 24)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage27.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage27.TabIndex = 17
        Me.TabPage27.Text = "Banken"
        '
        'DataGridView4
        '
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView4.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle71
        Me.DataGridView4.AutoGenerateColumns = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn396, Me.DataGridViewTextBoxColumn397, Me.DataGridViewTextBoxColumn398, Me.DataGridViewTextBoxColumn399, Me.DataGridViewTextBoxColumn400, Me.DataGridViewTextBoxColumn401, Me.DataGridViewTextBoxColumn402, Me.DataGridViewTextBoxColumn403, Me.DataGridViewTextBoxColumn404, Me.DataGridViewTextBoxColumn405, Me.DataGridViewTextBoxColumn406, Me.DataGridViewTextBoxColumn407, Me.DataGridViewTextBoxColumn408, Me.DataGridViewTextBoxColumn409, Me.DataGridViewTextBoxColumn410})
        Me.DataGridView4.DataSource = Me.BankenBindingSource
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4.DefaultCellStyle = DataGridViewCellStyle72
        Me.DataGridView4.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView4.TabIndex = 27
        '
        'DataGridViewTextBoxColumn396
        '
        Me.DataGridViewTextBoxColumn396.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn396.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn396.Name = "DataGridViewTextBoxColumn396"
        '
        'DataGridViewTextBoxColumn397
        '
        Me.DataGridViewTextBoxColumn397.DataPropertyName = "Nummer"
        Me.DataGridViewTextBoxColumn397.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn397.Name = "DataGridViewTextBoxColumn397"
        '
        'DataGridViewTextBoxColumn398
        '
        Me.DataGridViewTextBoxColumn398.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn398.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn398.Name = "DataGridViewTextBoxColumn398"
        '
        'DataGridViewTextBoxColumn399
        '
        Me.DataGridViewTextBoxColumn399.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn399.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn399.Name = "DataGridViewTextBoxColumn399"
        '
        'DataGridViewTextBoxColumn400
        '
        Me.DataGridViewTextBoxColumn400.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn400.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn400.Name = "DataGridViewTextBoxColumn400"
        '
        'DataGridViewTextBoxColumn401
        '
        Me.DataGridViewTextBoxColumn401.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn401.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn401.Name = "DataGridViewTextBoxColumn401"
        '
        'DataGridViewTextBoxColumn402
        '
        Me.DataGridViewTextBoxColumn402.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn402.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn402.Name = "DataGridViewTextBoxColumn402"
        '
        'DataGridViewTextBoxColumn403
        '
        Me.DataGridViewTextBoxColumn403.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn403.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn403.Name = "DataGridViewTextBoxColumn403"
        '
        'DataGridViewTextBoxColumn404
        '
        Me.DataGridViewTextBoxColumn404.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn404.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn404.Name = "DataGridViewTextBoxColumn404"
        '
        'DataGridViewTextBoxColumn405
        '
        Me.DataGridViewTextBoxColumn405.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn405.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn405.Name = "DataGridViewTextBoxColumn405"
        '
        'DataGridViewTextBoxColumn406
        '
        Me.DataGridViewTextBoxColumn406.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn406.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn406.Name = "DataGridViewTextBoxColumn406"
        '
        'DataGridViewTextBoxColumn407
        '
        Me.DataGridViewTextBoxColumn407.DataPropertyName = "E-Mail"
        Me.DataGridViewTextBoxColumn407.HeaderText = "E-Mail"
        Me.DataGridViewTextBoxColumn407.Name = "DataGridViewTextBoxColumn407"
        '
        'DataGridViewTextBoxColumn408
        '
        Me.DataGridViewTextBoxColumn408.DataPropertyName = "BIC"
        Me.DataGridViewTextBoxColumn408.HeaderText = "BIC"
        Me.DataGridViewTextBoxColumn408.Name = "DataGridViewTextBoxColumn408"
        '
        'DataGridViewTextBoxColumn409
        '
        Me.DataGridViewTextBoxColumn409.DataPropertyName = "IBAN"
        Me.DataGridViewTextBoxColumn409.HeaderText = "IBAN"
        Me.DataGridViewTextBoxColumn409.Name = "DataGridViewTextBoxColumn409"
        '
        'DataGridViewTextBoxColumn410
        '
        Me.DataGridViewTextBoxColumn410.DataPropertyName = "Typ"
        Me.DataGridViewTextBoxColumn410.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn410.Name = "DataGridViewTextBoxColumn410"
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage28.Controls.Add(Me.DataGridView5)
        Me.TabPage28.Location = New System.Drawing.Point(4, 24)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage28.TabIndex = 18
        Me.TabPage28.Text = "Benutzer"
        '
        'DataGridView5
        '
        DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView5.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle73
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn411, Me.DataGridViewTextBoxColumn412, Me.DataGridViewTextBoxColumn413, Me.DataGridViewTextBoxColumn414, Me.DataGridViewCheckBoxColumn42, Me.DataGridViewTextBoxColumn415, Me.DataGridViewTextBoxColumn416})
        Me.DataGridView5.DataSource = Me.BenutzerBindingSource
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle74.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle74.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle74.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle74.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView5.DefaultCellStyle = DataGridViewCellStyle74
        Me.DataGridView5.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView5.TabIndex = 28
        '
        'DataGridViewTextBoxColumn411
        '
        Me.DataGridViewTextBoxColumn411.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn411.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn411.Name = "DataGridViewTextBoxColumn411"
        '
        'DataGridViewTextBoxColumn412
        '
        Me.DataGridViewTextBoxColumn412.DataPropertyName = "Kuerzel"
        Me.DataGridViewTextBoxColumn412.HeaderText = "Kuerzel"
        Me.DataGridViewTextBoxColumn412.Name = "DataGridViewTextBoxColumn412"
        '
        'DataGridViewTextBoxColumn413
        '
        Me.DataGridViewTextBoxColumn413.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn413.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn413.Name = "DataGridViewTextBoxColumn413"
        '
        'DataGridViewTextBoxColumn414
        '
        Me.DataGridViewTextBoxColumn414.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn414.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn414.Name = "DataGridViewTextBoxColumn414"
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.DataPropertyName = "Admin"
        Me.DataGridViewCheckBoxColumn42.HeaderText = "Admin"
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        '
        'DataGridViewTextBoxColumn415
        '
        Me.DataGridViewTextBoxColumn415.DataPropertyName = "Passwort"
        Me.DataGridViewTextBoxColumn415.HeaderText = "Passwort"
        Me.DataGridViewTextBoxColumn415.Name = "DataGridViewTextBoxColumn415"
        '
        'DataGridViewTextBoxColumn416
        '
        Me.DataGridViewTextBoxColumn416.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn416.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn416.Name = "DataGridViewTextBoxColumn416"
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage29.Controls.Add(Me.DataGridView6)
        Me.TabPage29.Location = New System.Drawing.Point(4, 24)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage29.TabIndex = 19
        Me.TabPage29.Text = "Buchungen"
        '
        'DataGridView6
        '
        DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView6.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle75
        Me.DataGridView6.AutoGenerateColumns = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
