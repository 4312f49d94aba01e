<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DokArch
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
        Dim IDLabel As System.Windows.Forms.Label
        Dim KNrLabel As System.Windows.Forms.Label
        Dim BezeichnungLabel As System.Windows.Forms.Label
        Dim DokArtLabel As System.Windows.Forms.Label
        Dim DateinameLabel As System.Windows.Forms.Label
        Dim DatumLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DokArch))
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.DokArchivBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.KNrTextBox = New System.Windows.Forms.TextBox()
        Me.BezeichnungTextBox = New System.Windows.Forms.TextBox()
        Me.DokArtComboBox = New System.Windows.Forms.ComboBox()
        Me.DateinameTextBox = New System.Windows.Forms.TextBox()
        Me.DatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonÖffnen = New System.Windows.Forms.Button()
        Me.ButtonDokNeu = New System.Windows.Forms.Button()
        Me.ListBoxVorlagen = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DokArchivTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.DokArchivTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.Button1 = New System.Windows.Forms.Button()
        IDLabel = New System.Windows.Forms.Label()
        KNrLabel = New System.Windows.Forms.Label()
        BezeichnungLabel = New System.Windows.Forms.Label()
        DokArtLabel = New System.Windows.Forms.Label()
        DateinameLabel = New System.Windows.Forms.Label()
        DatumLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        CType(Me.DokArchivBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.Location = New System.Drawing.Point(33, 33)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(21, 13)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'KNrLabel
        '
        KNrLabel.AutoSize = True
        KNrLabel.Location = New System.Drawing.Point(33, 59)
        KNrLabel.Name = "KNrLabel"
        KNrLabel.Size = New System.Drawing.Size(28, 13)
        KNrLabel.TabIndex = 3
        KNrLabel.Text = "KNr:"
        '
        'BezeichnungLabel
        '
        BezeichnungLabel.AutoSize = True
        BezeichnungLabel.Location = New System.Drawing.Point(33, 85)
        BezeichnungLabel.Name = "BezeichnungLabel"
        BezeichnungLabel.Size = New System.Drawing.Size(72, 13)
        BezeichnungLabel.TabIndex = 5
        BezeichnungLabel.Text = "Bezeichnung:"
        '
        'DokArtLabel
        '
        DokArtLabel.AutoSize = True
        DokArtLabel.Location = New System.Drawing.Point(33, 111)
        DokArtLabel.Name = "DokArtLabel"
        DokArtLabel.Size = New System.Drawing.Size(46, 13)
        DokArtLabel.TabIndex = 7
        DokArtLabel.Text = "Dok Art:"
        '
        'DateinameLabel
        '
        DateinameLabel.AutoSize = True
        DateinameLabel.Location = New System.Drawing.Point(33, 138)
        DateinameLabel.Name = "DateinameLabel"
        DateinameLabel.Size = New System.Drawing.Size(61, 13)
        DateinameLabel.TabIndex = 9
        DateinameLabel.Text = "Dateiname:"
        '
        'DatumLabel
        '
        DatumLabel.AutoSize = True
        DatumLabel.Location = New System.Drawing.Point(33, 165)
        DatumLabel.Name = "DatumLabel"
        DatumLabel.Size = New System.Drawing.Size(41, 13)
        DatumLabel.TabIndex = 11
        DatumLabel.Text = "Datum:"
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.Location = New System.Drawing.Point(33, 190)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(64, 13)
        BemerkungLabel.TabIndex = 13
        BemerkungLabel.Text = "Bemerkung:"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "ID", True))
        Me.IDTextBox.Location = New System.Drawing.Point(111, 30)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.ReadOnly = True
        Me.IDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IDTextBox.TabIndex = 2
        '
        'DokArchivBindingSource
        '
        Me.DokArchivBindingSource.DataMember = "DokArchiv"
        Me.DokArchivBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KNrTextBox
        '
        Me.KNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "KNr", True))
        Me.KNrTextBox.Location = New System.Drawing.Point(111, 56)
        Me.KNrTextBox.Name = "KNrTextBox"
        Me.KNrTextBox.ReadOnly = True
        Me.KNrTextBox.Size = New System.Drawing.Size(200, 20)
        Me.KNrTextBox.TabIndex = 4
        '
        'BezeichnungTextBox
        '
        Me.BezeichnungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "Bezeichnung", True))
        Me.BezeichnungTextBox.Location = New System.Drawing.Point(111, 82)
        Me.BezeichnungTextBox.Name = "BezeichnungTextBox"
        Me.BezeichnungTextBox.Size = New System.Drawing.Size(200, 20)
        Me.BezeichnungTextBox.TabIndex = 6
        '
        'DokArtComboBox
        '
        Me.DokArtComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "DokArt", True))
        Me.DokArtComboBox.FormattingEnabled = True
        Me.DokArtComboBox.Location = New System.Drawing.Point(111, 108)
        Me.DokArtComboBox.Name = "DokArtComboBox"
        Me.DokArtComboBox.Size = New System.Drawing.Size(200, 21)
        Me.DokArtComboBox.TabIndex = 8
        '
        'DateinameTextBox
        '
        Me.DateinameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "Dateiname", True))
        Me.DateinameTextBox.Location = New System.Drawing.Point(111, 135)
        Me.DateinameTextBox.Name = "DateinameTextBox"
        Me.DateinameTextBox.ReadOnly = True
        Me.DateinameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DateinameTextBox.TabIndex = 10
        '
        'DatumDateTimePicker
        '
        Me.DatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DokArchivBindingSource, "Datum", True))
        Me.DatumDateTimePicker.Location = New System.Drawing.Point(111, 161)
        Me.DatumDateTimePicker.Name = "DatumDateTimePicker"
        Me.DatumDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DatumDateTimePicker.TabIndex = 12
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DokArchivBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(111, 187)
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.Size = New System.Drawing.Size(200, 154)
        Me.BemerkungTextBox.TabIndex = 14
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(16, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(788, 699)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("", System.UriKind.Relative)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(335, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 705)
        Me.Panel1.TabIndex = 18
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(197, 308)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(456, 150)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vorschau" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nicht mö" & _
    "glich"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonÖffnen
        '
        Me.ButtonÖffnen.Location = New System.Drawing.Point(111, 347)
        Me.ButtonÖffnen.Name = "ButtonÖffnen"
        Me.ButtonÖffnen.Size = New System.Drawing.Size(200, 23)
        Me.ButtonÖffnen.TabIndex = 19
        Me.ButtonÖffnen.Text = "Dokument öffnen"
        Me.ButtonÖffnen.UseVisualStyleBackColor = True
        '
        'ButtonDokNeu
        '
        Me.ButtonDokNeu.Enabled = False
        Me.ButtonDokNeu.Location = New System.Drawing.Point(111, 533)
        Me.ButtonDokNeu.Name = "ButtonDokNeu"
        Me.ButtonDokNeu.Size = New System.Drawing.Size(200, 23)
        Me.ButtonDokNeu.TabIndex = 20
        Me.ButtonDokNeu.Text = "neues Dokument erzeugen"
        Me.ButtonDokNeu.UseVisualStyleBackColor = True
        Me.ButtonDokNeu.Visible = False
        '
        'ListBoxVorlagen
        '
        Me.ListBoxVorlagen.FormattingEnabled = True
        Me.ListBoxVorlagen.Location = New System.Drawing.Point(114, 393)
        Me.ListBoxVorlagen.Name = "ListBoxVorlagen"
        Me.ListBoxVorlagen.Size = New System.Drawing.Size(197, 134)
        Me.ListBoxVorlagen.TabIndex = 21
        Me.ListBoxVorlagen.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(114, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Vorlage wählen :"
        Me.Label1.Visible = False
        '
        'DokArchivTableAdapter
        '
        Me.DokArchivTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.BuchungenTableAdapter = Nothing
        Me.TableAdapterManager.DokArchivTableAdapter = Me.DokArchivTableAdapter
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 659)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 56)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'DokArch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1169, 729)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxVorlagen)
        Me.Controls.Add(Me.ButtonDokNeu)
        Me.Controls.Add(Me.ButtonÖffnen)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(KNrLabel)
        Me.Controls.Add(Me.KNrTextBox)
        Me.Controls.Add(BezeichnungLabel)
        Me.Controls.Add(Me.BezeichnungTextBox)
        Me.Controls.Add(DokArtLabel)
        Me.Controls.Add(Me.DokArtComboBox)
        Me.Controls.Add(DateinameLabel)
        Me.Controls.Add(Me.DateinameTextBox)
        Me.Controls.Add(DatumLabel)
        Me.Controls.Add(Me.DatumDateTimePicker)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DokArch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DokArch"
        CType(Me.DokArchivBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents DokArchivBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DokArchivTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.DokArchivTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BezeichnungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DokArtComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateinameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonÖffnen As System.Windows.Forms.Button
    Friend WithEvents ButtonDokNeu As System.Windows.Forms.Button
    Friend WithEvents ListBoxVorlagen As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
