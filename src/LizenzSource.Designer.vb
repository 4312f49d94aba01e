<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LizenzSource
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
        Dim Telefon1Label As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim MailLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LizenzSource))
        Dim DesignerSettings3 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings()
        Dim DesignerRestrictions3 As FastReport.Design.DesignerRestrictions = New FastReport.Design.DesignerRestrictions()
        Dim EmailSettings3 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings()
        Dim PreviewSettings3 As FastReport.PreviewSettings = New FastReport.PreviewSettings()
        Dim ReportSettings3 As FastReport.ReportSettings = New FastReport.ReportSettings()
        Me.TextBoxLizenzSource = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBoxGM = New System.Windows.Forms.CheckBox()
        Me.CheckBoxOP = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLieferanten = New System.Windows.Forms.CheckBox()
        Me.CheckBoxBW = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLager = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSNr = New System.Windows.Forms.CheckBox()
        Me.CheckBoxLAN = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBoxDongle = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBoxAuswertungen = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Bezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.Bezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1TextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonDesigner = New System.Windows.Forms.Button()
        Me.Report1 = New FastReport.Report()
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings()
        Me.PreislisteDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bestellen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.anzahl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gültig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreislisteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrsDataSet = New SimpleFakt.PrsDataSet()
        Me.PreislisteTableAdapter = New SimpleFakt.PrsDataSetTableAdapters.PreislisteTableAdapter()
        Me.TableAdapterManager1 = New SimpleFakt.PrsDataSetTableAdapters.TableAdapterManager()
        Telefon1Label = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        MailLabel = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreislisteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreislisteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Telefon1Label
        '
        Telefon1Label.AutoSize = True
        Telefon1Label.BackColor = System.Drawing.Color.AliceBlue
        Telefon1Label.Location = New System.Drawing.Point(59, 129)
        Telefon1Label.Name = "Telefon1Label"
        Telefon1Label.Size = New System.Drawing.Size(52, 13)
        Telefon1Label.TabIndex = 30
        Telefon1Label.Text = "Telefon1:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.BackColor = System.Drawing.Color.AliceBlue
        FaxLabel.Location = New System.Drawing.Point(84, 155)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 31
        FaxLabel.Text = "Fax:"
        '
        'MailLabel
        '
        MailLabel.AutoSize = True
        MailLabel.BackColor = System.Drawing.Color.AliceBlue
        MailLabel.Location = New System.Drawing.Point(82, 181)
        MailLabel.Name = "MailLabel"
        MailLabel.Size = New System.Drawing.Size(29, 13)
        MailLabel.TabIndex = 32
        MailLabel.Text = "Mail:"
        '
        'TextBoxLizenzSource
        '
        Me.TextBoxLizenzSource.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBoxLizenzSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLizenzSource.Location = New System.Drawing.Point(49, 258)
        Me.TextBoxLizenzSource.Multiline = True
        Me.TextBoxLizenzSource.Name = "TextBoxLizenzSource"
        Me.TextBoxLizenzSource.ReadOnly = True
        Me.TextBoxLizenzSource.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxLizenzSource.Size = New System.Drawing.Size(294, 335)
        Me.TextBoxLizenzSource.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Red
        Me.RichTextBox1.Location = New System.Drawing.Point(450, 22)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(637, 122)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(45, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(298, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Datensammlung für ihre Lizenz"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(728, 231)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Modulauswahl :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(82, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Grundmodul mit :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(174, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 78)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Firmenstammdaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Artikelstammdaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kundenstammdaten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Faktura" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Formulareditor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Druckersteuerung"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(82, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "OP - Verwaltung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(82, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Lieferantenverwaltung"
        Me.ToolTip1.SetToolTip(Me.Label6, "noch in Entwicklung")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(82, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Bestellwesen"
        Me.ToolTip1.SetToolTip(Me.Label7, "noch in Entwicklung")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(81, 187)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Lagerführung"
        Me.ToolTip1.SetToolTip(Me.Label8, "noch in Entwicklung")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(81, 204)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Seriennummern"
        Me.ToolTip1.SetToolTip(Me.Label9, "noch in Entwicklung")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(82, 275)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Netzwerk"
        '
        'CheckBoxGM
        '
        Me.CheckBoxGM.AutoSize = True
        Me.CheckBoxGM.Checked = True
        Me.CheckBoxGM.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxGM.Enabled = False
        Me.CheckBoxGM.Location = New System.Drawing.Point(16, 17)
        Me.CheckBoxGM.Name = "CheckBoxGM"
        Me.CheckBoxGM.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGM.TabIndex = 12
        Me.CheckBoxGM.UseVisualStyleBackColor = True
        '
        'CheckBoxOP
        '
        Me.CheckBoxOP.AutoSize = True
        Me.CheckBoxOP.Location = New System.Drawing.Point(16, 132)
        Me.CheckBoxOP.Name = "CheckBoxOP"
        Me.CheckBoxOP.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxOP.TabIndex = 13
        Me.CheckBoxOP.UseVisualStyleBackColor = True
        '
        'CheckBoxLieferanten
        '
        Me.CheckBoxLieferanten.AutoSize = True
        Me.CheckBoxLieferanten.Enabled = False
        Me.CheckBoxLieferanten.Location = New System.Drawing.Point(16, 149)
        Me.CheckBoxLieferanten.Name = "CheckBoxLieferanten"
        Me.CheckBoxLieferanten.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxLieferanten.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.CheckBoxLieferanten, "noch in Entwicklung")
        Me.CheckBoxLieferanten.UseVisualStyleBackColor = True
        '
        'CheckBoxBW
        '
        Me.CheckBoxBW.AutoSize = True
        Me.CheckBoxBW.Enabled = False
        Me.CheckBoxBW.Location = New System.Drawing.Point(16, 167)
        Me.CheckBoxBW.Name = "CheckBoxBW"
        Me.CheckBoxBW.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBW.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.CheckBoxBW, "noch in Entwicklung")
        Me.CheckBoxBW.UseVisualStyleBackColor = True
        '
        'CheckBoxLager
        '
        Me.CheckBoxLager.AutoSize = True
        Me.CheckBoxLager.Enabled = False
        Me.CheckBoxLager.Location = New System.Drawing.Point(16, 186)
        Me.CheckBoxLager.Name = "CheckBoxLager"
        Me.CheckBoxLager.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxLager.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.CheckBoxLager, "noch in Entwicklung")
        Me.CheckBoxLager.UseVisualStyleBackColor = True
        '
        'CheckBoxSNr
        '
        Me.CheckBoxSNr.AutoSize = True
        Me.CheckBoxSNr.Enabled = False
        Me.CheckBoxSNr.Location = New System.Drawing.Point(16, 203)
        Me.CheckBoxSNr.Name = "CheckBoxSNr"
        Me.CheckBoxSNr.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxSNr.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.CheckBoxSNr, "noch in Entwicklung")
        Me.CheckBoxSNr.UseVisualStyleBackColor = True
        '
        'CheckBoxLAN
        '
        Me.CheckBoxLAN.AutoSize = True
        Me.CheckBoxLAN.Location = New System.Drawing.Point(16, 274)
        Me.CheckBoxLAN.Name = "CheckBoxLAN"
        Me.CheckBoxLAN.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxLAN.TabIndex = 18
        Me.CheckBoxLAN.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(82, 297)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Arbeitsplätze gesamt"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(16, 295)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(44, 20)
        Me.NumericUpDown1.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.CheckBoxDongle)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.CheckBoxAuswertungen)
        Me.Panel1.Controls.Add(Me.NumericUpDown1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.CheckBoxLAN)
        Me.Panel1.Controls.Add(Me.CheckBoxSNr)
        Me.Panel1.Controls.Add(Me.CheckBoxLager)
        Me.Panel1.Controls.Add(Me.CheckBoxBW)
        Me.Panel1.Controls.Add(Me.CheckBoxLieferanten)
        Me.Panel1.Controls.Add(Me.CheckBoxOP)
        Me.Panel1.Controls.Add(Me.CheckBoxGM)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(716, 258)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(284, 334)
        Me.Panel1.TabIndex = 21
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(80, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Hardwareschutz(Dongle)"
        Me.ToolTip1.SetToolTip(Me.Label14, "Wird nur benötigt, wenn Ihr Internetzugang instabil läuft. Die Lizenzprüfung erfo" &
        "lgt in periodischen Abständen per Abgleich mit dem Lizenzserver.")
        '
        'CheckBoxDongle
        '
        Me.CheckBoxDongle.AutoSize = True
        Me.CheckBoxDongle.Location = New System.Drawing.Point(16, 98)
        Me.CheckBoxDongle.Name = "CheckBoxDongle"
        Me.CheckBoxDongle.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxDongle.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.CheckBoxDongle, "Wird nur benötigt, wenn Ihr Internetzugang instabil läuft. Die Lizenzprüfung erfo" &
        "lgt in periodischen Abständen per Abgleich mit dem Lizenzserver.")
        Me.CheckBoxDongle.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(82, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(75, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Auswertungen"
        '
        'CheckBoxAuswertungen
        '
        Me.CheckBoxAuswertungen.AutoSize = True
        Me.CheckBoxAuswertungen.Location = New System.Drawing.Point(16, 223)
        Me.CheckBoxAuswertungen.Name = "CheckBoxAuswertungen"
        Me.CheckBoxAuswertungen.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxAuswertungen.TabIndex = 21
        Me.CheckBoxAuswertungen.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(280, 330)
        Me.ShapeContainer1.TabIndex = 25
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 279
        Me.LineShape1.Y1 = 122
        Me.LineShape1.Y2 = 122
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1006, 399)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 68)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Daten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "generieren"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1006, 258)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 68)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Daten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reset"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(498, 258)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(212, 90)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Hinweise zur Modulauswahl :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wenn Sie Module wählen, die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "einen an" &
    "deren Modul voraussetzen," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "so werden diese Module automatisch" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "markiert."
        '
        'Bezeichnung1TextBox
        '
        Me.Bezeichnung1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Bezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bezeichnung1", True))
        Me.Bezeichnung1TextBox.Location = New System.Drawing.Point(49, 22)
        Me.Bezeichnung1TextBox.Name = "Bezeichnung1TextBox"
        Me.Bezeichnung1TextBox.ReadOnly = True
        Me.Bezeichnung1TextBox.Size = New System.Drawing.Size(294, 20)
        Me.Bezeichnung1TextBox.TabIndex = 26
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bezeichnung2TextBox
        '
        Me.Bezeichnung2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Bezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bezeichnung2", True))
        Me.Bezeichnung2TextBox.Location = New System.Drawing.Point(49, 48)
        Me.Bezeichnung2TextBox.Name = "Bezeichnung2TextBox"
        Me.Bezeichnung2TextBox.ReadOnly = True
        Me.Bezeichnung2TextBox.Size = New System.Drawing.Size(294, 20)
        Me.Bezeichnung2TextBox.TabIndex = 27
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(49, 74)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.ReadOnly = True
        Me.StrasseTextBox.Size = New System.Drawing.Size(294, 20)
        Me.StrasseTextBox.TabIndex = 28
        '
        'PLZTextBox
        '
        Me.PLZTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(49, 100)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.ReadOnly = True
        Me.PLZTextBox.Size = New System.Drawing.Size(62, 20)
        Me.PLZTextBox.TabIndex = 29
        '
        'OrtTextBox
        '
        Me.OrtTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(117, 100)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.ReadOnly = True
        Me.OrtTextBox.Size = New System.Drawing.Size(226, 20)
        Me.OrtTextBox.TabIndex = 30
        '
        'Telefon1TextBox
        '
        Me.Telefon1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Telefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Telefon1", True))
        Me.Telefon1TextBox.Location = New System.Drawing.Point(117, 126)
        Me.Telefon1TextBox.Name = "Telefon1TextBox"
        Me.Telefon1TextBox.ReadOnly = True
        Me.Telefon1TextBox.Size = New System.Drawing.Size(226, 20)
        Me.Telefon1TextBox.TabIndex = 31
        '
        'FaxTextBox
        '
        Me.FaxTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(117, 152)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.ReadOnly = True
        Me.FaxTextBox.Size = New System.Drawing.Size(226, 20)
        Me.FaxTextBox.TabIndex = 32
        '
        'MailTextBox
        '
        Me.MailTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Mail", True))
        Me.MailTextBox.Location = New System.Drawing.Point(117, 178)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.ReadOnly = True
        Me.MailTextBox.Size = New System.Drawing.Size(226, 20)
        Me.MailTextBox.TabIndex = 33
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.DokArchivTableAdapter = Nothing
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LieferantenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Nothing
        Me.TableAdapterManager.MailJournalTableAdapter = Nothing
        Me.TableAdapterManager.MailTableAdapter = Nothing
        Me.TableAdapterManager.MEinheitenTableAdapter = Nothing
        Me.TableAdapterManager.NetLocksTableAdapter = Nothing
        Me.TableAdapterManager.PrintConfigTableAdapter = Nothing
        Me.TableAdapterManager.SMTPServerTableAdapter = Nothing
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
        'ButtonDesigner
        '
        Me.ButtonDesigner.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonDesigner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDesigner.Location = New System.Drawing.Point(349, 399)
        Me.ButtonDesigner.Name = "ButtonDesigner"
        Me.ButtonDesigner.Size = New System.Drawing.Size(143, 59)
        Me.ButtonDesigner.TabIndex = 34
        Me.ButtonDesigner.Text = "Bestellung erzeugen"
        Me.ButtonDesigner.UseVisualStyleBackColor = False
        Me.ButtonDesigner.Visible = False
        '
        'Report1
        '
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        '
        'EnvironmentSettings1
        '
        DesignerSettings3.ApplicationConnection = Nothing
        DesignerSettings3.DefaultFont = New System.Drawing.Font("Arial", 10.0!)
        DesignerSettings3.Icon = Nothing
        DesignerSettings3.Restrictions = DesignerRestrictions3
        DesignerSettings3.Text = "Reporteditor - "
        Me.EnvironmentSettings1.DesignerSettings = DesignerSettings3
        EmailSettings3.Address = ""
        EmailSettings3.EnableSSL = True
        EmailSettings3.Host = ""
        EmailSettings3.MessageTemplate = ""
        EmailSettings3.Name = ""
        EmailSettings3.Password = ""
        EmailSettings3.UseMAPI = True
        EmailSettings3.UserName = ""
        Me.EnvironmentSettings1.EmailSettings = EmailSettings3
        PreviewSettings3.AllowPrintToFile = False
        PreviewSettings3.Buttons = CType(FastReport.PreviewButtons.Print _
            Or FastReport.PreviewButtons.Save _
            Or FastReport.PreviewButtons.Email _
            Or FastReport.PreviewButtons.Zoom _
            Or FastReport.PreviewButtons.PageSetup _
            Or FastReport.PreviewButtons.Navigator _
            Or FastReport.PreviewButtons.Close, FastReport.PreviewButtons)
        PreviewSettings3.Icon = CType(resources.GetObject("PreviewSettings3.Icon"), System.Drawing.Icon)
        PreviewSettings3.ShowInTaskbar = True
        PreviewSettings3.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings3
        ReportSettings3.DefaultLanguage = FastReport.Language.Vb
        ReportSettings3.ShowPerformance = True
        Me.EnvironmentSettings1.ReportSettings = ReportSettings3
        Me.EnvironmentSettings1.UIStyle = FastReport.Utils.UIStyle.Office2007Blue
        Me.EnvironmentSettings1.UseOffice2007Form = False
        '
        'PreislisteDataGridView
        '
        Me.PreislisteDataGridView.AutoGenerateColumns = False
        Me.PreislisteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PreislisteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Bestellen, Me.anzahl, Me.gültig})
        Me.PreislisteDataGridView.DataSource = Me.PreislisteBindingSource
        Me.PreislisteDataGridView.Location = New System.Drawing.Point(379, 483)
        Me.PreislisteDataGridView.Name = "PreislisteDataGridView"
        Me.PreislisteDataGridView.Size = New System.Drawing.Size(310, 97)
        Me.PreislisteDataGridView.TabIndex = 34
        Me.PreislisteDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Modul"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Modul"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ArtNr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ArtNr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Preis"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Preis"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'Bestellen
        '
        Me.Bestellen.DataPropertyName = "Bestellen"
        Me.Bestellen.HeaderText = "Bestellen"
        Me.Bestellen.Name = "Bestellen"
        '
        'anzahl
        '
        Me.anzahl.DataPropertyName = "anzahl"
        Me.anzahl.HeaderText = "anzahl"
        Me.anzahl.Name = "anzahl"
        '
        'gültig
        '
        Me.gültig.DataPropertyName = "gültig"
        Me.gültig.HeaderText = "gültig"
        Me.gültig.Name = "gültig"
        '
        'PreislisteBindingSource
        '
        Me.PreislisteBindingSource.DataMember = "Preisliste"
        Me.PreislisteBindingSource.DataSource = Me.PrsDataSet
        '
        'PrsDataSet
        '
        Me.PrsDataSet.DataSetName = "PrsDataSet"
        Me.PrsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PreislisteTableAdapter
        '
        Me.PreislisteTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.PreislisteTableAdapter = Me.PreislisteTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SimpleFakt.PrsDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LizenzSource
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 613)
        Me.Controls.Add(Me.PreislisteDataGridView)
        Me.Controls.Add(Me.ButtonDesigner)
        Me.Controls.Add(MailLabel)
        Me.Controls.Add(Me.MailTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(Telefon1Label)
        Me.Controls.Add(Me.Telefon1TextBox)
        Me.Controls.Add(Me.OrtTextBox)
        Me.Controls.Add(Me.PLZTextBox)
        Me.Controls.Add(Me.StrasseTextBox)
        Me.Controls.Add(Me.Bezeichnung2TextBox)
        Me.Controls.Add(Me.Bezeichnung1TextBox)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TextBoxLizenzSource)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LizenzSource"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LizenzSourceFile erstellen"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreislisteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreislisteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxLizenzSource As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxOP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLieferanten As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBW As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLager As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSNr As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLAN As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SFDataDataSet As SFDataDataSet
    Friend WithEvents FirmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmaTableAdapter As SFDataDataSetTableAdapters.FirmaTableAdapter
    Friend WithEvents TableAdapterManager As SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Bezeichnung1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bezeichnung2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PLZTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telefon1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxAuswertungen As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonDesigner As System.Windows.Forms.Button
    Friend WithEvents Report1 As FastReport.Report
    Friend WithEvents EnvironmentSettings1 As FastReport.EnvironmentSettings
    Friend WithEvents PrsDataSet As PrsDataSet
    Friend WithEvents PreislisteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PreislisteTableAdapter As PrsDataSetTableAdapters.PreislisteTableAdapter
    Friend WithEvents TableAdapterManager1 As PrsDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PreislisteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDongle As System.Windows.Forms.CheckBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bestellen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents anzahl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gültig As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
