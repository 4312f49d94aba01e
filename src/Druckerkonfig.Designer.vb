<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Druckerkonfig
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
        Dim PCLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Druckerkonfig))
        Me.PrintConfigDataGridView = New System.Windows.Forms.DataGridView()
        Me.PC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anzahl1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckerOriginal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anzahl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckerKopie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mitVorschau = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PrintConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.PCTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxPrinter1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownPrinter1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownPrinter2 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxPrinter2 = New System.Windows.Forms.ComboBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.PrintConfigTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.PrintConfigTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.CheckBoxVorschau = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        PCLabel = New System.Windows.Forms.Label()
        CType(Me.PrintConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPrinter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPrinter2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PCLabel
        '
        PCLabel.AutoSize = True
        PCLabel.Location = New System.Drawing.Point(12, 9)
        PCLabel.Name = "PCLabel"
        PCLabel.Size = New System.Drawing.Size(24, 13)
        PCLabel.TabIndex = 1
        PCLabel.Text = "PC:"
        '
        'PrintConfigDataGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PrintConfigDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.PrintConfigDataGridView.AutoGenerateColumns = False
        Me.PrintConfigDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrintConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PC, Me.VorgangsArt, Me.Anzahl1, Me.DruckerOriginal, Me.Anzahl2, Me.DruckerKopie, Me.mitVorschau})
        Me.PrintConfigDataGridView.DataSource = Me.PrintConfigBindingSource
        Me.PrintConfigDataGridView.Location = New System.Drawing.Point(15, 32)
        Me.PrintConfigDataGridView.MultiSelect = False
        Me.PrintConfigDataGridView.Name = "PrintConfigDataGridView"
        Me.PrintConfigDataGridView.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.AliceBlue
        Me.PrintConfigDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.PrintConfigDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrintConfigDataGridView.Size = New System.Drawing.Size(841, 220)
        Me.PrintConfigDataGridView.TabIndex = 1
        '
        'PC
        '
        Me.PC.DataPropertyName = "PC"
        Me.PC.HeaderText = "PC"
        Me.PC.Name = "PC"
        Me.PC.ReadOnly = True
        Me.PC.Visible = False
        '
        'VorgangsArt
        '
        Me.VorgangsArt.DataPropertyName = "VorgangsArt"
        Me.VorgangsArt.HeaderText = "VorgangsArt"
        Me.VorgangsArt.Name = "VorgangsArt"
        Me.VorgangsArt.ReadOnly = True
        '
        'Anzahl1
        '
        Me.Anzahl1.DataPropertyName = "Anzahl1"
        Me.Anzahl1.HeaderText = "Anzahl"
        Me.Anzahl1.Name = "Anzahl1"
        Me.Anzahl1.ReadOnly = True
        Me.Anzahl1.Width = 50
        '
        'DruckerOriginal
        '
        Me.DruckerOriginal.DataPropertyName = "DruckerOriginal"
        Me.DruckerOriginal.HeaderText = "Drucker Original"
        Me.DruckerOriginal.Name = "DruckerOriginal"
        Me.DruckerOriginal.ReadOnly = True
        Me.DruckerOriginal.Width = 250
        '
        'Anzahl2
        '
        Me.Anzahl2.DataPropertyName = "Anzahl2"
        Me.Anzahl2.HeaderText = "Anzahl"
        Me.Anzahl2.Name = "Anzahl2"
        Me.Anzahl2.ReadOnly = True
        Me.Anzahl2.Width = 50
        '
        'DruckerKopie
        '
        Me.DruckerKopie.DataPropertyName = "DruckerKopie"
        Me.DruckerKopie.HeaderText = "Drucker Kopie"
        Me.DruckerKopie.Name = "DruckerKopie"
        Me.DruckerKopie.ReadOnly = True
        Me.DruckerKopie.Width = 250
        '
        'mitVorschau
        '
        Me.mitVorschau.DataPropertyName = "mitVorschau"
        Me.mitVorschau.HeaderText = "mitVorschau"
        Me.mitVorschau.Name = "mitVorschau"
        Me.mitVorschau.ReadOnly = True
        '
        'PrintConfigBindingSource
        '
        Me.PrintConfigBindingSource.DataMember = "PrintConfig"
        Me.PrintConfigBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PCTextBox
        '
        Me.PCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintConfigBindingSource, "PC", True))
        Me.PCTextBox.Location = New System.Drawing.Point(42, 6)
        Me.PCTextBox.Name = "PCTextBox"
        Me.PCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PCTextBox.TabIndex = 2
        '
        'ComboBoxPrinter1
        '
        Me.ComboBoxPrinter1.FormattingEnabled = True
        Me.ComboBoxPrinter1.Location = New System.Drawing.Point(209, 5)
        Me.ComboBoxPrinter1.Name = "ComboBoxPrinter1"
        Me.ComboBoxPrinter1.Size = New System.Drawing.Size(250, 21)
        Me.ComboBoxPrinter1.TabIndex = 3
        '
        'NumericUpDownPrinter1
        '
        Me.NumericUpDownPrinter1.Location = New System.Drawing.Point(160, 5)
        Me.NumericUpDownPrinter1.Name = "NumericUpDownPrinter1"
        Me.NumericUpDownPrinter1.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDownPrinter1.TabIndex = 4
        '
        'NumericUpDownPrinter2
        '
        Me.NumericUpDownPrinter2.Location = New System.Drawing.Point(463, 5)
        Me.NumericUpDownPrinter2.Name = "NumericUpDownPrinter2"
        Me.NumericUpDownPrinter2.Size = New System.Drawing.Size(45, 20)
        Me.NumericUpDownPrinter2.TabIndex = 5
        '
        'ComboBoxPrinter2
        '
        Me.ComboBoxPrinter2.FormattingEnabled = True
        Me.ComboBoxPrinter2.Location = New System.Drawing.Point(512, 5)
        Me.ComboBoxPrinter2.Name = "ComboBoxPrinter2"
        Me.ComboBoxPrinter2.Size = New System.Drawing.Size(250, 21)
        Me.ComboBoxPrinter2.TabIndex = 6
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(862, 6)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(39, 20)
        Me.ButtonOK.TabIndex = 7
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSpeichern.Location = New System.Drawing.Point(15, 264)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(886, 34)
        Me.ButtonSpeichern.TabIndex = 8
        Me.ButtonSpeichern.Text = "Speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'PrintConfigTableAdapter
        '
        Me.PrintConfigTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BankenTableAdapter = Nothing
        Me.TableAdapterManager.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Nothing
        Me.TableAdapterManager.MEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.NetLocksTableAdapter = Nothing
        Me.TableAdapterManager.PrintConfigTableAdapter = Me.PrintConfigTableAdapter
        Me.TableAdapterManager.SperrKZTableAdapter = Nothing
        Me.TableAdapterManager.SteuerSaetzeTableAdapter = Nothing
        Me.TableAdapterManager.TextbausteineTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VorgaengeTableAdapter = Nothing
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'CheckBoxVorschau
        '
        Me.CheckBoxVorschau.AutoSize = True
        Me.CheckBoxVorschau.Location = New System.Drawing.Point(785, 9)
        Me.CheckBoxVorschau.Name = "CheckBoxVorschau"
        Me.CheckBoxVorschau.Size = New System.Drawing.Size(71, 17)
        Me.CheckBoxVorschau.TabIndex = 9
        Me.CheckBoxVorschau.Text = "Vorschau"
        Me.ToolTip1.SetToolTip(Me.CheckBoxVorschau, "Dies ist eine Vorbelegung, die im Vorgang geändert werden kann.")
        Me.CheckBoxVorschau.UseVisualStyleBackColor = True
        '
        'Druckerkonfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 310)
        Me.Controls.Add(Me.CheckBoxVorschau)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ComboBoxPrinter2)
        Me.Controls.Add(Me.NumericUpDownPrinter2)
        Me.Controls.Add(Me.NumericUpDownPrinter1)
        Me.Controls.Add(Me.ComboBoxPrinter1)
        Me.Controls.Add(PCLabel)
        Me.Controls.Add(Me.PCTextBox)
        Me.Controls.Add(Me.PrintConfigDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Druckerkonfig"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Druckerkonfiguration"
        CType(Me.PrintConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPrinter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPrinter2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents PrintConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintConfigTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.PrintConfigTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PrintConfigDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents PCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxPrinter1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDownPrinter1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownPrinter2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxPrinter2 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonSpeichern As System.Windows.Forms.Button
    Friend WithEvents PC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VorgangsArt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anzahl1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DruckerOriginal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Anzahl2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DruckerKopie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mitVorschau As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CheckBoxVorschau As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
