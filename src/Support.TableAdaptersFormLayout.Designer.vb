Partial Class Support
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Support))
        '
        'DataGridViewCheckBoxColumn72
        '
        DataGridViewCheckBoxColumn72.HeaderText = "imRABuch"
        DataGridViewCheckBoxColumn72.Name = "DataGridViewCheckBoxColumn72"
        '
        'DataGridViewTextBoxColumn686
        '
        DataGridViewTextBoxColumn686.DataPropertyName = "Status"
        DataGridViewTextBoxColumn686.HeaderText = "Status"
        DataGridViewTextBoxColumn686.Name = "DataGridViewTextBoxColumn686"
        '
        'DataGridViewTextBoxColumn687
        '
        DataGridViewTextBoxColumn687.DataPropertyName = "Benutzer"
        DataGridViewTextBoxColumn687.HeaderText = "Benutzer"
        DataGridViewTextBoxColumn687.Name = "DataGridViewTextBoxColumn687"
        '
        'DataGridViewTextBoxColumn688
        '
        DataGridViewTextBoxColumn688.DataPropertyName = "ZBNr"
        DataGridViewTextBoxColumn688.HeaderText = "ZBNr"
        DataGridViewTextBoxColumn688.Name = "DataGridViewTextBoxColumn688"
        '
        'DataGridViewTextBoxColumn689
        '
        DataGridViewTextBoxColumn689.DataPropertyName = "EKSumme"
        DataGridViewTextBoxColumn689.HeaderText = "EKSumme"
        DataGridViewTextBoxColumn689.Name = "DataGridViewTextBoxColumn689"
        '
        'DataGridViewTextBoxColumn690
        '
        DataGridViewTextBoxColumn690.DataPropertyName = "VKSumme"
        DataGridViewTextBoxColumn690.HeaderText = "VKSumme"
        DataGridViewTextBoxColumn690.Name = "DataGridViewTextBoxColumn690"
        '
        'DataGridViewTextBoxColumn691
        '
        DataGridViewTextBoxColumn691.DataPropertyName = "VKSummeRab"
        DataGridViewTextBoxColumn691.HeaderText = "VKSummeRab"
        DataGridViewTextBoxColumn691.Name = "DataGridViewTextBoxColumn691"
        '
        'DataGridViewCheckBoxColumn73
        '
        DataGridViewCheckBoxColumn73.DataPropertyName = "BruttoKalk"
        DataGridViewCheckBoxColumn73.HeaderText = "BruttoKalk"
        DataGridViewCheckBoxColumn73.Name = "DataGridViewCheckBoxColumn73"
        '
        'DataGridViewTextBoxColumn692
        '
        DataGridViewTextBoxColumn692.DataPropertyName = "Rabatt"
        DataGridViewTextBoxColumn692.HeaderText = "Rabatt"
        DataGridViewTextBoxColumn692.Name = "DataGridViewTextBoxColumn692"
        '
        'DataGridViewTextBoxColumn693
        '
        DataGridViewTextBoxColumn693.DataPropertyName = "SteuerSatzNr"
        DataGridViewTextBoxColumn693.HeaderText = "SteuerSatzNr"
        DataGridViewTextBoxColumn693.Name = "DataGridViewTextBoxColumn693"
        '
        'DataGridViewCheckBoxColumn74
        '
        DataGridViewCheckBoxColumn74.DataPropertyName = "RO"
        DataGridViewCheckBoxColumn74.HeaderText = "RO"
        DataGridViewCheckBoxColumn74.Name = "DataGridViewCheckBoxColumn74"
        '
        'DataGridViewTextBoxColumn694
        '
        DataGridViewTextBoxColumn694.DataPropertyName = "Vortext"
        DataGridViewTextBoxColumn694.HeaderText = "Vortext"
        DataGridViewTextBoxColumn694.Name = "DataGridViewTextBoxColumn694"
        '
        'DataGridViewTextBoxColumn695
        '
        DataGridViewTextBoxColumn695.DataPropertyName = "SchriftartVT"
        DataGridViewTextBoxColumn695.HeaderText = "SchriftartVT"
        DataGridViewTextBoxColumn695.Name = "DataGridViewTextBoxColumn695"
        '
        'DataGridViewTextBoxColumn696
        '
        DataGridViewTextBoxColumn696.DataPropertyName = "SchriftgrösseVT"
        DataGridViewTextBoxColumn696.HeaderText = "SchriftgrösseVT"
        DataGridViewTextBoxColumn696.Name = "DataGridViewTextBoxColumn696"
        '
        'DataGridViewCheckBoxColumn75
        '
        DataGridViewCheckBoxColumn75.DataPropertyName = "SchriftstilFettVT"
        DataGridViewCheckBoxColumn75.HeaderText = "SchriftstilFettVT"
        DataGridViewCheckBoxColumn75.Name = "DataGridViewCheckBoxColumn75"
        '
        'DataGridViewCheckBoxColumn76
        '
        DataGridViewCheckBoxColumn76.DataPropertyName = "SchriftstilKursivVT"
        DataGridViewCheckBoxColumn76.HeaderText = "SchriftstilKursivVT"
        DataGridViewCheckBoxColumn76.Name = "DataGridViewCheckBoxColumn76"
        '
        'DataGridViewCheckBoxColumn77
        '
        DataGridViewCheckBoxColumn77.DataPropertyName = "UnterstrichenVT"
        DataGridViewCheckBoxColumn77.HeaderText = "UnterstrichenVT"
        DataGridViewCheckBoxColumn77.Name = "DataGridViewCheckBoxColumn77"
        '
        'DataGridViewTextBoxColumn697
        '
        DataGridViewTextBoxColumn697.DataPropertyName = "FarbeVT"
        DataGridViewTextBoxColumn697.HeaderText = "FarbeVT"
        DataGridViewTextBoxColumn697.Name = "DataGridViewTextBoxColumn697"
        '
        'DataGridViewTextBoxColumn698
        '
        DataGridViewTextBoxColumn698.DataPropertyName = "Endtext"
        DataGridViewTextBoxColumn698.HeaderText = "Endtext"
        DataGridViewTextBoxColumn698.Name = "DataGridViewTextBoxColumn698"
        '
        'DataGridViewTextBoxColumn699
        '
        DataGridViewTextBoxColumn699.DataPropertyName = "SchriftartET"
        DataGridViewTextBoxColumn699.HeaderText = "SchriftartET"
        DataGridViewTextBoxColumn699.Name = "DataGridViewTextBoxColumn699"
        '
        'DataGridViewTextBoxColumn700
        '
        DataGridViewTextBoxColumn700.DataPropertyName = "SchriftgrösseET"
        DataGridViewTextBoxColumn700.HeaderText = "SchriftgrösseET"
        DataGridViewTextBoxColumn700.Name = "DataGridViewTextBoxColumn700"
        '
        'DataGridViewCheckBoxColumn78
        '
        DataGridViewCheckBoxColumn78.DataPropertyName = "SchriftstilFettET"
        DataGridViewCheckBoxColumn78.HeaderText = "SchriftstilFettET"
        DataGridViewCheckBoxColumn78.Name = "DataGridViewCheckBoxColumn78"
        '
        'DataGridViewCheckBoxColumn79
        '
        DataGridViewCheckBoxColumn79.DataPropertyName = "SchriftstilKursivET"
        DataGridViewCheckBoxColumn79.HeaderText = "SchriftstilKursivET"
        DataGridViewCheckBoxColumn79.Name = "DataGridViewCheckBoxColumn79"
        '
        'DataGridViewCheckBoxColumn80
        '
        DataGridViewCheckBoxColumn80.DataPropertyName = "UnterstrichenET"
        DataGridViewCheckBoxColumn80.HeaderText = "UnterstrichenET"
        DataGridViewCheckBoxColumn80.Name = "DataGridViewCheckBoxColumn80"
        '
        'DataGridViewTextBoxColumn701
        '
        DataGridViewTextBoxColumn701.DataPropertyName = "FarbeET"
        DataGridViewTextBoxColumn701.HeaderText = "FarbeET"
        DataGridViewTextBoxColumn701.Name = "DataGridViewTextBoxColumn701"
        '
        'DataGridViewTextBoxColumn702
        '
        DataGridViewTextBoxColumn702.DataPropertyName = "HerkunftNr"
        DataGridViewTextBoxColumn702.HeaderText = "HerkunftNr"
        DataGridViewTextBoxColumn702.Name = "DataGridViewTextBoxColumn702"
        '
        'DataGridViewTextBoxColumn703
        '
        DataGridViewTextBoxColumn703.DataPropertyName = "HerkunftArt"
        DataGridViewTextBoxColumn703.HeaderText = "HerkunftArt"
        DataGridViewTextBoxColumn703.Name = "DataGridViewTextBoxColumn703"
        '
        'DataGridViewCheckBoxColumn81
        '
        DataGridViewCheckBoxColumn81.DataPropertyName = "Gebucht"
        DataGridViewCheckBoxColumn81.HeaderText = "Gebucht"
        DataGridViewCheckBoxColumn81.Name = "DataGridViewCheckBoxColumn81"
        '
        'DataGridViewCheckBoxColumn82
        '
        DataGridViewCheckBoxColumn82.DataPropertyName = "abgeschlossen"
        DataGridViewCheckBoxColumn82.HeaderText = "abgeschlossen"
        DataGridViewCheckBoxColumn82.Name = "DataGridViewCheckBoxColumn82"
        '
        'DataGridViewTextBoxColumn704
        '
        DataGridViewTextBoxColumn704.DataPropertyName = "offizielleVorgangsnummer"
        DataGridViewTextBoxColumn704.HeaderText = "offizielleVorgangsnummer"
        DataGridViewTextBoxColumn704.Name = "DataGridViewTextBoxColumn704"
        '
        'DataGridViewTextBoxColumn705
        '
        DataGridViewTextBoxColumn705.DataPropertyName = "Steuerbetrag"
        DataGridViewTextBoxColumn705.HeaderText = "Steuerbetrag"
        DataGridViewTextBoxColumn705.Name = "DataGridViewTextBoxColumn705"
        '
        'DataGridViewTextBoxColumn706
        '
        DataGridViewTextBoxColumn706.DataPropertyName = "Bruttobetrag"
        DataGridViewTextBoxColumn706.HeaderText = "Bruttobetrag"
        DataGridViewTextBoxColumn706.Name = "DataGridViewTextBoxColumn706"
        '
        'DataGridViewTextBoxColumn707
        '
        DataGridViewTextBoxColumn707.DataPropertyName = "SteuerSatz"
        DataGridViewTextBoxColumn707.HeaderText = "SteuerSatz"
        DataGridViewTextBoxColumn707.Name = "DataGridViewTextBoxColumn707"
        '
        'DataGridViewTextBoxColumn708
        '
        DataGridViewTextBoxColumn708.DataPropertyName = "Anrede"
        DataGridViewTextBoxColumn708.HeaderText = "Anrede"
        DataGridViewTextBoxColumn708.Name = "DataGridViewTextBoxColumn708"
        '
        'DataGridViewTextBoxColumn709
        '
        DataGridViewTextBoxColumn709.DataPropertyName = "Mail"
        DataGridViewTextBoxColumn709.HeaderText = "Mail"
        DataGridViewTextBoxColumn709.Name = "DataGridViewTextBoxColumn709"
        '
        'TabPage45
        '
        TabPage45.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        TabPage45.Controls.Add(Me.DataGridView22)
        Me.TabPage45.Location = New System.Drawing.Point(4, 24)
        Me.TabPage45.Name = "TabPage45"
        Me.TabPage45.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage45.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage45.TabIndex = 35
        Me.TabPage45.Text = "Zahlarten"
        '
        'DataGridView22
        '
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView22.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridView22.AutoGenerateColumns = False
        Me.DataGridView22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn710, Me.DataGridViewTextBoxColumn711})
        Me.DataGridView22.DataSource = Me.ZahlartenBindingSource
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle94.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle94.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle94.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle94.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView22.DefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridView22.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView22.Name = "DataGridView22"
        Me.DataGridView22.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView22.TabIndex = 45
        '
        'DataGridViewTextBoxColumn710
        '
        DataGridViewTextBoxColumn710.DataPropertyName = "ID"
        DataGridViewTextBoxColumn710.HeaderText = "ID"
        DataGridViewTextBoxColumn710.Name = "DataGridViewTextBoxColumn710"
        '
        'DataGridViewTextBoxColumn711
        '
        DataGridViewTextBoxColumn711.DataPropertyName = "Zahlart"
        DataGridViewTextBoxColumn711.HeaderText = "Zahlart"
        DataGridViewTextBoxColumn711.Name = "DataGridViewTextBoxColumn711"
        '
        'TabPage46
        '
        TabPage46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        TabPage46.Controls.Add(Me.DataGridView23)
        Me.TabPage46.Location = New System.Drawing.Point(4, 24)
        Me.TabPage46.Name = "TabPage46"
        Me.TabPage46.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage46.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage46.TabIndex = 36
        Me.TabPage46.Text = "Zahlungsbedingungen"
        '
        'DataGridView23
        '
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView23.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridView23.AutoGenerateColumns = False
        Me.DataGridView23.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView23.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn712, Me.DataGridViewTextBoxColumn713, Me.DataGridViewTextBoxColumn714, Me.DataGridViewTextBoxColumn715, Me.DataGridViewTextBoxColumn716, Me.DataGridViewTextBoxColumn717, Me.DataGridViewTextBoxColumn718, Me.DataGridViewTextBoxColumn719, Me.DataGridViewTextBoxColumn720})
        Me.DataGridView23.DataSource = Me.ZahlungsbedingungenBindingSource
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView23.DefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridView23.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView23.Name = "DataGridView23"
        Me.DataGridView23.Size = New System.Drawing.Size(1176, 304)
        Me.DataGridView23.TabIndex = 46
        '
        'DataGridViewTextBoxColumn712
        '
        DataGridViewTextBoxColumn712.DataPropertyName = "ID"
        DataGridViewTextBoxColumn712.HeaderText = "ID"
        DataGridViewTextBoxColumn712.Name = "DataGridViewTextBoxColumn712"
        '
        'DataGridViewTextBoxColumn713
        '
        DataGridViewTextBoxColumn713.DataPropertyName = "Text"
        DataGridViewTextBoxColumn713.HeaderText = "Text"
        DataGridViewTextBoxColumn713.Name = "DataGridViewTextBoxColumn713"
        '
        'DataGridViewTextBoxColumn714
        '
        DataGridViewTextBoxColumn714.DataPropertyName = "TgNetto"
        DataGridViewTextBoxColumn714.HeaderText = "TgNetto"
        DataGridViewTextBoxColumn714.Name = "DataGridViewTextBoxColumn714"
        '
        'DataGridViewTextBoxColumn715
        '
        DataGridViewTextBoxColumn715.DataPropertyName = "TgSkto1"
        DataGridViewTextBoxColumn715.HeaderText = "TgSkto1"
        DataGridViewTextBoxColumn715.Name = "DataGridViewTextBoxColumn715"
        '
        'DataGridViewTextBoxColumn716
        '
        DataGridViewTextBoxColumn716.DataPropertyName = "TgSkto2"
        DataGridViewTextBoxColumn716.HeaderText = "TgSkto2"
        DataGridViewTextBoxColumn716.Name = "DataGridViewTextBoxColumn716"
        '
        'DataGridViewTextBoxColumn717
        '
        DataGridViewTextBoxColumn717.DataPropertyName = "FesterTag"
        DataGridViewTextBoxColumn717.HeaderText = "FesterTag"
        DataGridViewTextBoxColumn717.Name = "DataGridViewTextBoxColumn717"
        '
        'DataGridViewTextBoxColumn718
        '
        DataGridViewTextBoxColumn718.DataPropertyName = "ProzSkto1"
        DataGridViewTextBoxColumn718.HeaderText = "ProzSkto1"
        DataGridViewTextBoxColumn718.Name = "DataGridViewTextBoxColumn718"
        '
        'DataGridViewTextBoxColumn719
        '
        DataGridViewTextBoxColumn719.DataPropertyName = "ProzSkto2"
        DataGridViewTextBoxColumn719.HeaderText = "ProzSkto2"
        DataGridViewTextBoxColumn719.Name = "DataGridViewTextBoxColumn719"
        '
        'DataGridViewTextBoxColumn720
        '
        DataGridViewTextBoxColumn720.DataPropertyName = "Nr"
        DataGridViewTextBoxColumn720.HeaderText = "Nr"
        DataGridViewTextBoxColumn720.Name = "DataGridViewTextBoxColumn720"
        '
        'VorgaengeTableAdapter
        '
        Me.VorgaengeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ActiveUserTableAdapter = Nothing
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BankenTableAdapter = Nothing
        Me.TableAdapterManager.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager.BuchungenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Nothing
        Me.TableAdapterManager.MEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.NetLocksTableAdapter = Nothing
        Me.TableAdapterManager.PrintConfigTableAdapter = Nothing
        Me.TableAdapterManager.SperrKZTableAdapter = Nothing
        Me.TableAdapterManager.SteuerSaetzeTableAdapter = Nothing
        Me.TableAdapterManager.TextbausteineTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VorgaengeTableAdapter = Me.VorgaengeTableAdapter
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'ActiveUserTableAdapter
        '
        Me.ActiveUserTableAdapter.ClearBeforeFill = True
        '
        'AnsprechpartnerKundeTableAdapter
        '
        Me.AnsprechpartnerKundeTableAdapter.ClearBeforeFill = True
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'BankenTableAdapter
        '
        Me.BankenTableAdapter.ClearBeforeFill = True
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'BuchungenTableAdapter
        '
        Me.BuchungenTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'HistorieTableAdapter
        '
        Me.HistorieTableAdapter.ClearBeforeFill = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'KundenartikelTableAdapter
        '
        Me.KundenartikelTableAdapter.ClearBeforeFill = True
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'MEinheitenTableAdapter
        '
        Me.MEinheitenTableAdapter.ClearBeforeFill = True
        '
        'NetLocksTableAdapter
        '
        Me.NetLocksTableAdapter.ClearBeforeFill = True
        '
        'PrintConfigTableAdapter
        '
        Me.PrintConfigTableAdapter.ClearBeforeFill = True
        '
        'SperrKZTableAdapter
        '
        Me.SperrKZTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'TextbausteineTableAdapter
        '
        Me.TextbausteineTableAdapter.ClearBeforeFill = True
        '
        'VorgangsPositionenTableAdapter
        '
        Me.VorgangsPositionenTableAdapter.ClearBeforeFill = True
        '
        'VorgPosTempTableAdapter
        '
        Me.VorgPosTempTableAdapter.ClearBeforeFill = True
        '
        'VorgTempTableAdapter
        '
        Me.VorgTempTableAdapter.ClearBeforeFill = True
        '
        'ZahlartenTableAdapter
        '
        Me.ZahlartenTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1276, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 18)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "DONGLE"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1276, 75)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 20)
        Me.TextBox1.TabIndex = 52
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1273, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Seriennummer"
        '
        'Support
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1383, 729)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Support"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Support"
        CType(Me.VorgaengeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnsprechpartnerKundeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnsprechpartnerKundeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenartikelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenartikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetLocksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetLocksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SperrKZDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SperrKZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbausteineDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbausteineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgangsPositionenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgangsPositionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgPosTempDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgPosTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgTempDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage32.ResumeLayout(False)
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage33.ResumeLayout(False)
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage34.ResumeLayout(False)
        CType(Me.DataGridView11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage35.ResumeLayout(False)
        CType(Me.DataGridView12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage36.ResumeLayout(False)
        CType(Me.DataGridView13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage37.ResumeLayout(False)
        CType(Me.DataGridView14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage38.ResumeLayout(False)
        CType(Me.DataGridView15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage39.ResumeLayout(False)
        CType(Me.DataGridView16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage40.ResumeLayout(False)
        CType(Me.DataGridView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage41.ResumeLayout(False)
        CType(Me.DataGridView18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage42.ResumeLayout(False)
        CType(Me.DataGridView19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage43.ResumeLayout(False)
        CType(Me.DataGridView20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage44.ResumeLayout(False)
        CType(Me.DataGridView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage45.ResumeLayout(False)
        CType(Me.DataGridView22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage46.ResumeLayout(False)
        CType(Me.DataGridView23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
