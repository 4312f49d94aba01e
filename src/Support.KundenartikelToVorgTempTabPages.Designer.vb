Partial Class Support
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabPage38.Location = New System.Drawing.Point(4, 24)
        Me.TabPage38.Name = "TabPage38"
        Me.TabPage38.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage38.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage38.TabIndex = 28
        Me.TabPage38.Text = "Kunden"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView15.AutoGenerateColumns = False
        Me.DataGridView15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn547, Me.DataGridViewTextBoxColumn548, Me.DataGridViewTextBoxColumn549, Me.DataGridViewTextBoxColumn550, Me.DataGridViewTextBoxColumn551, Me.DataGridViewTextBoxColumn552, Me.DataGridViewTextBoxColumn553, Me.DataGridViewTextBoxColumn554, Me.DataGridViewTextBoxColumn555, Me.DataGridViewTextBoxColumn556, Me.DataGridViewTextBoxColumn557, Me.DataGridViewTextBoxColumn558, Me.DataGridViewTextBoxColumn559, Me.DataGridViewTextBoxColumn560, Me.DataGridViewTextBoxColumn561, Me.DataGridViewTextBoxColumn562, Me.DataGridViewTextBoxColumn563, Me.DataGridViewCheckBoxColumn58, Me.DataGridViewTextBoxColumn564, Me.DataGridViewTextBoxColumn565, Me.DataGridViewTextBoxColumn566, Me.DataGridViewTextBoxColumn567, Me.DataGridViewTextBoxColumn568})
        Me.DataGridView15.DataSource = Me.KundenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView15.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView15.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView15.Name = "DataGridView15"
        Me.DataGridView15.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView15.TabIndex = 32
        '
        'DataGridViewTextBoxColumn547
        '
        Me.DataGridViewTextBoxColumn547.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn547.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn547.Name = "DataGridViewTextBoxColumn547"
        '
        'DataGridViewTextBoxColumn548
        '
        Me.DataGridViewTextBoxColumn548.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn548.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn548.Name = "DataGridViewTextBoxColumn548"
        '
        'DataGridViewTextBoxColumn549
        '
        Me.DataGridViewTextBoxColumn549.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn549.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn549.Name = "DataGridViewTextBoxColumn549"
        '
        'DataGridViewTextBoxColumn550
        '
        Me.DataGridViewTextBoxColumn550.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn550.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn550.Name = "DataGridViewTextBoxColumn550"
        '
        'DataGridViewTextBoxColumn551
        '
        Me.DataGridViewTextBoxColumn551.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn551.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn551.Name = "DataGridViewTextBoxColumn551"
        '
        'DataGridViewTextBoxColumn552
        '
        Me.DataGridViewTextBoxColumn552.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn552.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn552.Name = "DataGridViewTextBoxColumn552"
        '
        'DataGridViewTextBoxColumn553
        '
        Me.DataGridViewTextBoxColumn553.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn553.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn553.Name = "DataGridViewTextBoxColumn553"
        '
        'DataGridViewTextBoxColumn554
        '
        Me.DataGridViewTextBoxColumn554.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn554.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn554.Name = "DataGridViewTextBoxColumn554"
        '
        'DataGridViewTextBoxColumn555
        '
        Me.DataGridViewTextBoxColumn555.DataPropertyName = "PLZPostfach"
        Me.DataGridViewTextBoxColumn555.HeaderText = "PLZPostfach"
        Me.DataGridViewTextBoxColumn555.Name = "DataGridViewTextBoxColumn555"
        '
        'DataGridViewTextBoxColumn556
        '
        Me.DataGridViewTextBoxColumn556.DataPropertyName = "Postfach"
        Me.DataGridViewTextBoxColumn556.HeaderText = "Postfach"
        Me.DataGridViewTextBoxColumn556.Name = "DataGridViewTextBoxColumn556"
        '
        'DataGridViewTextBoxColumn557
        '
        Me.DataGridViewTextBoxColumn557.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn557.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn557.Name = "DataGridViewTextBoxColumn557"
        '
        'DataGridViewTextBoxColumn558
        '
        Me.DataGridViewTextBoxColumn558.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn558.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn558.Name = "DataGridViewTextBoxColumn558"
        '
        'DataGridViewTextBoxColumn559
        '
        Me.DataGridViewTextBoxColumn559.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn559.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn559.Name = "DataGridViewTextBoxColumn559"
        '
        'DataGridViewTextBoxColumn560
        '
        Me.DataGridViewTextBoxColumn560.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn560.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn560.Name = "DataGridViewTextBoxColumn560"
        '
        'DataGridViewTextBoxColumn561
        '
        Me.DataGridViewTextBoxColumn561.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn561.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn561.Name = "DataGridViewTextBoxColumn561"
        '
        'DataGridViewTextBoxColumn562
        '
        Me.DataGridViewTextBoxColumn562.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn562.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn562.Name = "DataGridViewTextBoxColumn562"
        '
        'DataGridViewTextBoxColumn563
        '
        Me.DataGridViewTextBoxColumn563.DataPropertyName = "UstId"
        Me.DataGridViewTextBoxColumn563.HeaderText = "UstId"
        Me.DataGridViewTextBoxColumn563.Name = "DataGridViewTextBoxColumn563"
        '
        'DataGridViewCheckBoxColumn58
        '
        Me.DataGridViewCheckBoxColumn58.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn58.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn58.Name = "DataGridViewCheckBoxColumn58"
        '
        'DataGridViewTextBoxColumn564
        '
        Me.DataGridViewTextBoxColumn564.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn564.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn564.Name = "DataGridViewTextBoxColumn564"
        '
        'DataGridViewTextBoxColumn565
        '
        Me.DataGridViewTextBoxColumn565.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn565.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn565.Name = "DataGridViewTextBoxColumn565"
        '
        'DataGridViewTextBoxColumn566
        '
        Me.DataGridViewTextBoxColumn566.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn566.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn566.Name = "DataGridViewTextBoxColumn566"
        '
        'DataGridViewTextBoxColumn567
        '
        Me.DataGridViewTextBoxColumn567.DataPropertyName = "KNr"
        Me.DataGridViewTextBoxColumn567.HeaderText = "KNr"
        Me.DataGridViewTextBoxColumn567.Name = "DataGridViewTextBoxColumn567"
        '
        'DataGridViewTextBoxColumn568
        '
        Me.DataGridViewTextBoxColumn568.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn568.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn568.Name = "DataGridViewTextBoxColumn568"
        '
        'TabPage39
        '
        Me.TabPage39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage39.Controls.Add(Me.DataGridView16)
        Me.TabPage39.Location = New System.Drawing.Point(4, 24)
        Me.TabPage39.Name = "TabPage39"
        Me.TabPage39.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage39.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage39.TabIndex = 29
        Me.TabPage39.Text = "Kundenartikel"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView16.AutoGenerateColumns = False
        Me.DataGridView16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView16.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn569, Me.DataGridViewTextBoxColumn570, Me.DataGridViewTextBoxColumn571, Me.DataGridViewTextBoxColumn572, Me.DataGridViewTextBoxColumn573, Me.DataGridViewTextBoxColumn574, Me.DataGridViewTextBoxColumn575, Me.DataGridViewTextBoxColumn576, Me.DataGridViewTextBoxColumn577, Me.DataGridViewTextBoxColumn578, Me.DataGridViewTextBoxColumn579, Me.DataGridViewTextBoxColumn580, Me.DataGridViewTextBoxColumn581, Me.DataGridViewTextBoxColumn582, Me.DataGridViewTextBoxColumn583, Me.DataGridViewTextBoxColumn584})
        Me.DataGridView16.DataSource = Me.KundenartikelBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView16.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView16.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView16.Name = "DataGridView16"
        Me.DataGridView16.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView16.TabIndex = 34
        '
        'DataGridViewTextBoxColumn569
        '
        Me.DataGridViewTextBoxColumn569.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn569.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn569.Name = "DataGridViewTextBoxColumn569"
        '
        'DataGridViewTextBoxColumn570
        '
        Me.DataGridViewTextBoxColumn570.DataPropertyName = "Nr"
        Me.DataGridViewTextBoxColumn570.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn570.Name = "DataGridViewTextBoxColumn570"
        '
        'DataGridViewTextBoxColumn571
        '
        Me.DataGridViewTextBoxColumn571.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn571.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn571.Name = "DataGridViewTextBoxColumn571"
        '
        'DataGridViewTextBoxColumn572
        '
        Me.DataGridViewTextBoxColumn572.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn572.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn572.Name = "DataGridViewTextBoxColumn572"
        '
        'DataGridViewTextBoxColumn573
        '
        Me.DataGridViewTextBoxColumn573.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn573.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn573.Name = "DataGridViewTextBoxColumn573"
        '
        'DataGridViewTextBoxColumn574
        '
        Me.DataGridViewTextBoxColumn574.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn574.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn574.Name = "DataGridViewTextBoxColumn574"
        '
        'DataGridViewTextBoxColumn575
        '
        Me.DataGridViewTextBoxColumn575.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn575.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn575.Name = "DataGridViewTextBoxColumn575"
        '
        'DataGridViewTextBoxColumn576
        '
        Me.DataGridViewTextBoxColumn576.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn576.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn576.Name = "DataGridViewTextBoxColumn576"
        '
        'DataGridViewTextBoxColumn577
        '
        Me.DataGridViewTextBoxColumn577.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn577.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn577.Name = "DataGridViewTextBoxColumn577"
        '
        'DataGridViewTextBoxColumn578
        '
        Me.DataGridViewTextBoxColumn578.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn578.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn578.Name = "DataGridViewTextBoxColumn578"
        '
        'DataGridViewTextBoxColumn579
        '
        Me.DataGridViewTextBoxColumn579.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn579.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn579.Name = "DataGridViewTextBoxColumn579"
        '
        'DataGridViewTextBoxColumn580
        '
        Me.DataGridViewTextBoxColumn580.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn580.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn580.Name = "DataGridViewTextBoxColumn580"
        '
        'DataGridViewTextBoxColumn581
        '
        Me.DataGridViewTextBoxColumn581.DataPropertyName = "VKBrutto"
        Me.DataGridViewTextBoxColumn581.HeaderText = "VKBrutto"
        Me.DataGridViewTextBoxColumn581.Name = "DataGridViewTextBoxColumn581"
        '
        'DataGridViewTextBoxColumn582
        '
        Me.DataGridViewTextBoxColumn582.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn582.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn582.Name = "DataGridViewTextBoxColumn582"
        '
        'DataGridViewTextBoxColumn583
        '
        Me.DataGridViewTextBoxColumn583.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn583.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn583.Name = "DataGridViewTextBoxColumn583"
        '
        'DataGridViewTextBoxColumn584
        '
        Me.DataGridViewTextBoxColumn584.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn584.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn584.Name = "DataGridViewTextBoxColumn584"
        '
        'TabPage40
        '
        Me.TabPage40.Controls.Add(Me.DataGridView17)
        Me.TabPage40.Location = New System.Drawing.Point(4, 24)
        Me.TabPage40.Name = "TabPage40"
        Me.TabPage40.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage40.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage40.TabIndex = 30
        Me.TabPage40.Text = "Links"
        Me.TabPage40.UseVisualStyleBackColor = True
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView17.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView17.AutoGenerateColumns = False
        Me.DataGridView17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn585, Me.DataGridViewTextBoxColumn586, Me.DataGridViewTextBoxColumn587})
        Me.DataGridView17.DataSource = Me.LinksBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView17.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView17.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView17.Name = "DataGridView17"
        Me.DataGridView17.Size = New System.Drawing.Size(1176, 304)
        Me.DataGridView17.TabIndex = 35
        '
        'DataGridViewTextBoxColumn585
        '
        Me.DataGridViewTextBoxColumn585.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn585.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn585.Name = "DataGridViewTextBoxColumn585"
        '
        'DataGridViewTextBoxColumn586
        '
        Me.DataGridViewTextBoxColumn586.DataPropertyName = "Link"
        Me.DataGridViewTextBoxColumn586.HeaderText = "Link"
        Me.DataGridViewTextBoxColumn586.Name = "DataGridViewTextBoxColumn586"
        '
        'DataGridViewTextBoxColumn587
        '
        Me.DataGridViewTextBoxColumn587.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn587.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn587.Name = "DataGridViewTextBoxColumn587"
        '
        'TabPage41
        '
        Me.TabPage41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage41.Controls.Add(Me.DataGridView18)
        Me.TabPage41.Location = New System.Drawing.Point(4, 24)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage41.TabIndex = 31
        Me.TabPage41.Text = "Vorgaenge"
        '
        'DataGridView18
        '
        Me.DataGridView18.AccessibleRole = System.Windows.Forms.AccessibleRole.Grip
        Me.DataGridView18.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView18.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView18.AutoGenerateColumns = False
        Me.DataGridView18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn588, Me.DataGridViewTextBoxColumn589, Me.DataGridViewTextBoxColumn617, Me.DataGridViewTextBoxColumn590, Me.DataGridViewTextBoxColumn591, Me.DataGridViewTextBoxColumn592, Me.DataGridViewTextBoxColumn593, Me.DataGridViewTextBoxColumn594, Me.DataGridViewTextBoxColumn595, Me.DataGridViewTextBoxColumn596, Me.DataGridViewTextBoxColumn597, Me.DataGridViewCheckBoxColumn59, Me.DataGridViewTextBoxColumn598, Me.DataGridViewCheckBoxColumn60, Me.DataGridViewTextBoxColumn599, Me.DataGridViewTextBoxColumn600, Me.DataGridViewTextBoxColumn601, Me.DataGridViewTextBoxColumn602, Me.DataGridViewCheckBoxColumn61, Me.DataGridViewTextBoxColumn603, Me.DataGridViewTextBoxColumn604, Me.DataGridViewTextBoxColumn605, Me.DataGridViewTextBoxColumn606, Me.DataGridViewCheckBoxColumn62, Me.DataGridViewTextBoxColumn607, Me.DataGridViewTextBoxColumn608, Me.DataGridViewTextBoxColumn609, Me.DataGridViewCheckBoxColumn63, Me.DataGridViewCheckBoxColumn64, Me.DataGridViewCheckBoxColumn65, Me.DataGridViewTextBoxColumn610, Me.DataGridViewCheckBoxColumn66, Me.DataGridViewCheckBoxColumn67, Me.DataGridViewCheckBoxColumn68, Me.DataGridViewTextBoxColumn611, Me.DataGridViewTextBoxColumn612, Me.DataGridViewTextBoxColumn613, Me.DataGridViewTextBoxColumn614, Me.DataGridViewTextBoxColumn615, Me.DataGridViewTextBoxColumn616, Me.DataGridViewCheckBoxColumn69, Me.DataGridViewCheckBoxColumn70, Me.DataGridViewTextBoxColumn618, Me.DataGridViewTextBoxColumn619, Me.DataGridViewTextBoxColumn620, Me.DataGridViewTextBoxColumn621, Me.DataGridViewTextBoxColumn622, Me.DataGridViewTextBoxColumn623})
        Me.DataGridView18.DataSource = Me.VorgaengeBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView18.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView18.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView18.Name = "DataGridView18"
        Me.DataGridView18.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView18.TabIndex = 1
        '
        'DataGridViewTextBoxColumn588
        '
        Me.DataGridViewTextBoxColumn588.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn588.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn588.Name = "DataGridViewTextBoxColumn588"
        '
        'DataGridViewTextBoxColumn589
        '
        Me.DataGridViewTextBoxColumn589.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn589.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn589.Name = "DataGridViewTextBoxColumn589"
        '
        'DataGridViewTextBoxColumn617
        '
        Me.DataGridViewTextBoxColumn617.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn617.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn617.Name = "DataGridViewTextBoxColumn617"
        '
        'DataGridViewTextBoxColumn590
        '
        Me.DataGridViewTextBoxColumn590.DataPropertyName = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn590.HeaderText = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn590.Name = "DataGridViewTextBoxColumn590"
        '
        'DataGridViewTextBoxColumn591
        '
        Me.DataGridViewTextBoxColumn591.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn591.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn591.Name = "DataGridViewTextBoxColumn591"
        '
        'DataGridViewTextBoxColumn592
        '
        Me.DataGridViewTextBoxColumn592.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn592.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn592.Name = "DataGridViewTextBoxColumn592"
        '
        'DataGridViewTextBoxColumn593
        '
        Me.DataGridViewTextBoxColumn593.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn593.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn593.Name = "DataGridViewTextBoxColumn593"
        '
        'DataGridViewTextBoxColumn594
        '
        Me.DataGridViewTextBoxColumn594.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn594.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn594.Name = "DataGridViewTextBoxColumn594"
        '
        'DataGridViewTextBoxColumn595
        '
        Me.DataGridViewTextBoxColumn595.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn595.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn595.Name = "DataGridViewTextBoxColumn595"
        '
        'DataGridViewTextBoxColumn596
        '
        Me.DataGridViewTextBoxColumn596.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn596.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn596.Name = "DataGridViewTextBoxColumn596"
        '
        'DataGridViewTextBoxColumn597
        '
        Me.DataGridViewTextBoxColumn597.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn597.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn597.Name = "DataGridViewTextBoxColumn597"
        '
        'DataGridViewCheckBoxColumn59
        '
        Me.DataGridViewCheckBoxColumn59.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn59.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn59.Name = "DataGridViewCheckBoxColumn59"
        '
        'DataGridViewTextBoxColumn598
        '
        Me.DataGridViewTextBoxColumn598.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn598.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn598.Name = "DataGridViewTextBoxColumn598"
        '
        'DataGridViewCheckBoxColumn60
        '
        Me.DataGridViewCheckBoxColumn60.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn60.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn60.Name = "DataGridViewCheckBoxColumn60"
        '
        'DataGridViewTextBoxColumn599
        '
        Me.DataGridViewTextBoxColumn599.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn599.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn599.Name = "DataGridViewTextBoxColumn599"
        '
        'DataGridViewTextBoxColumn600
        '
        Me.DataGridViewTextBoxColumn600.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn600.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn600.Name = "DataGridViewTextBoxColumn600"
        '
        'DataGridViewTextBoxColumn601
        '
        Me.DataGridViewTextBoxColumn601.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn601.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn601.Name = "DataGridViewTextBoxColumn601"
        '
        'DataGridViewTextBoxColumn602
        '
        Me.DataGridViewTextBoxColumn602.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn602.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn602.Name = "DataGridViewTextBoxColumn602"
        '
        'DataGridViewCheckBoxColumn61
        '
        Me.DataGridViewCheckBoxColumn61.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn61.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn61.Name = "DataGridViewCheckBoxColumn61"
        '
        'DataGridViewTextBoxColumn603
        '
        Me.DataGridViewTextBoxColumn603.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn603.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn603.Name = "DataGridViewTextBoxColumn603"
        '
        'DataGridViewTextBoxColumn604
        '
        Me.DataGridViewTextBoxColumn604.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn604.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn604.Name = "DataGridViewTextBoxColumn604"
        '
        'DataGridViewTextBoxColumn605
        '
        Me.DataGridViewTextBoxColumn605.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn605.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn605.Name = "DataGridViewTextBoxColumn605"
        '
        'DataGridViewTextBoxColumn606
        '
        Me.DataGridViewTextBoxColumn606.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn606.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn606.Name = "DataGridViewTextBoxColumn606"
        '
        'DataGridViewCheckBoxColumn62
        '
        Me.DataGridViewCheckBoxColumn62.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn62.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn62.Name = "DataGridViewCheckBoxColumn62"
        '
        'DataGridViewTextBoxColumn607
        '
        Me.DataGridViewTextBoxColumn607.DataPropertyName = "Vortext"
        Me.DataGridViewTextBoxColumn607.HeaderText = "Vortext"
        Me.DataGridViewTextBoxColumn607.Name = "DataGridViewTextBoxColumn607"
        '
        'DataGridViewTextBoxColumn608
        '
        Me.DataGridViewTextBoxColumn608.DataPropertyName = "Endtext"
        Me.DataGridViewTextBoxColumn608.HeaderText = "Endtext"
        Me.DataGridViewTextBoxColumn608.Name = "DataGridViewTextBoxColumn608"
        '
        'DataGridViewTextBoxColumn609
        '
        Me.DataGridViewTextBoxColumn609.DataPropertyName = "SchriftartVT"
        Me.DataGridViewTextBoxColumn609.HeaderText = "SchriftartVT"
        Me.DataGridViewTextBoxColumn609.Name = "DataGridViewTextBoxColumn609"
        '
        'DataGridViewCheckBoxColumn63
        '
        Me.DataGridViewCheckBoxColumn63.DataPropertyName = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn63.HeaderText = "SchriftstilFettVT"
        Me.DataGridViewCheckBoxColumn63.Name = "DataGridViewCheckBoxColumn63"
        '
        'DataGridViewCheckBoxColumn64
        '
        Me.DataGridViewCheckBoxColumn64.DataPropertyName = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn64.HeaderText = "SchriftstilKursivVT"
        Me.DataGridViewCheckBoxColumn64.Name = "DataGridViewCheckBoxColumn64"
        '
        'DataGridViewCheckBoxColumn65
        '
        Me.DataGridViewCheckBoxColumn65.DataPropertyName = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn65.HeaderText = "UnterstrichenVT"
        Me.DataGridViewCheckBoxColumn65.Name = "DataGridViewCheckBoxColumn65"
        '
        'DataGridViewTextBoxColumn610
        '
        Me.DataGridViewTextBoxColumn610.DataPropertyName = "SchriftartET"
        Me.DataGridViewTextBoxColumn610.HeaderText = "SchriftartET"
        Me.DataGridViewTextBoxColumn610.Name = "DataGridViewTextBoxColumn610"
        '
        'DataGridViewCheckBoxColumn66
        '
        Me.DataGridViewCheckBoxColumn66.DataPropertyName = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn66.HeaderText = "SchriftstilFettET"
        Me.DataGridViewCheckBoxColumn66.Name = "DataGridViewCheckBoxColumn66"
        '
        'DataGridViewCheckBoxColumn67
        '
        Me.DataGridViewCheckBoxColumn67.DataPropertyName = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn67.HeaderText = "SchriftstilKursivET"
        Me.DataGridViewCheckBoxColumn67.Name = "DataGridViewCheckBoxColumn67"
        '
        'DataGridViewCheckBoxColumn68
        '
        Me.DataGridViewCheckBoxColumn68.DataPropertyName = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn68.HeaderText = "UnterstrichenET"
        Me.DataGridViewCheckBoxColumn68.Name = "DataGridViewCheckBoxColumn68"
        '
        'DataGridViewTextBoxColumn611
        '
        Me.DataGridViewTextBoxColumn611.DataPropertyName = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn611.HeaderText = "SchriftgrösseVT"
        Me.DataGridViewTextBoxColumn611.Name = "DataGridViewTextBoxColumn611"
        '
        'DataGridViewTextBoxColumn612
        '
        Me.DataGridViewTextBoxColumn612.DataPropertyName = "FarbeVT"
        Me.DataGridViewTextBoxColumn612.HeaderText = "FarbeVT"
        Me.DataGridViewTextBoxColumn612.Name = "DataGridViewTextBoxColumn612"
        '
        'DataGridViewTextBoxColumn613
        '
        Me.DataGridViewTextBoxColumn613.DataPropertyName = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn613.HeaderText = "SchriftgrösseET"
        Me.DataGridViewTextBoxColumn613.Name = "DataGridViewTextBoxColumn613"
        '
        'DataGridViewTextBoxColumn614
        '
        Me.DataGridViewTextBoxColumn614.DataPropertyName = "FarbeET"
        Me.DataGridViewTextBoxColumn614.HeaderText = "FarbeET"
        Me.DataGridViewTextBoxColumn614.Name = "DataGridViewTextBoxColumn614"
        '
        'DataGridViewTextBoxColumn615
        '
        Me.DataGridViewTextBoxColumn615.DataPropertyName = "HerkunftNr"
        Me.DataGridViewTextBoxColumn615.HeaderText = "HerkunftNr"
        Me.DataGridViewTextBoxColumn615.Name = "DataGridViewTextBoxColumn615"
        '
        'DataGridViewTextBoxColumn616
        '
        Me.DataGridViewTextBoxColumn616.DataPropertyName = "HerkunftArt"
        Me.DataGridViewTextBoxColumn616.HeaderText = "HerkunftArt"
        Me.DataGridViewTextBoxColumn616.Name = "DataGridViewTextBoxColumn616"
        '
        'DataGridViewCheckBoxColumn69
        '
        Me.DataGridViewCheckBoxColumn69.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn69.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn69.Name = "DataGridViewCheckBoxColumn69"
        '
        'DataGridViewCheckBoxColumn70
        '
        Me.DataGridViewCheckBoxColumn70.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn70.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn70.Name = "DataGridViewCheckBoxColumn70"
        '
        'DataGridViewTextBoxColumn618
        '
        Me.DataGridViewTextBoxColumn618.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn618.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn618.Name = "DataGridViewTextBoxColumn618"
        '
        'DataGridViewTextBoxColumn619
        '
        Me.DataGridViewTextBoxColumn619.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn619.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn619.Name = "DataGridViewTextBoxColumn619"
        '
        'DataGridViewTextBoxColumn620
        '
        Me.DataGridViewTextBoxColumn620.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn620.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn620.Name = "DataGridViewTextBoxColumn620"
        '
        'DataGridViewTextBoxColumn621
        '
        Me.DataGridViewTextBoxColumn621.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn621.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn621.Name = "DataGridViewTextBoxColumn621"
        '
        'DataGridViewTextBoxColumn622
        '
        Me.DataGridViewTextBoxColumn622.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn622.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn622.Name = "DataGridViewTextBoxColumn622"
        '
        'DataGridViewTextBoxColumn623
        '
        Me.DataGridViewTextBoxColumn623.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn623.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn623.Name = "DataGridViewTextBoxColumn623"
        '
        'TabPage42
        '
        Me.TabPage42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage42.Controls.Add(Me.DataGridView19)
        Me.TabPage42.Location = New System.Drawing.Point(4, 24)
        Me.TabPage42.Name = "TabPage42"
        Me.TabPage42.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage42.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage42.TabIndex = 32
        Me.TabPage42.Text = "Vorgangspositionen"
        '
        'DataGridView19
        '
        Me.DataGridView19.AllowUserToOrderColumns = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView19.AutoGenerateColumns = False
        Me.DataGridView19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn624, Me.DataGridViewTextBoxColumn625, Me.DataGridViewTextBoxColumn626, Me.DataGridViewTextBoxColumn627, Me.DataGridViewTextBoxColumn628, Me.DataGridViewTextBoxColumn629, Me.DataGridViewTextBoxColumn630, Me.DataGridViewTextBoxColumn631, Me.DataGridViewTextBoxColumn632, Me.DataGridViewTextBoxColumn633, Me.DataGridViewTextBoxColumn634, Me.DataGridViewTextBoxColumn635, Me.DataGridViewTextBoxColumn636, Me.DataGridViewTextBoxColumn637, Me.DataGridViewTextBoxColumn638, Me.DataGridViewTextBoxColumn639, Me.DataGridViewTextBoxColumn640, Me.DataGridViewTextBoxColumn641, Me.DataGridViewTextBoxColumn642, Me.DataGridViewTextBoxColumn643, Me.DataGridViewTextBoxColumn644, Me.DataGridViewTextBoxColumn645, Me.DataGridViewTextBoxColumn646, Me.DataGridViewTextBoxColumn647, Me.DataGridViewTextBoxColumn648})
        Me.DataGridView19.DataSource = Me.VorgangsPositionenBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView19.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView19.Dock = System.Windows.Forms.DockStyle.Left
        Me.DataGridView19.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView19.Name = "DataGridView19"
        Me.DataGridView19.Size = New System.Drawing.Size(1180, 307)
        Me.DataGridView19.TabIndex = 42
        '
        'DataGridViewTextBoxColumn624
        '
        Me.DataGridViewTextBoxColumn624.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn624.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn624.Name = "DataGridViewTextBoxColumn624"
        '
        'DataGridViewTextBoxColumn625
        '
        Me.DataGridViewTextBoxColumn625.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn625.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn625.Name = "DataGridViewTextBoxColumn625"
        '
        'DataGridViewTextBoxColumn626
        '
        Me.DataGridViewTextBoxColumn626.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn626.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn626.Name = "DataGridViewTextBoxColumn626"
        '
        'DataGridViewTextBoxColumn627
        '
        Me.DataGridViewTextBoxColumn627.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn627.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn627.Name = "DataGridViewTextBoxColumn627"
        '
        'DataGridViewTextBoxColumn628
        '
        Me.DataGridViewTextBoxColumn628.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn628.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn628.Name = "DataGridViewTextBoxColumn628"
        '
        'DataGridViewTextBoxColumn629
        '
        Me.DataGridViewTextBoxColumn629.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn629.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn629.Name = "DataGridViewTextBoxColumn629"
        '
        'DataGridViewTextBoxColumn630
        '
        Me.DataGridViewTextBoxColumn630.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn630.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn630.Name = "DataGridViewTextBoxColumn630"
        '
        'DataGridViewTextBoxColumn631
        '
        Me.DataGridViewTextBoxColumn631.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn631.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn631.Name = "DataGridViewTextBoxColumn631"
        '
        'DataGridViewTextBoxColumn632
        '
        Me.DataGridViewTextBoxColumn632.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn632.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn632.Name = "DataGridViewTextBoxColumn632"
        '
        'DataGridViewTextBoxColumn633
        '
        Me.DataGridViewTextBoxColumn633.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn633.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn633.Name = "DataGridViewTextBoxColumn633"
        '
        'DataGridViewTextBoxColumn634
        '
        Me.DataGridViewTextBoxColumn634.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn634.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn634.Name = "DataGridViewTextBoxColumn634"
        '
        'DataGridViewTextBoxColumn635
        '
        Me.DataGridViewTextBoxColumn635.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn635.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn635.Name = "DataGridViewTextBoxColumn635"
        '
        'DataGridViewTextBoxColumn636
        '
        Me.DataGridViewTextBoxColumn636.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn636.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn636.Name = "DataGridViewTextBoxColumn636"
        '
        'DataGridViewTextBoxColumn637
        '
        Me.DataGridViewTextBoxColumn637.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn637.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn637.Name = "DataGridViewTextBoxColumn637"
        '
        'DataGridViewTextBoxColumn638
        '
        Me.DataGridViewTextBoxColumn638.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn638.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn638.Name = "DataGridViewTextBoxColumn638"
        '
        'DataGridViewTextBoxColumn639
        '
        Me.DataGridViewTextBoxColumn639.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn639.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn639.Name = "DataGridViewTextBoxColumn639"
        '
        'DataGridViewTextBoxColumn640
        '
        Me.DataGridViewTextBoxColumn640.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn640.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn640.Name = "DataGridViewTextBoxColumn640"
        '
        'DataGridViewTextBoxColumn641
        '
        Me.DataGridViewTextBoxColumn641.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn641.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn641.Name = "DataGridViewTextBoxColumn641"
        '
        'DataGridViewTextBoxColumn642
        '
        Me.DataGridViewTextBoxColumn642.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn642.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn642.Name = "DataGridViewTextBoxColumn642"
        '
        'DataGridViewTextBoxColumn643
        '
        Me.DataGridViewTextBoxColumn643.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn643.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn643.Name = "DataGridViewTextBoxColumn643"
        '
        'DataGridViewTextBoxColumn644
        '
        Me.DataGridViewTextBoxColumn644.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn644.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn644.Name = "DataGridViewTextBoxColumn644"
        '
        'DataGridViewTextBoxColumn645
        '
        Me.DataGridViewTextBoxColumn645.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn645.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn645.Name = "DataGridViewTextBoxColumn645"
        '
        'DataGridViewTextBoxColumn646
        '
        Me.DataGridViewTextBoxColumn646.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn646.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn646.Name = "DataGridViewTextBoxColumn646"
        '
        'DataGridViewTextBoxColumn647
        '
        Me.DataGridViewTextBoxColumn647.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn647.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn647.Name = "DataGridViewTextBoxColumn647"
        '
        'DataGridViewTextBoxColumn648
        '
        Me.DataGridViewTextBoxColumn648.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn648.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn648.Name = "DataGridViewTextBoxColumn648"
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage43.Controls.Add(Me.DataGridView20)
        Me.TabPage43.Location = New System.Drawing.Point(4, 24)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(1)
        Me.TabPage43.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage43.TabIndex = 33
        Me.TabPage43.Text = "VorgPosTemp"
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView20.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView20.AutoGenerateColumns = False
        Me.DataGridView20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn649, Me.DataGridViewTextBoxColumn650, Me.DataGridViewTextBoxColumn651, Me.DataGridViewTextBoxColumn652, Me.DataGridViewTextBoxColumn653, Me.DataGridViewTextBoxColumn654, Me.DataGridViewTextBoxColumn655, Me.DataGridViewTextBoxColumn656, Me.DataGridViewTextBoxColumn657, Me.DataGridViewTextBoxColumn658, Me.DataGridViewTextBoxColumn659, Me.DataGridViewTextBoxColumn660, Me.DataGridViewTextBoxColumn661, Me.DataGridViewTextBoxColumn662, Me.DataGridViewTextBoxColumn663, Me.DataGridViewTextBoxColumn664, Me.DataGridViewTextBoxColumn665, Me.DataGridViewTextBoxColumn666, Me.DataGridViewTextBoxColumn667, Me.DataGridViewTextBoxColumn668, Me.DataGridViewTextBoxColumn669, Me.DataGridViewTextBoxColumn670, Me.DataGridViewTextBoxColumn671, Me.DataGridViewTextBoxColumn672, Me.DataGridViewTextBoxColumn673})
        Me.DataGridView20.DataSource = Me.VorgPosTempBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView20.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView20.Location = New System.Drawing.Point(4, 4)
        Me.DataGridView20.Name = "DataGridView20"
        Me.DataGridView20.Size = New System.Drawing.Size(1178, 305)
        Me.DataGridView20.TabIndex = 43
        '
        'DataGridViewTextBoxColumn649
        '
        Me.DataGridViewTextBoxColumn649.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn649.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn649.Name = "DataGridViewTextBoxColumn649"
        '
        'DataGridViewTextBoxColumn650
        '
        Me.DataGridViewTextBoxColumn650.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn650.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn650.Name = "DataGridViewTextBoxColumn650"
        '
        'DataGridViewTextBoxColumn651
        '
        Me.DataGridViewTextBoxColumn651.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn651.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn651.Name = "DataGridViewTextBoxColumn651"
        '
        'DataGridViewTextBoxColumn652
        '
        Me.DataGridViewTextBoxColumn652.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn652.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn652.Name = "DataGridViewTextBoxColumn652"
        '
        'DataGridViewTextBoxColumn653
        '
        Me.DataGridViewTextBoxColumn653.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn653.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn653.Name = "DataGridViewTextBoxColumn653"
        '
        'DataGridViewTextBoxColumn654
        '
        Me.DataGridViewTextBoxColumn654.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn654.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn654.Name = "DataGridViewTextBoxColumn654"
        '
        'DataGridViewTextBoxColumn655
        '
        Me.DataGridViewTextBoxColumn655.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn655.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn655.Name = "DataGridViewTextBoxColumn655"
        '
        'DataGridViewTextBoxColumn656
        '
        Me.DataGridViewTextBoxColumn656.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn656.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn656.Name = "DataGridViewTextBoxColumn656"
        '
        'DataGridViewTextBoxColumn657
        '
        Me.DataGridViewTextBoxColumn657.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn657.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn657.Name = "DataGridViewTextBoxColumn657"
        '
        'DataGridViewTextBoxColumn658
        '
        Me.DataGridViewTextBoxColumn658.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn658.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn658.Name = "DataGridViewTextBoxColumn658"
        '
        'DataGridViewTextBoxColumn659
        '
        Me.DataGridViewTextBoxColumn659.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn659.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn659.Name = "DataGridViewTextBoxColumn659"
        '
        'DataGridViewTextBoxColumn660
        '
        Me.DataGridViewTextBoxColumn660.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn660.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn660.Name = "DataGridViewTextBoxColumn660"
        '
        'DataGridViewTextBoxColumn661
        '
        Me.DataGridViewTextBoxColumn661.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn661.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn661.Name = "DataGridViewTextBoxColumn661"
        '
        'DataGridViewTextBoxColumn662
        '
        Me.DataGridViewTextBoxColumn662.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn662.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn662.Name = "DataGridViewTextBoxColumn662"
        '
        'DataGridViewTextBoxColumn663
        '
        Me.DataGridViewTextBoxColumn663.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn663.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn663.Name = "DataGridViewTextBoxColumn663"
        '
        'DataGridViewTextBoxColumn664
        '
        Me.DataGridViewTextBoxColumn664.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn664.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn664.Name = "DataGridViewTextBoxColumn664"
        '
        'DataGridViewTextBoxColumn665
        '
        Me.DataGridViewTextBoxColumn665.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn665.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn665.Name = "DataGridViewTextBoxColumn665"
        '
        'DataGridViewTextBoxColumn666
        '
        Me.DataGridViewTextBoxColumn666.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn666.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn666.Name = "DataGridViewTextBoxColumn666"
        '
        'DataGridViewTextBoxColumn667
        '
        Me.DataGridViewTextBoxColumn667.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn667.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn667.Name = "DataGridViewTextBoxColumn667"
        '
        'DataGridViewTextBoxColumn668
        '
        Me.DataGridViewTextBoxColumn668.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn668.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn668.Name = "DataGridViewTextBoxColumn668"
        '
        'DataGridViewTextBoxColumn669
        '
        Me.DataGridViewTextBoxColumn669.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn669.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn669.Name = "DataGridViewTextBoxColumn669"
        '
        'DataGridViewTextBoxColumn670
        '
        Me.DataGridViewTextBoxColumn670.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn670.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn670.Name = "DataGridViewTextBoxColumn670"
        '
        'DataGridViewTextBoxColumn671
        '
        Me.DataGridViewTextBoxColumn671.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn671.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn671.Name = "DataGridViewTextBoxColumn671"
        '
        'DataGridViewTextBoxColumn672
        '
        Me.DataGridViewTextBoxColumn672.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn672.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn672.Name = "DataGridViewTextBoxColumn672"
        '
        'DataGridViewTextBoxColumn673
        '
        Me.DataGridViewTextBoxColumn673.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn673.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn673.Name = "DataGridViewTextBoxColumn673"
        '
        'TabPage44
        '
        Me.TabPage44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage44.Controls.Add(Me.DataGridView21)
        Me.TabPage44.Location = New System.Drawing.Point(4, 24)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(1232, 313)
        Me.TabPage44.TabIndex = 34
        Me.TabPage44.Text = "VorgTemp"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView21.AutoGenerateColumns = False
        Me.DataGridView21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn674, Me.DataGridViewTextBoxColumn675, Me.DataGridViewTextBoxColumn676, Me.DataGridViewTextBoxColumn677, Me.DataGridViewTextBoxColumn678, Me.DataGridViewTextBoxColumn679, Me.DataGridViewTextBoxColumn680, Me.DataGridViewTextBoxColumn681, Me.DataGridViewTextBoxColumn682, Me.DataGridViewTextBoxColumn683, Me.DataGridViewTextBoxColumn684, Me.DataGridViewCheckBoxColumn71, Me.DataGridViewTextBoxColumn685, Me.DataGridViewCheckBoxColumn72, Me.DataGridViewTextBoxColumn686, Me.DataGridViewTextBoxColumn687, Me.DataGridViewTextBoxColumn688, Me.DataGridViewTextBoxColumn689, Me.DataGridViewTextBoxColumn690, Me.DataGridViewTextBoxColumn691, Me.DataGridViewCheckBoxColumn73, Me.DataGridViewTextBoxColumn692, Me.DataGridViewTextBoxColumn693, Me.DataGridViewCheckBoxColumn74, Me.DataGridViewTextBoxColumn694, Me.DataGridViewTextBoxColumn695, Me.DataGridViewTextBoxColumn696, Me.DataGridViewCheckBoxColumn75, Me.DataGridViewCheckBoxColumn76, Me.DataGridViewCheckBoxColumn77, Me.DataGridViewTextBoxColumn697, Me.DataGridViewTextBoxColumn698, Me.DataGridViewTextBoxColumn699, Me.DataGridViewTextBoxColumn700, Me.DataGridViewCheckBoxColumn78, Me.DataGridViewCheckBoxColumn79, Me.DataGridViewCheckBoxColumn80, Me.DataGridViewTextBoxColumn701, Me.DataGridViewTextBoxColumn702, Me.DataGridViewTextBoxColumn703, Me.DataGridViewCheckBoxColumn81, Me.DataGridViewCheckBoxColumn82, Me.DataGridViewTextBoxColumn704, Me.DataGridViewTextBoxColumn705, Me.DataGridViewTextBoxColumn706, Me.DataGridViewTextBoxColumn707, Me.DataGridViewTextBoxColumn708, Me.DataGridViewTextBoxColumn709})
        Me.DataGridView21.DataSource = Me.VorgTempBindingSource
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView21.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView21.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView21.Name = "DataGridView21"
        Me.DataGridView21.Size = New System.Drawing.Size(1176, 301)
        Me.DataGridView21.TabIndex = 44
        '
        'DataGridViewTextBoxColumn674
        '
        Me.DataGridViewTextBoxColumn674.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn674.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn674.Name = "DataGridViewTextBoxColumn674"
        '
        'DataGridViewTextBoxColumn675
        '
        Me.DataGridViewTextBoxColumn675.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn675.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn675.Name = "DataGridViewTextBoxColumn675"
        '
        'DataGridViewTextBoxColumn676
        '
        Me.DataGridViewTextBoxColumn676.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn676.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn676.Name = "DataGridViewTextBoxColumn676"
        '
        'DataGridViewTextBoxColumn677
        '
        Me.DataGridViewTextBoxColumn677.DataPropertyName = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn677.HeaderText = "VorgangsDatum"
        Me.DataGridViewTextBoxColumn677.Name = "DataGridViewTextBoxColumn677"
        '
        'DataGridViewTextBoxColumn678
        '
        Me.DataGridViewTextBoxColumn678.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn678.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn678.Name = "DataGridViewTextBoxColumn678"
        '
        'DataGridViewTextBoxColumn679
        '
        Me.DataGridViewTextBoxColumn679.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn679.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn679.Name = "DataGridViewTextBoxColumn679"
        '
        'DataGridViewTextBoxColumn680
        '
        Me.DataGridViewTextBoxColumn680.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn680.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn680.Name = "DataGridViewTextBoxColumn680"
        '
        'DataGridViewTextBoxColumn681
        '
        Me.DataGridViewTextBoxColumn681.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn681.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn681.Name = "DataGridViewTextBoxColumn681"
        '
        'DataGridViewTextBoxColumn682
        '
        Me.DataGridViewTextBoxColumn682.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn682.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn682.Name = "DataGridViewTextBoxColumn682"
        '
        'DataGridViewTextBoxColumn683
        '
        Me.DataGridViewTextBoxColumn683.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn683.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn683.Name = "DataGridViewTextBoxColumn683"
        '
        'DataGridViewTextBoxColumn684
        '
        Me.DataGridViewTextBoxColumn684.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn684.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn684.Name = "DataGridViewTextBoxColumn684"
        '
        'DataGridViewCheckBoxColumn71
        '
        Me.DataGridViewCheckBoxColumn71.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn71.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn71.Name = "DataGridViewCheckBoxColumn71"
        '
        'DataGridViewTextBoxColumn685
        '
        Me.DataGridViewTextBoxColumn685.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn685.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn685.Name = "DataGridViewTextBoxColumn685"
        '
        'DataGridViewCheckBoxColumn72
        '
        Me.DataGridViewCheckBoxColumn72.DataPropertyName = "imRABuch"
    End Sub
End Class
