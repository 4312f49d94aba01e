<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Abschläge
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Abschläge))
        Me.BuchungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextBoxOberbegriff = New System.Windows.Forms.TextBox()
        Me.AbschlägeDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonÜbernahme = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonLöschen = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AbschlägeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rechnungsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuchungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuchungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.AbschlägeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AbschlägeTableAdapter()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IDAb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.offizielleVorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRabAb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsnummerAb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Schlussrechnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbschlägeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbschlägeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BuchungenDataGridView
        '
        Me.BuchungenDataGridView.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BuchungenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.BuchungenDataGridView.AutoGenerateColumns = False
        Me.BuchungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuchungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataGridViewTextBoxColumn2, Me.Rechnungsnummer, Me.KundenNr, Me.VKSummeRab, Me.Vorgangsnummer, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.BuchungenDataGridView.DataSource = Me.BuchungenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BuchungenDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BuchungenDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.BuchungenDataGridView.Location = New System.Drawing.Point(12, 379)
        Me.BuchungenDataGridView.MultiSelect = False
        Me.BuchungenDataGridView.Name = "BuchungenDataGridView"
        Me.BuchungenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BuchungenDataGridView.Size = New System.Drawing.Size(547, 220)
        Me.BuchungenDataGridView.TabIndex = 1
        '
        'TextBoxOberbegriff
        '
        Me.TextBoxOberbegriff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOberbegriff.Location = New System.Drawing.Point(12, 353)
        Me.TextBoxOberbegriff.Name = "TextBoxOberbegriff"
        Me.TextBoxOberbegriff.Size = New System.Drawing.Size(547, 22)
        Me.TextBoxOberbegriff.TabIndex = 2
        '
        'AbschlägeDataGridView
        '
        Me.AbschlägeDataGridView.AutoGenerateColumns = False
        Me.AbschlägeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AbschlägeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDAb, Me.offizielleVorgangsnummer, Me.DataGridViewTextBoxColumn47, Me.VKSummeRabAb, Me.VorgangsnummerAb, Me.Schlussrechnung})
        Me.AbschlägeDataGridView.DataSource = Me.AbschlägeBindingSource
        Me.AbschlägeDataGridView.Location = New System.Drawing.Point(12, 38)
        Me.AbschlägeDataGridView.MultiSelect = False
        Me.AbschlägeDataGridView.Name = "AbschlägeDataGridView"
        Me.AbschlägeDataGridView.ReadOnly = True
        Me.AbschlägeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AbschlägeDataGridView.Size = New System.Drawing.Size(495, 220)
        Me.AbschlägeDataGridView.TabIndex = 2
        '
        'ButtonÜbernahme
        '
        Me.ButtonÜbernahme.Location = New System.Drawing.Point(12, 323)
        Me.ButtonÜbernahme.Name = "ButtonÜbernahme"
        Me.ButtonÜbernahme.Size = New System.Drawing.Size(158, 23)
        Me.ButtonÜbernahme.TabIndex = 3
        Me.ButtonÜbernahme.Text = "Rechnung übernehmen"
        Me.ButtonÜbernahme.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Wingdings", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Location = New System.Drawing.Point(47, 261)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 71)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Ù"
        '
        'ButtonLöschen
        '
        Me.ButtonLöschen.Location = New System.Drawing.Point(349, 264)
        Me.ButtonLöschen.Name = "ButtonLöschen"
        Me.ButtonLöschen.Size = New System.Drawing.Size(158, 23)
        Me.ButtonLöschen.TabIndex = 5
        Me.ButtonLöschen.Text = "Rechnung entfernen"
        Me.ButtonLöschen.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Wingdings", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(384, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 71)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Ú"
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Location = New System.Drawing.Point(585, 38)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(95, 32)
        Me.ButtonEnde.TabIndex = 7
        Me.ButtonEnde.Text = "Fertig"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(565, 495)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 104)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Wählen Sie hier" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "die gewünschte(n)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rechnung(en) au" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mit Doppelclick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "können Sie die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rechnung in die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "obere Liste über" & _
    "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nehmen."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Wingdings", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label4.Location = New System.Drawing.Point(565, 428)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 71)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "×"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(513, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 104)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Wählen Sie die Abschläge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aus der unteren Liste in der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "richtigen z" & _
    "eitlichen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reihenfolge aus." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die niedrigste " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rechnun" & _
    "gsnummer muss" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "oben in der Liste stehen," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "die Höchste Unten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(249, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "bereits berechnete Abschläge"
        '
        'AbschlägeBindingSource
        '
        Me.AbschlägeBindingSource.DataMember = "Abschläge"
        Me.AbschlägeBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'Rechnungsnummer
        '
        Me.Rechnungsnummer.DataPropertyName = "offizielleVorgangsnummer"
        Me.Rechnungsnummer.HeaderText = "Rechnungsnummer"
        Me.Rechnungsnummer.Name = "Rechnungsnummer"
        Me.Rechnungsnummer.ReadOnly = True
        '
        'KundenNr
        '
        Me.KundenNr.DataPropertyName = "KundenNr"
        Me.KundenNr.HeaderText = "KundenNr"
        Me.KundenNr.Name = "KundenNr"
        Me.KundenNr.ReadOnly = True
        '
        'VKSummeRab
        '
        Me.VKSummeRab.DataPropertyName = "VKSummeRab"
        Me.VKSummeRab.HeaderText = "Nettosumme"
        Me.VKSummeRab.Name = "VKSummeRab"
        Me.VKSummeRab.ReadOnly = True
        '
        'Vorgangsnummer
        '
        Me.Vorgangsnummer.DataPropertyName = "Vorgangsnummer"
        Me.Vorgangsnummer.HeaderText = "Vorgangsnummer"
        Me.Vorgangsnummer.Name = "Vorgangsnummer"
        Me.Vorgangsnummer.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn8.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn9.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Visible = False
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn12.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Visible = False
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.Visible = False
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        Me.DataGridViewCheckBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn16.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn20.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Visible = False
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "DatumNetto"
        Me.DataGridViewTextBoxColumn21.HeaderText = "DatumNetto"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "BetragNetto"
        Me.DataGridViewTextBoxColumn22.HeaderText = "BetragNetto"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DatumSKto1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "DatumSKto1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "BetragSkto1"
        Me.DataGridViewTextBoxColumn26.HeaderText = "BetragSkto1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DatumSkto2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "DatumSkto2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "BetragSkto2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "BetragSkto2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn31.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DatumFT"
        Me.DataGridViewTextBoxColumn32.HeaderText = "DatumFT"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "BetragFT"
        Me.DataGridViewTextBoxColumn33.HeaderText = "BetragFT"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Mahnstufe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Mahnstufe"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "BetragOffen"
        Me.DataGridViewTextBoxColumn36.HeaderText = "BetragOffen"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "gewSkonti"
        Me.DataGridViewTextBoxColumn37.HeaderText = "gewSkonti"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "erledigt"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "erledigt"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Visible = False
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "bebucht"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "bebucht"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        Me.DataGridViewCheckBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Zahldatum"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Zahldatum"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Zahlart"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Zahlart"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Bank"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Bank"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Zahlbetrag"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "BuText"
        Me.DataGridViewTextBoxColumn43.HeaderText = "BuText"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn44.HeaderText = "ERextBelegNr"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn45.HeaderText = "LetztesMahndatum"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        Me.DataGridViewTextBoxColumn45.Visible = False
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
        Me.TableAdapterManager.BuchungenTableAdapter = Me.BuchungenTableAdapter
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
        Me.TableAdapterManager.VorgaengeTableAdapter = Nothing
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'AbschlägeTableAdapter
        '
        Me.AbschlägeTableAdapter.ClearBeforeFill = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(523, 233)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Label7"
        '
        'IDAb
        '
        Me.IDAb.DataPropertyName = "ID"
        Me.IDAb.HeaderText = "ID"
        Me.IDAb.Name = "IDAb"
        Me.IDAb.ReadOnly = True
        Me.IDAb.Visible = False
        '
        'offizielleVorgangsnummer
        '
        Me.offizielleVorgangsnummer.DataPropertyName = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.HeaderText = "Rechnungsnummer"
        Me.offizielleVorgangsnummer.Name = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn47.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        Me.DataGridViewTextBoxColumn47.Width = 80
        '
        'VKSummeRabAb
        '
        Me.VKSummeRabAb.DataPropertyName = "VKSummeRab"
        Me.VKSummeRabAb.HeaderText = "Nettosumme"
        Me.VKSummeRabAb.Name = "VKSummeRabAb"
        Me.VKSummeRabAb.ReadOnly = True
        Me.VKSummeRabAb.Width = 80
        '
        'VorgangsnummerAb
        '
        Me.VorgangsnummerAb.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerAb.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerAb.Name = "VorgangsnummerAb"
        Me.VorgangsnummerAb.ReadOnly = True
        '
        'Schlussrechnung
        '
        Me.Schlussrechnung.DataPropertyName = "Schlussrechnung"
        Me.Schlussrechnung.HeaderText = "Schlussrechnung"
        Me.Schlussrechnung.Name = "Schlussrechnung"
        Me.Schlussrechnung.ReadOnly = True
        '
        'Abschläge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 619)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.ButtonLöschen)
        Me.Controls.Add(Me.ButtonÜbernahme)
        Me.Controls.Add(Me.AbschlägeDataGridView)
        Me.Controls.Add(Me.TextBoxOberbegriff)
        Me.Controls.Add(Me.BuchungenDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Abschläge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Abschläge"
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbschlägeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbschlägeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents BuchungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BuchungenTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BuchungenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxOberbegriff As System.Windows.Forms.TextBox
    Friend WithEvents AbschlägeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AbschlägeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.AbschlägeTableAdapter
    Friend WithEvents AbschlägeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonÜbernahme As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rechnungsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundenNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKSummeRab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Vorgangsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonLöschen As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonEnde As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents IDAb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents offizielleVorgangsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VKSummeRabAb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VorgangsnummerAb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Schlussrechnung As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
