<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vorgangstexte
    Inherits System.Windows.Forms.Form

    'Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim VortextLabel As System.Windows.Forms.Label
        Dim EndtextLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim SchriftgrösseLabel As System.Windows.Forms.Label
        Dim SchriftstilFettLabel As System.Windows.Forms.Label
        Dim SchriftstilKursivLabel As System.Windows.Forms.Label
        Dim UnterstrichenLabel As System.Windows.Forms.Label
        Dim SchriftgrösseETLabel As System.Windows.Forms.Label
        Dim SchriftstilFettETLabel As System.Windows.Forms.Label
        Dim SchriftstilKursivETLabel As System.Windows.Forms.Label
        Dim UnterstrichenETLabel As System.Windows.Forms.Label
        Dim SchriftgrösseVTLabel As System.Windows.Forms.Label
        Dim SchriftstilFettVTLabel As System.Windows.Forms.Label
        Dim SchriftstilKursivVTLabel As System.Windows.Forms.Label
        Dim UnterstrichenVTLabel As System.Windows.Forms.Label
        Dim FarbeVTLabel As System.Windows.Forms.Label
        Dim FarbeETLabel As System.Windows.Forms.Label
        Dim FarbeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vorgangstexte))
        Me.VortextTextBox = New System.Windows.Forms.TextBox()
        Me.VorgaengeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.StammtextTextBox = New System.Windows.Forms.TextBox()
        Me.TextbausteineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTexte = New System.Windows.Forms.DataGridView()
        Me.EndTextTextBox = New System.Windows.Forms.TextBox()
        Me.EndTextUebernahmeButton = New System.Windows.Forms.Button()
        Me.VortextUebernahmeButton = New System.Windows.Forms.Button()
        Me.VorTextLoeschButton = New System.Windows.Forms.Button()
        Me.EndTextLoeschButton = New System.Windows.Forms.Button()
        Me.TextSpeichButton = New System.Windows.Forms.Button()
        Me.FontColorButtonVT = New System.Windows.Forms.Button()
        Me.FontButtonVT = New System.Windows.Forms.Button()
        Me.FontColorButtonET = New System.Windows.Forms.Button()
        Me.FontButtonET = New System.Windows.Forms.Button()
        Me.SchriftartTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftgrösseTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftstilFettCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftstilKursivCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnterstrichenCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftartETTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftgrösseETTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftstilFettETCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftstilKursivETCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnterstrichenETCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftartVTTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftgrösseVTTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftstilFettVTCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftstilKursivVTCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnterstrichenVTCheckBox = New System.Windows.Forms.CheckBox()
        Me.FontDialog = New System.Windows.Forms.FontDialog()
        Me.VorgaengeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.TextbausteineTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.TextbausteineTableAdapter()
        Me.FarbeVTTextBox = New System.Windows.Forms.TextBox()
        Me.FarbeETTextBox = New System.Windows.Forms.TextBox()
        Me.FarbeTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.RichTextBoxEndText = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxVorText = New System.Windows.Forms.RichTextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftstilFettDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftstilKursivDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnterstrichenDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftgrösseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Farbe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        VortextLabel = New System.Windows.Forms.Label()
        EndtextLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        SchriftgrösseLabel = New System.Windows.Forms.Label()
        SchriftstilFettLabel = New System.Windows.Forms.Label()
        SchriftstilKursivLabel = New System.Windows.Forms.Label()
        UnterstrichenLabel = New System.Windows.Forms.Label()
        SchriftgrösseETLabel = New System.Windows.Forms.Label()
        SchriftstilFettETLabel = New System.Windows.Forms.Label()
        SchriftstilKursivETLabel = New System.Windows.Forms.Label()
        UnterstrichenETLabel = New System.Windows.Forms.Label()
        SchriftgrösseVTLabel = New System.Windows.Forms.Label()
        SchriftstilFettVTLabel = New System.Windows.Forms.Label()
        SchriftstilKursivVTLabel = New System.Windows.Forms.Label()
        UnterstrichenVTLabel = New System.Windows.Forms.Label()
        FarbeVTLabel = New System.Windows.Forms.Label()
        FarbeETLabel = New System.Windows.Forms.Label()
        FarbeLabel = New System.Windows.Forms.Label()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextbausteineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTexte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VortextLabel
        '
        VortextLabel.AutoSize = True
        VortextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        VortextLabel.Location = New System.Drawing.Point(120, 23)
        VortextLabel.Name = "VortextLabel"
        VortextLabel.Size = New System.Drawing.Size(72, 20)
        VortextLabel.TabIndex = 1
        VortextLabel.Text = "Vortext:"
        '
        'EndtextLabel
        '
        EndtextLabel.AutoSize = True
        EndtextLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EndtextLabel.Location = New System.Drawing.Point(120, 194)
        EndtextLabel.Name = "EndtextLabel"
        EndtextLabel.Size = New System.Drawing.Size(76, 20)
        EndtextLabel.TabIndex = 2
        EndtextLabel.Text = "Endtext:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(120, 360)
        Label3.Name = "Label1"
        Label3.Size = New System.Drawing.Size(80, 20)
        Label3.TabIndex = 8
        Label3.Text = "Baustein"
        '
        'SchriftgrösseLabel
        '
        SchriftgrösseLabel.AutoSize = True
        SchriftgrösseLabel.Location = New System.Drawing.Point(-2, 412)
        SchriftgrösseLabel.Name = "SchriftgrösseLabel"
        SchriftgrösseLabel.Size = New System.Drawing.Size(43, 13)
        SchriftgrösseLabel.TabIndex = 106
        SchriftgrösseLabel.Text = "Grösse:"
        '
        'SchriftstilFettLabel
        '
        SchriftstilFettLabel.AutoSize = True
        SchriftstilFettLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilFettLabel.Location = New System.Drawing.Point(3, 440)
        SchriftstilFettLabel.Name = "SchriftstilFettLabel"
        SchriftstilFettLabel.Size = New System.Drawing.Size(21, 16)
        SchriftstilFettLabel.TabIndex = 107
        SchriftstilFettLabel.Text = "F:"
        '
        'SchriftstilKursivLabel
        '
        SchriftstilKursivLabel.AutoSize = True
        SchriftstilKursivLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilKursivLabel.Location = New System.Drawing.Point(39, 440)
        SchriftstilKursivLabel.Name = "SchriftstilKursivLabel"
        SchriftstilKursivLabel.Size = New System.Drawing.Size(19, 16)
        SchriftstilKursivLabel.TabIndex = 108
        SchriftstilKursivLabel.Text = "K:"
        '
        'UnterstrichenLabel
        '
        UnterstrichenLabel.AutoSize = True
        UnterstrichenLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnterstrichenLabel.Location = New System.Drawing.Point(80, 440)
        UnterstrichenLabel.Name = "UnterstrichenLabel"
        UnterstrichenLabel.Size = New System.Drawing.Size(21, 16)
        UnterstrichenLabel.TabIndex = 109
        UnterstrichenLabel.Text = "U:"
        '
        'SchriftgrösseETLabel
        '
        SchriftgrösseETLabel.AutoSize = True
        SchriftgrösseETLabel.Location = New System.Drawing.Point(-2, 318)
        SchriftgrösseETLabel.Name = "SchriftgrösseETLabel"
        SchriftgrösseETLabel.Size = New System.Drawing.Size(46, 13)
        SchriftgrösseETLabel.TabIndex = 111
        SchriftgrösseETLabel.Text = "Grösse :"
        '
        'SchriftstilFettETLabel
        '
        SchriftstilFettETLabel.AutoSize = True
        SchriftstilFettETLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilFettETLabel.Location = New System.Drawing.Point(3, 336)
        SchriftstilFettETLabel.Name = "SchriftstilFettETLabel"
        SchriftstilFettETLabel.Size = New System.Drawing.Size(21, 16)
        SchriftstilFettETLabel.TabIndex = 112
        SchriftstilFettETLabel.Text = "F:"
        '
        'SchriftstilKursivETLabel
        '
        SchriftstilKursivETLabel.AutoSize = True
        SchriftstilKursivETLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilKursivETLabel.Location = New System.Drawing.Point(39, 336)
        SchriftstilKursivETLabel.Name = "SchriftstilKursivETLabel"
        SchriftstilKursivETLabel.Size = New System.Drawing.Size(19, 16)
        SchriftstilKursivETLabel.TabIndex = 113
        SchriftstilKursivETLabel.Text = "K:"
        '
        'UnterstrichenETLabel
        '
        UnterstrichenETLabel.AutoSize = True
        UnterstrichenETLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnterstrichenETLabel.Location = New System.Drawing.Point(80, 336)
        UnterstrichenETLabel.Name = "UnterstrichenETLabel"
        UnterstrichenETLabel.Size = New System.Drawing.Size(21, 16)
        UnterstrichenETLabel.TabIndex = 114
        UnterstrichenETLabel.Text = "U:"
        '
        'SchriftgrösseVTLabel
        '
        SchriftgrösseVTLabel.AutoSize = True
        SchriftgrösseVTLabel.Location = New System.Drawing.Point(-2, 147)
        SchriftgrösseVTLabel.Name = "SchriftgrösseVTLabel"
        SchriftgrösseVTLabel.Size = New System.Drawing.Size(46, 13)
        SchriftgrösseVTLabel.TabIndex = 116
        SchriftgrösseVTLabel.Text = "Grösse :"
        '
        'SchriftstilFettVTLabel
        '
        SchriftstilFettVTLabel.AutoSize = True
        SchriftstilFettVTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilFettVTLabel.Location = New System.Drawing.Point(3, 170)
        SchriftstilFettVTLabel.Name = "SchriftstilFettVTLabel"
        SchriftstilFettVTLabel.Size = New System.Drawing.Size(21, 16)
        SchriftstilFettVTLabel.TabIndex = 117
        SchriftstilFettVTLabel.Text = "F:"
        '
        'SchriftstilKursivVTLabel
        '
        SchriftstilKursivVTLabel.AutoSize = True
        SchriftstilKursivVTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SchriftstilKursivVTLabel.Location = New System.Drawing.Point(39, 170)
        SchriftstilKursivVTLabel.Name = "SchriftstilKursivVTLabel"
        SchriftstilKursivVTLabel.Size = New System.Drawing.Size(19, 16)
        SchriftstilKursivVTLabel.TabIndex = 118
        SchriftstilKursivVTLabel.Text = "K:"
        '
        'UnterstrichenVTLabel
        '
        UnterstrichenVTLabel.AutoSize = True
        UnterstrichenVTLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnterstrichenVTLabel.Location = New System.Drawing.Point(80, 170)
        UnterstrichenVTLabel.Name = "UnterstrichenVTLabel"
        UnterstrichenVTLabel.Size = New System.Drawing.Size(21, 16)
        UnterstrichenVTLabel.TabIndex = 119
        UnterstrichenVTLabel.Text = "U:"
        '
        'FarbeVTLabel
        '
        FarbeVTLabel.AutoSize = True
        FarbeVTLabel.Location = New System.Drawing.Point(-2, 194)
        FarbeVTLabel.Name = "FarbeVTLabel"
        FarbeVTLabel.Size = New System.Drawing.Size(37, 13)
        FarbeVTLabel.TabIndex = 120
        FarbeVTLabel.Text = "Farbe:"
        '
        'FarbeETLabel
        '
        FarbeETLabel.AutoSize = True
        FarbeETLabel.Location = New System.Drawing.Point(-2, 360)
        FarbeETLabel.Name = "FarbeETLabel"
        FarbeETLabel.Size = New System.Drawing.Size(37, 13)
        FarbeETLabel.TabIndex = 121
        FarbeETLabel.Text = "Farbe:"
        '
        'FarbeLabel
        '
        FarbeLabel.AutoSize = True
        FarbeLabel.Location = New System.Drawing.Point(-2, 475)
        FarbeLabel.Name = "FarbeLabel"
        FarbeLabel.Size = New System.Drawing.Size(37, 13)
        FarbeLabel.TabIndex = 122
        FarbeLabel.Text = "Farbe:"
        '
        'VortextTextBox
        '
        Me.VortextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vortext", True))
        Me.VortextTextBox.Location = New System.Drawing.Point(861, 440)
        Me.VortextTextBox.Multiline = True
        Me.VortextTextBox.Name = "VortextTextBox"
        Me.VortextTextBox.Size = New System.Drawing.Size(344, 140)
        Me.VortextTextBox.TabIndex = 2
        Me.VortextTextBox.Visible = False
        '
        'VorgaengeBindingSource
        '
        Me.VorgaengeBindingSource.DataMember = "Vorgaenge"
        Me.VorgaengeBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'StammtextTextBox
        '
        Me.StammtextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Text", True))
        Me.StammtextTextBox.Location = New System.Drawing.Point(124, 383)
        Me.StammtextTextBox.Multiline = True
        Me.StammtextTextBox.Name = "StammtextTextBox"
        Me.StammtextTextBox.ReadOnly = True
        Me.StammtextTextBox.Size = New System.Drawing.Size(866, 140)
        Me.StammtextTextBox.TabIndex = 3
        '
        'TextbausteineBindingSource
        '
        Me.TextbausteineBindingSource.DataMember = "Textbausteine"
        Me.TextbausteineBindingSource.DataSource = Me.SFDataDataSet
        '
        'DataGridViewTexte
        '
        Me.DataGridViewTexte.AllowUserToAddRows = False
        Me.DataGridViewTexte.AllowUserToDeleteRows = False
        Me.DataGridViewTexte.AllowUserToOrderColumns = True
        Me.DataGridViewTexte.AutoGenerateColumns = False
        Me.DataGridViewTexte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTexte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BezeichnungDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.SchriftartDataGridViewTextBoxColumn, Me.SchriftstilFettDataGridViewCheckBoxColumn, Me.SchriftstilKursivDataGridViewCheckBoxColumn, Me.UnterstrichenDataGridViewCheckBoxColumn, Me.SchriftgrösseDataGridViewTextBoxColumn, Me.Farbe})
        Me.DataGridViewTexte.DataSource = Me.TextbausteineBindingSource
        Me.DataGridViewTexte.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewTexte.Location = New System.Drawing.Point(0, 529)
        Me.DataGridViewTexte.MultiSelect = False
        Me.DataGridViewTexte.Name = "DataGridViewTexte"
        Me.DataGridViewTexte.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewTexte.Size = New System.Drawing.Size(1264, 200)
        Me.DataGridViewTexte.TabIndex = 4
        '
        'EndTextTextBox
        '
        Me.EndTextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Endtext", True))
        Me.EndTextTextBox.Location = New System.Drawing.Point(339, 362)
        Me.EndTextTextBox.Multiline = True
        Me.EndTextTextBox.Name = "EndTextTextBox"
        Me.EndTextTextBox.Size = New System.Drawing.Size(866, 140)
        Me.EndTextTextBox.TabIndex = 6
        Me.EndTextTextBox.Visible = False
        '
        'EndTextUebernahmeButton
        '
        Me.EndTextUebernahmeButton.Location = New System.Drawing.Point(0, 217)
        Me.EndTextUebernahmeButton.Name = "EndTextUebernahmeButton"
        Me.EndTextUebernahmeButton.Size = New System.Drawing.Size(118, 23)
        Me.EndTextUebernahmeButton.TabIndex = 7
        Me.EndTextUebernahmeButton.Text = "Übernahme"
        Me.EndTextUebernahmeButton.UseVisualStyleBackColor = True
        '
        'VortextUebernahmeButton
        '
        Me.VortextUebernahmeButton.Location = New System.Drawing.Point(0, 46)
        Me.VortextUebernahmeButton.Name = "VortextUebernahmeButton"
        Me.VortextUebernahmeButton.Size = New System.Drawing.Size(118, 23)
        Me.VortextUebernahmeButton.TabIndex = 9
        Me.VortextUebernahmeButton.Text = "Übernahme"
        Me.VortextUebernahmeButton.UseVisualStyleBackColor = True
        '
        'VorTextLoeschButton
        '
        Me.VorTextLoeschButton.Location = New System.Drawing.Point(0, 69)
        Me.VorTextLoeschButton.Name = "VorTextLoeschButton"
        Me.VorTextLoeschButton.Size = New System.Drawing.Size(118, 23)
        Me.VorTextLoeschButton.TabIndex = 10
        Me.VorTextLoeschButton.Text = "Löschen"
        Me.VorTextLoeschButton.UseVisualStyleBackColor = True
        '
        'EndTextLoeschButton
        '
        Me.EndTextLoeschButton.Location = New System.Drawing.Point(0, 240)
        Me.EndTextLoeschButton.Name = "EndTextLoeschButton"
        Me.EndTextLoeschButton.Size = New System.Drawing.Size(118, 23)
        Me.EndTextLoeschButton.TabIndex = 11
        Me.EndTextLoeschButton.Text = "Löschen"
        Me.EndTextLoeschButton.UseVisualStyleBackColor = True
        '
        'TextSpeichButton
        '
        Me.TextSpeichButton.Location = New System.Drawing.Point(906, 17)
        Me.TextSpeichButton.Name = "TextSpeichButton"
        Me.TextSpeichButton.Size = New System.Drawing.Size(84, 23)
        Me.TextSpeichButton.TabIndex = 12
        Me.TextSpeichButton.Text = "Speichern"
        Me.TextSpeichButton.UseVisualStyleBackColor = True
        '
        'FontColorButtonVT
        '
        Me.FontColorButtonVT.Location = New System.Drawing.Point(60, 92)
        Me.FontColorButtonVT.Name = "FontColorButtonVT"
        Me.FontColorButtonVT.Size = New System.Drawing.Size(58, 23)
        Me.FontColorButtonVT.TabIndex = 103
        Me.FontColorButtonVT.Text = "Farbe"
        Me.FontColorButtonVT.UseVisualStyleBackColor = True
        '
        'FontButtonVT
        '
        Me.FontButtonVT.Location = New System.Drawing.Point(0, 92)
        Me.FontButtonVT.Name = "FontButtonVT"
        Me.FontButtonVT.Size = New System.Drawing.Size(58, 23)
        Me.FontButtonVT.TabIndex = 102
        Me.FontButtonVT.Text = "Schrift"
        Me.FontButtonVT.UseVisualStyleBackColor = True
        '
        'FontColorButtonET
        '
        Me.FontColorButtonET.Location = New System.Drawing.Point(60, 263)
        Me.FontColorButtonET.Name = "FontColorButtonET"
        Me.FontColorButtonET.Size = New System.Drawing.Size(58, 23)
        Me.FontColorButtonET.TabIndex = 105
        Me.FontColorButtonET.Text = "Farbe"
        Me.FontColorButtonET.UseVisualStyleBackColor = True
        '
        'FontButtonET
        '
        Me.FontButtonET.Location = New System.Drawing.Point(0, 263)
        Me.FontButtonET.Name = "FontButtonET"
        Me.FontButtonET.Size = New System.Drawing.Size(58, 23)
        Me.FontButtonET.TabIndex = 104
        Me.FontButtonET.Text = "Schrift"
        Me.FontButtonET.UseVisualStyleBackColor = True
        '
        'SchriftartTextBox
        '
        Me.SchriftartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Schriftart", True))
        Me.SchriftartTextBox.Location = New System.Drawing.Point(0, 383)
        Me.SchriftartTextBox.Name = "SchriftartTextBox"
        Me.SchriftartTextBox.Size = New System.Drawing.Size(118, 20)
        Me.SchriftartTextBox.TabIndex = 106
        '
        'SchriftgrösseTextBox
        '
        Me.SchriftgrösseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Schriftgrösse", True))
        Me.SchriftgrösseTextBox.Location = New System.Drawing.Point(47, 409)
        Me.SchriftgrösseTextBox.Name = "SchriftgrösseTextBox"
        Me.SchriftgrösseTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SchriftgrösseTextBox.TabIndex = 107
        '
        'SchriftstilFettCheckBox
        '
        Me.SchriftstilFettCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TextbausteineBindingSource, "SchriftstilFett", True))
        Me.SchriftstilFettCheckBox.Location = New System.Drawing.Point(24, 437)
        Me.SchriftstilFettCheckBox.Name = "SchriftstilFettCheckBox"
        Me.SchriftstilFettCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.SchriftstilFettCheckBox.TabIndex = 108
        Me.SchriftstilFettCheckBox.UseVisualStyleBackColor = True
        '
        'SchriftstilKursivCheckBox
        '
        Me.SchriftstilKursivCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TextbausteineBindingSource, "SchriftstilKursiv", True))
        Me.SchriftstilKursivCheckBox.Location = New System.Drawing.Point(60, 437)
        Me.SchriftstilKursivCheckBox.Name = "SchriftstilKursivCheckBox"
        Me.SchriftstilKursivCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.SchriftstilKursivCheckBox.TabIndex = 109
        Me.SchriftstilKursivCheckBox.UseVisualStyleBackColor = True
        '
        'UnterstrichenCheckBox
        '
        Me.UnterstrichenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TextbausteineBindingSource, "Unterstrichen", True))
        Me.UnterstrichenCheckBox.Location = New System.Drawing.Point(101, 437)
        Me.UnterstrichenCheckBox.Name = "UnterstrichenCheckBox"
        Me.UnterstrichenCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.UnterstrichenCheckBox.TabIndex = 110
        Me.UnterstrichenCheckBox.UseVisualStyleBackColor = True
        '
        'SchriftartETTextBox
        '
        Me.SchriftartETTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "SchriftartET", True))
        Me.SchriftartETTextBox.Location = New System.Drawing.Point(1, 292)
        Me.SchriftartETTextBox.Name = "SchriftartETTextBox"
        Me.SchriftartETTextBox.Size = New System.Drawing.Size(117, 20)
        Me.SchriftartETTextBox.TabIndex = 111
        '
        'SchriftgrösseETTextBox
        '
        Me.SchriftgrösseETTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "SchriftgrösseET", True))
        Me.SchriftgrösseETTextBox.Location = New System.Drawing.Point(47, 315)
        Me.SchriftgrösseETTextBox.Name = "SchriftgrösseETTextBox"
        Me.SchriftgrösseETTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SchriftgrösseETTextBox.TabIndex = 112
        '
        'SchriftstilFettETCheckBox
        '
        Me.SchriftstilFettETCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "SchriftstilFettET", True))
        Me.SchriftstilFettETCheckBox.Location = New System.Drawing.Point(24, 333)
        Me.SchriftstilFettETCheckBox.Name = "SchriftstilFettETCheckBox"
        Me.SchriftstilFettETCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.SchriftstilFettETCheckBox.TabIndex = 113
        Me.SchriftstilFettETCheckBox.UseVisualStyleBackColor = True
        '
        'SchriftstilKursivETCheckBox
        '
        Me.SchriftstilKursivETCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "SchriftstilKursivET", True))
        Me.SchriftstilKursivETCheckBox.Location = New System.Drawing.Point(60, 333)
        Me.SchriftstilKursivETCheckBox.Name = "SchriftstilKursivETCheckBox"
        Me.SchriftstilKursivETCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.SchriftstilKursivETCheckBox.TabIndex = 114
        Me.SchriftstilKursivETCheckBox.UseVisualStyleBackColor = True
        '
        'UnterstrichenETCheckBox
        '
        Me.UnterstrichenETCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "UnterstrichenET", True))
        Me.UnterstrichenETCheckBox.Location = New System.Drawing.Point(101, 333)
        Me.UnterstrichenETCheckBox.Name = "UnterstrichenETCheckBox"
        Me.UnterstrichenETCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.UnterstrichenETCheckBox.TabIndex = 115
        Me.UnterstrichenETCheckBox.UseVisualStyleBackColor = True
        '
        'SchriftartVTTextBox
        '
        Me.SchriftartVTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "SchriftartVT", True))
        Me.SchriftartVTTextBox.Location = New System.Drawing.Point(1, 121)
        Me.SchriftartVTTextBox.Name = "SchriftartVTTextBox"
        Me.SchriftartVTTextBox.Size = New System.Drawing.Size(117, 20)
        Me.SchriftartVTTextBox.TabIndex = 116
        '
        'SchriftgrösseVTTextBox
        '
        Me.SchriftgrösseVTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "SchriftgrösseVT", True))
        Me.SchriftgrösseVTTextBox.Location = New System.Drawing.Point(47, 144)
        Me.SchriftgrösseVTTextBox.Name = "SchriftgrösseVTTextBox"
        Me.SchriftgrösseVTTextBox.Size = New System.Drawing.Size(71, 20)
        Me.SchriftgrösseVTTextBox.TabIndex = 117
        '
        'SchriftstilFettVTCheckBox
        '
        Me.SchriftstilFettVTCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "SchriftstilFettVT", True))
        Me.SchriftstilFettVTCheckBox.Location = New System.Drawing.Point(24, 167)
        Me.SchriftstilFettVTCheckBox.Name = "SchriftstilFettVTCheckBox"
        Me.SchriftstilFettVTCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.SchriftstilFettVTCheckBox.TabIndex = 118
        Me.SchriftstilFettVTCheckBox.UseVisualStyleBackColor = True
        '
        'SchriftstilKursivVTCheckBox
        '
        Me.SchriftstilKursivVTCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "SchriftstilKursivVT", True))
        Me.SchriftstilKursivVTCheckBox.Location = New System.Drawing.Point(60, 167)
        Me.SchriftstilKursivVTCheckBox.Name = "SchriftstilKursivVTCheckBox"
        Me.SchriftstilKursivVTCheckBox.Size = New System.Drawing.Size(16, 24)
        Me.SchriftstilKursivVTCheckBox.TabIndex = 119
        Me.SchriftstilKursivVTCheckBox.UseVisualStyleBackColor = True
        '
        'UnterstrichenVTCheckBox
        '
        Me.UnterstrichenVTCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.VorgaengeBindingSource, "UnterstrichenVT", True))
        Me.UnterstrichenVTCheckBox.Location = New System.Drawing.Point(101, 167)
        Me.UnterstrichenVTCheckBox.Name = "UnterstrichenVTCheckBox"
        Me.UnterstrichenVTCheckBox.Size = New System.Drawing.Size(17, 24)
        Me.UnterstrichenVTCheckBox.TabIndex = 120
        Me.UnterstrichenVTCheckBox.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.TextbausteineTableAdapter = Me.TextbausteineTableAdapter
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VorgaengeTableAdapter = Me.VorgaengeTableAdapter
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Nothing
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Nothing
        '
        'TextbausteineTableAdapter
        '
        Me.TextbausteineTableAdapter.ClearBeforeFill = True
        '
        'FarbeVTTextBox
        '
        Me.FarbeVTTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "FarbeVT", True))
        Me.FarbeVTTextBox.Location = New System.Drawing.Point(41, 189)
        Me.FarbeVTTextBox.Name = "FarbeVTTextBox"
        Me.FarbeVTTextBox.Size = New System.Drawing.Size(77, 20)
        Me.FarbeVTTextBox.TabIndex = 121
        '
        'FarbeETTextBox
        '
        Me.FarbeETTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "FarbeET", True))
        Me.FarbeETTextBox.Location = New System.Drawing.Point(47, 357)
        Me.FarbeETTextBox.Name = "FarbeETTextBox"
        Me.FarbeETTextBox.Size = New System.Drawing.Size(71, 20)
        Me.FarbeETTextBox.TabIndex = 122
        '
        'FarbeTextBox
        '
        Me.FarbeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Farbe", True))
        Me.FarbeTextBox.Location = New System.Drawing.Point(41, 472)
        Me.FarbeTextBox.Name = "FarbeTextBox"
        Me.FarbeTextBox.Size = New System.Drawing.Size(77, 20)
        Me.FarbeTextBox.TabIndex = 123
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Location = New System.Drawing.Point(996, 17)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(84, 23)
        Me.ButtonEnde.TabIndex = 124
        Me.ButtonEnde.Text = "Ende"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'RichTextBoxEndText
        '
        Me.RichTextBoxEndText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Endtext", True))
        Me.RichTextBoxEndText.Location = New System.Drawing.Point(124, 221)
        Me.RichTextBoxEndText.Name = "RichTextBoxEndText"
        Me.RichTextBoxEndText.Size = New System.Drawing.Size(865, 130)
        Me.RichTextBoxEndText.TabIndex = 125
        Me.RichTextBoxEndText.Text = ""
        '
        'RichTextBoxVorText
        '
        Me.RichTextBoxVorText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vortext", True))
        Me.RichTextBoxVorText.Location = New System.Drawing.Point(125, 48)
        Me.RichTextBoxVorText.Name = "RichTextBoxVorText"
        Me.RichTextBoxVorText.Size = New System.Drawing.Size(865, 130)
        Me.RichTextBoxVorText.TabIndex = 126
        Me.RichTextBoxVorText.Text = ""
        '
        'BezeichnungDataGridViewTextBoxColumn
        '
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.FillWeight = 58.26901!
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.MinimumWidth = 50
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn.FillWeight = 149.0048!
        Me.TextDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn.MinimumWidth = 500
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.Width = 680
        '
        'SchriftartDataGridViewTextBoxColumn
        '
        Me.SchriftartDataGridViewTextBoxColumn.DataPropertyName = "Schriftart"
        Me.SchriftartDataGridViewTextBoxColumn.FillWeight = 232.081!
        Me.SchriftartDataGridViewTextBoxColumn.HeaderText = "Schriftart"
        Me.SchriftartDataGridViewTextBoxColumn.MinimumWidth = 50
        Me.SchriftartDataGridViewTextBoxColumn.Name = "SchriftartDataGridViewTextBoxColumn"
        Me.SchriftartDataGridViewTextBoxColumn.Width = 80
        '
        'SchriftstilFettDataGridViewCheckBoxColumn
        '
        Me.SchriftstilFettDataGridViewCheckBoxColumn.DataPropertyName = "SchriftstilFett"
        Me.SchriftstilFettDataGridViewCheckBoxColumn.FillWeight = 51.15688!
        Me.SchriftstilFettDataGridViewCheckBoxColumn.HeaderText = "SchriftstilFett"
        Me.SchriftstilFettDataGridViewCheckBoxColumn.MinimumWidth = 20
        Me.SchriftstilFettDataGridViewCheckBoxColumn.Name = "SchriftstilFettDataGridViewCheckBoxColumn"
        Me.SchriftstilFettDataGridViewCheckBoxColumn.Width = 57
        '
        'SchriftstilKursivDataGridViewCheckBoxColumn
        '
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.DataPropertyName = "SchriftstilKursiv"
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.FillWeight = 71.06599!
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.HeaderText = "SchriftstilKursiv"
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.MinimumWidth = 20
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.Name = "SchriftstilKursivDataGridViewCheckBoxColumn"
        Me.SchriftstilKursivDataGridViewCheckBoxColumn.Width = 79
        '
        'UnterstrichenDataGridViewCheckBoxColumn
        '
        Me.UnterstrichenDataGridViewCheckBoxColumn.DataPropertyName = "Unterstrichen"
        Me.UnterstrichenDataGridViewCheckBoxColumn.FillWeight = 69.58043!
        Me.UnterstrichenDataGridViewCheckBoxColumn.HeaderText = "Unterstrichen"
        Me.UnterstrichenDataGridViewCheckBoxColumn.MinimumWidth = 20
        Me.UnterstrichenDataGridViewCheckBoxColumn.Name = "UnterstrichenDataGridViewCheckBoxColumn"
        Me.UnterstrichenDataGridViewCheckBoxColumn.Width = 77
        '
        'SchriftgrösseDataGridViewTextBoxColumn
        '
        Me.SchriftgrösseDataGridViewTextBoxColumn.DataPropertyName = "Schriftgrösse"
        Me.SchriftgrösseDataGridViewTextBoxColumn.FillWeight = 68.84189!
        Me.SchriftgrösseDataGridViewTextBoxColumn.HeaderText = "Schriftgrösse"
        Me.SchriftgrösseDataGridViewTextBoxColumn.MinimumWidth = 20
        Me.SchriftgrösseDataGridViewTextBoxColumn.Name = "SchriftgrösseDataGridViewTextBoxColumn"
        Me.SchriftgrösseDataGridViewTextBoxColumn.Width = 76
        '
        'Farbe
        '
        Me.Farbe.DataPropertyName = "Farbe"
        Me.Farbe.HeaderText = "Farbe"
        Me.Farbe.Name = "Farbe"
        Me.Farbe.Width = 80
        '
        'Vorgangstexte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 729)
        Me.Controls.Add(Me.RichTextBoxVorText)
        Me.Controls.Add(Me.RichTextBoxEndText)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(FarbeLabel)
        Me.Controls.Add(Me.FarbeTextBox)
        Me.Controls.Add(FarbeETLabel)
        Me.Controls.Add(Me.FarbeETTextBox)
        Me.Controls.Add(FarbeVTLabel)
        Me.Controls.Add(Me.FarbeVTTextBox)
        Me.Controls.Add(UnterstrichenVTLabel)
        Me.Controls.Add(Me.UnterstrichenVTCheckBox)
        Me.Controls.Add(SchriftstilKursivVTLabel)
        Me.Controls.Add(Me.SchriftstilKursivVTCheckBox)
        Me.Controls.Add(SchriftstilFettVTLabel)
        Me.Controls.Add(Me.SchriftstilFettVTCheckBox)
        Me.Controls.Add(SchriftgrösseVTLabel)
        Me.Controls.Add(Me.SchriftgrösseVTTextBox)
        Me.Controls.Add(Me.SchriftartVTTextBox)
        Me.Controls.Add(UnterstrichenETLabel)
        Me.Controls.Add(Me.UnterstrichenETCheckBox)
        Me.Controls.Add(SchriftstilKursivETLabel)
        Me.Controls.Add(Me.SchriftstilKursivETCheckBox)
        Me.Controls.Add(SchriftstilFettETLabel)
        Me.Controls.Add(Me.SchriftstilFettETCheckBox)
        Me.Controls.Add(SchriftgrösseETLabel)
        Me.Controls.Add(Me.SchriftgrösseETTextBox)
        Me.Controls.Add(Me.SchriftartETTextBox)
        Me.Controls.Add(UnterstrichenLabel)
        Me.Controls.Add(Me.UnterstrichenCheckBox)
        Me.Controls.Add(SchriftstilKursivLabel)
        Me.Controls.Add(Me.SchriftstilKursivCheckBox)
        Me.Controls.Add(SchriftstilFettLabel)
        Me.Controls.Add(Me.SchriftstilFettCheckBox)
        Me.Controls.Add(SchriftgrösseLabel)
        Me.Controls.Add(Me.SchriftgrösseTextBox)
        Me.Controls.Add(Me.SchriftartTextBox)
        Me.Controls.Add(Me.FontColorButtonET)
        Me.Controls.Add(Me.FontButtonET)
        Me.Controls.Add(Me.FontColorButtonVT)
        Me.Controls.Add(Me.FontButtonVT)
        Me.Controls.Add(Me.TextSpeichButton)
        Me.Controls.Add(Me.EndTextLoeschButton)
        Me.Controls.Add(Me.VorTextLoeschButton)
        Me.Controls.Add(Me.VortextUebernahmeButton)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.EndTextUebernahmeButton)
        Me.Controls.Add(Me.EndTextTextBox)
        Me.Controls.Add(Me.DataGridViewTexte)
        Me.Controls.Add(EndtextLabel)
        Me.Controls.Add(Me.StammtextTextBox)
        Me.Controls.Add(VortextLabel)
        Me.Controls.Add(Me.VortextTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Vorgangstexte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vorgangstexte"
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbausteineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTexte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents VorgaengeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VorgaengeTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TextbausteineTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.TextbausteineTableAdapter
    Friend WithEvents VortextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StammtextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTexte As System.Windows.Forms.DataGridView
    Friend WithEvents TextbausteineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EndTextTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EndTextUebernahmeButton As System.Windows.Forms.Button
    Friend WithEvents VortextUebernahmeButton As System.Windows.Forms.Button
    Friend WithEvents VorTextLoeschButton As System.Windows.Forms.Button
    Friend WithEvents EndTextLoeschButton As System.Windows.Forms.Button
    Friend WithEvents TextSpeichButton As System.Windows.Forms.Button
    Friend WithEvents FontColorButtonVT As System.Windows.Forms.Button
    Friend WithEvents FontButtonVT As System.Windows.Forms.Button
    Friend WithEvents FontColorButtonET As System.Windows.Forms.Button
    Friend WithEvents FontButtonET As System.Windows.Forms.Button
    Friend WithEvents SchriftartTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftgrösseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftstilFettCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SchriftstilKursivCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UnterstrichenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SchriftartETTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftgrösseETTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftstilFettETCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SchriftstilKursivETCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UnterstrichenETCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SchriftartVTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftgrösseVTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SchriftstilFettVTCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SchriftstilKursivVTCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UnterstrichenVTCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FontDialog As System.Windows.Forms.FontDialog
    Friend WithEvents FarbeVTTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FarbeETTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FarbeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonEnde As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxEndText As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxVorText As System.Windows.Forms.RichTextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents BezeichnungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftartDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SchriftstilFettDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SchriftstilKursivDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UnterstrichenDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SchriftgrösseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Farbe As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
