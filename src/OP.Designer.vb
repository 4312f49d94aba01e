Partial Class OP
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OP))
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
        Dim Label8 As System.Windows.Forms.Label
        Dim ZahlbetragLabel As System.Windows.Forms.Label
        Dim ZahldatumLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim DatumNettoLabel As System.Windows.Forms.Label
        Dim ProzSkto1Label As System.Windows.Forms.Label
        Dim DatumSKto1Label As System.Windows.Forms.Label
        Dim ProzSkto2Label As System.Windows.Forms.Label
        Dim DatumSkto2Label As System.Windows.Forms.Label
        Dim BetragOffenLabel As System.Windows.Forms.Label
        Dim OffizielleVorgangsnummerLabel As System.Windows.Forms.Label
        Dim ErledigtLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim MahnstufeLabel As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim DatumNettoLabel1 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim designerSettings1 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings()
        Dim designerRestrictions1 As FastReport.Design.DesignerRestrictions = New FastReport.Design.DesignerRestrictions()
        Dim emailSettings1 As FastReport.Export.Email.EmailSettings = New FastReport.Export.Email.EmailSettings()
        Dim PreviewSettings2 As FastReport.PreviewSettings = New FastReport.PreviewSettings()
        Dim ReportSettings2 As FastReport.ReportSettings = New FastReport.ReportSettings()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonÜ2 = New System.Windows.Forms.Button()
        Me.ButtonÜ1 = New System.Windows.Forms.Button()
        Me.ButtonÜ = New System.Windows.Forms.Button()
        Me.ButtonMSReset = New System.Windows.Forms.Button()
        Me.ButtonÜ3 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBoxAbschläge = New System.Windows.Forms.GroupBox()
        Me.TextBoxSummeAbschläge = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelAnzahlOPNichtFällig = New System.Windows.Forms.Label()
        Me.LabelAnzahlOPfällig = New System.Windows.Forms.Label()
        Me.LabelAnzahlOP = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxOPnichtFällig = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxOPfällig = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxOPGesamt = New System.Windows.Forms.TextBox()
        Me.BankenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BankenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.ZahlartenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zahlart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MahnstufeTextBox = New System.Windows.Forms.TextBox()
        Me.BuchungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelRest = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxRest = New System.Windows.Forms.TextBox()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.ErledigtCheckBox = New System.Windows.Forms.CheckBox()
        Me.ZahldatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ButtonAbbruch = New System.Windows.Forms.Button()
        Me.ComboBoxBank = New System.Windows.Forms.ComboBox()
        Me.BuchungstextTextBox = New System.Windows.Forms.TextBox()
        Me.ComboBoxZahlart = New System.Windows.Forms.ComboBox()
        Me.ZahlbetragTextBox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BetragSkto1TextBox = New System.Windows.Forms.TextBox()
        Me.BetragSkto2TextBox = New System.Windows.Forms.TextBox()
        Me.BetragNettoTextBox = New System.Windows.Forms.TextBox()
        Me.TextTextBox = New System.Windows.Forms.TextBox()
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumNettoTextBox = New System.Windows.Forms.TextBox()
        Me.ProzSkto1TextBox = New System.Windows.Forms.TextBox()
        Me.DatumSKto1TextBox = New System.Windows.Forms.TextBox()
        Me.ProzSkto2TextBox = New System.Windows.Forms.TextBox()
        Me.DatumSkto2TextBox = New System.Windows.Forms.TextBox()
        Me.BetragOffenTextBox = New System.Windows.Forms.TextBox()
        Me.OffizielleVorgangsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.KNrTextBox = New System.Windows.Forms.TextBox()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.FunkTextBox = New System.Windows.Forms.TextBox()
        Me.Tel2TextBox = New System.Windows.Forms.TextBox()
        Me.Tel1TextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.Name2TextBox = New System.Windows.Forms.TextBox()
        Me.Name1TextBox = New System.Windows.Forms.TextBox()
        Me.BuchungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonDesigner = New System.Windows.Forms.Button()
        Me.CheckBoxrechtsfall = New System.Windows.Forms.CheckBox()
        Me.CheckBoxKontoAuszug = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMS1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMS2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMS0 = New System.Windows.Forms.CheckBox()
        Me.ListBoxFormulare = New System.Windows.Forms.ListBox()
        Me.ButtonMahnDruck = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBoxTageÜberfällig = New System.Windows.Forms.TextBox()
        Me.DatumNettoTextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBoxMSNeu = New System.Windows.Forms.TextBox()
        Me.MahnstufeTextBox1 = New System.Windows.Forms.TextBox()
        Me.BetragOffenTextBox1 = New System.Windows.Forms.TextBox()
        Me.OffizielleVorgangsnummerTextBox1 = New System.Windows.Forms.TextBox()
        Me.TextTextBox1 = New System.Windows.Forms.TextBox()
        Me.MailTextBox1 = New System.Windows.Forms.TextBox()
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox()
        Me.KNrTextBox1 = New System.Windows.Forms.TextBox()
        Me.FunkTextBox1 = New System.Windows.Forms.TextBox()
        Me.Tel2TextBox1 = New System.Windows.Forms.TextBox()
        Me.Tel1TextBox1 = New System.Windows.Forms.TextBox()
        Me.OrtTextBox1 = New System.Windows.Forms.TextBox()
        Me.PLZTextBox1 = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox1 = New System.Windows.Forms.TextBox()
        Me.Name2TextBox1 = New System.Windows.Forms.TextBox()
        Me.Name1TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewMW = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.Report1 = New FastReport.Report()
        Me.BuchungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.KundenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter()
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.BankenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BankenTableAdapter()
        Me.ZahlartenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlartenTableAdapter()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings()
        Me.AbschlägeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AbschlägeTableAdapter()
        Label8 = New System.Windows.Forms.Label()
        ZahlbetragLabel = New System.Windows.Forms.Label()
        ZahldatumLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        DatumNettoLabel = New System.Windows.Forms.Label()
        ProzSkto1Label = New System.Windows.Forms.Label()
        DatumSKto1Label = New System.Windows.Forms.Label()
        ProzSkto2Label = New System.Windows.Forms.Label()
        DatumSkto2Label = New System.Windows.Forms.Label()
        BetragOffenLabel = New System.Windows.Forms.Label()
        OffizielleVorgangsnummerLabel = New System.Windows.Forms.Label()
        ErledigtLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        MahnstufeLabel = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        DatumNettoLabel1 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBoxAbschläge.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BankenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlartenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridViewMW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(31, 129)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(78, 13)
        Label8.TabIndex = 97
        Label8.Text = "Buchungstext :"
        '
        'ZahlbetragLabel
        '
        ZahlbetragLabel.AutoSize = True
        ZahlbetragLabel.Location = New System.Drawing.Point(48, 102)
        ZahlbetragLabel.Name = "ZahlbetragLabel"
        ZahlbetragLabel.Size = New System.Drawing.Size(61, 13)
        ZahlbetragLabel.TabIndex = 90
        ZahlbetragLabel.Text = "Zahlbetrag:"
        '
        'ZahldatumLabel
        '
        ZahldatumLabel.AutoSize = True
        ZahldatumLabel.Location = New System.Drawing.Point(49, 16)
        ZahldatumLabel.Name = "ZahldatumLabel"
        ZahldatumLabel.Size = New System.Drawing.Size(60, 13)
        ZahldatumLabel.TabIndex = 88
        ZahldatumLabel.Text = "Zahldatum:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(71, 46)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(38, 13)
        Label2.TabIndex = 79
        Label2.Text = "Bank :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(63, 72)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(46, 13)
        Label1.TabIndex = 78
        Label1.Text = "Zahlart :"
        '
        'DatumNettoLabel
        '
        DatumNettoLabel.AutoSize = True
        DatumNettoLabel.Location = New System.Drawing.Point(343, 214)
        DatumNettoLabel.Name = "DatumNettoLabel"
        DatumNettoLabel.Size = New System.Drawing.Size(70, 13)
        DatumNettoLabel.TabIndex = 74
        DatumNettoLabel.Text = "Datum Netto:"
        '
        'ProzSkto1Label
        '
        ProzSkto1Label.AutoSize = True
        ProzSkto1Label.Location = New System.Drawing.Point(351, 136)
        ProzSkto1Label.Name = "ProzSkto1Label"
        ProzSkto1Label.Size = New System.Drawing.Size(62, 13)
        ProzSkto1Label.TabIndex = 72
        ProzSkto1Label.Text = "Proz Skto1:"
        '
        'DatumSKto1Label
        '
        DatumSKto1Label.AutoSize = True
        DatumSKto1Label.Location = New System.Drawing.Point(298, 110)
        DatumSKto1Label.Name = "DatumSKto1Label"
        DatumSKto1Label.Size = New System.Drawing.Size(115, 13)
        DatumSKto1Label.TabIndex = 69
        DatumSKto1Label.Text = "Datum / Betrag SKto1:"
        '
        'ProzSkto2Label
        '
        ProzSkto2Label.AutoSize = True
        ProzSkto2Label.Location = New System.Drawing.Point(351, 188)
        ProzSkto2Label.Name = "ProzSkto2Label"
        ProzSkto2Label.Size = New System.Drawing.Size(62, 13)
        ProzSkto2Label.TabIndex = 67
        ProzSkto2Label.Text = "Proz Skto2:"
        '
        'DatumSkto2Label
        '
        DatumSkto2Label.AutoSize = True
        DatumSkto2Label.Location = New System.Drawing.Point(299, 162)
        DatumSkto2Label.Name = "DatumSkto2Label"
        DatumSkto2Label.Size = New System.Drawing.Size(114, 13)
        DatumSkto2Label.TabIndex = 65
        DatumSkto2Label.Text = "Datum / Betrag Skto2:"
        '
        'BetragOffenLabel
        '
        BetragOffenLabel.AutoSize = True
        BetragOffenLabel.Location = New System.Drawing.Point(351, 84)
        BetragOffenLabel.Name = "BetragOffenLabel"
        BetragOffenLabel.Size = New System.Drawing.Size(62, 13)
        BetragOffenLabel.TabIndex = 63
        BetragOffenLabel.Text = "Betrag OP :"
        '
        'OffizielleVorgangsnummerLabel
        '
        OffizielleVorgangsnummerLabel.AutoSize = True
        OffizielleVorgangsnummerLabel.Location = New System.Drawing.Point(336, 58)
        OffizielleVorgangsnummerLabel.Name = "OffizielleVorgangsnummerLabel"
        OffizielleVorgangsnummerLabel.Size = New System.Drawing.Size(77, 13)
        OffizielleVorgangsnummerLabel.TabIndex = 61
        OffizielleVorgangsnummerLabel.Text = "Belegnummer :"
        '
        'ErledigtLabel
        '
        ErledigtLabel.AutoSize = True
        ErledigtLabel.Location = New System.Drawing.Point(111, 230)
        ErledigtLabel.Name = "ErledigtLabel"
        ErledigtLabel.Size = New System.Drawing.Size(44, 13)
        ErledigtLabel.TabIndex = 98
        ErledigtLabel.Text = "erledigt:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(31, 183)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(65, 13)
        Label9.TabIndex = 103
        Label9.Text = "Restbetrag :"
        '
        'MahnstufeLabel
        '
        MahnstufeLabel.AutoSize = True
        MahnstufeLabel.Location = New System.Drawing.Point(353, 32)
        MahnstufeLabel.Name = "MahnstufeLabel"
        MahnstufeLabel.Size = New System.Drawing.Size(60, 13)
        MahnstufeLabel.TabIndex = 101
        MahnstufeLabel.Text = "Mahnstufe:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(41, 23)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(60, 13)
        Label15.TabIndex = 104
        Label15.Text = "Mahnstufe:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(39, 75)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(62, 13)
        Label16.TabIndex = 103
        Label16.Text = "Betrag OP :"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(24, 49)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(77, 13)
        Label17.TabIndex = 102
        Label17.Text = "Belegnummer :"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(146, 22)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(28, 13)
        Label18.TabIndex = 108
        Label18.Text = "neu:"
        '
        'DatumNettoLabel1
        '
        DatumNettoLabel1.AutoSize = True
        DatumNettoLabel1.Location = New System.Drawing.Point(35, 101)
        DatumNettoLabel1.Name = "DatumNettoLabel1"
        DatumNettoLabel1.Size = New System.Drawing.Size(66, 13)
        DatumNettoLabel1.TabIndex = 375
        DatumNettoLabel1.Text = "Netto Fällig :"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(18, 127)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(83, 13)
        Label19.TabIndex = 378
        Label19.Text = "Tage überfällig :"
        '
        'ButtonÜ2
        '
        Me.ButtonÜ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜ2.Location = New System.Drawing.Point(602, 108)
        Me.ButtonÜ2.Name = "ButtonÜ2"
        Me.ButtonÜ2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonÜ2.TabIndex = 95
        Me.ButtonÜ2.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonÜ2, "Übenahme")
        Me.ButtonÜ2.UseVisualStyleBackColor = True
        '
        'ButtonÜ1
        '
        Me.ButtonÜ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜ1.Location = New System.Drawing.Point(602, 160)
        Me.ButtonÜ1.Name = "ButtonÜ1"
        Me.ButtonÜ1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonÜ1.TabIndex = 94
        Me.ButtonÜ1.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonÜ1, "Übenahme")
        Me.ButtonÜ1.UseVisualStyleBackColor = True
        '
        'ButtonÜ
        '
        Me.ButtonÜ.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜ.Location = New System.Drawing.Point(602, 212)
        Me.ButtonÜ.Name = "ButtonÜ"
        Me.ButtonÜ.Size = New System.Drawing.Size(20, 20)
        Me.ButtonÜ.TabIndex = 93
        Me.ButtonÜ.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonÜ, "Übenahme")
        Me.ButtonÜ.UseVisualStyleBackColor = True
        '
        'ButtonMSReset
        '
        Me.ButtonMSReset.Location = New System.Drawing.Point(213, 20)
        Me.ButtonMSReset.Name = "ButtonMSReset"
        Me.ButtonMSReset.Size = New System.Drawing.Size(75, 20)
        Me.ButtonMSReset.TabIndex = 109
        Me.ButtonMSReset.Text = "MS Setzen"
        Me.ToolTip1.SetToolTip(Me.ButtonMSReset, "Sie können die Mahnstufe hier neu setzen und speichern.")
        Me.ButtonMSReset.UseVisualStyleBackColor = True
        '
        'ButtonÜ3
        '
        Me.ButtonÜ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonÜ3.Location = New System.Drawing.Point(602, 82)
        Me.ButtonÜ3.Name = "ButtonÜ3"
        Me.ButtonÜ3.Size = New System.Drawing.Size(20, 20)
        Me.ButtonÜ3.TabIndex = 116
        Me.ButtonÜ3.Text = "ü"
        Me.ToolTip1.SetToolTip(Me.ButtonÜ3, "Übenahme")
        Me.ButtonÜ3.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 29)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1256, 688)
        Me.TabControl1.TabIndex = 50
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.ButtonÜ3)
        Me.TabPage1.Controls.Add(Me.GroupBoxAbschläge)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.BankenDataGridView)
        Me.TabPage1.Controls.Add(Me.ZahlartenDataGridView)
        Me.TabPage1.Controls.Add(MahnstufeLabel)
        Me.TabPage1.Controls.Add(Me.MahnstufeTextBox)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.ButtonÜ2)
        Me.TabPage1.Controls.Add(Me.ButtonÜ1)
        Me.TabPage1.Controls.Add(Me.ButtonÜ)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.BetragSkto1TextBox)
        Me.TabPage1.Controls.Add(Me.BetragSkto2TextBox)
        Me.TabPage1.Controls.Add(Me.BetragNettoTextBox)
        Me.TabPage1.Controls.Add(Me.TextTextBox)
        Me.TabPage1.Controls.Add(DatumNettoLabel)
        Me.TabPage1.Controls.Add(Me.DatumNettoTextBox)
        Me.TabPage1.Controls.Add(ProzSkto1Label)
        Me.TabPage1.Controls.Add(Me.ProzSkto1TextBox)
        Me.TabPage1.Controls.Add(DatumSKto1Label)
        Me.TabPage1.Controls.Add(Me.DatumSKto1TextBox)
        Me.TabPage1.Controls.Add(ProzSkto2Label)
        Me.TabPage1.Controls.Add(Me.ProzSkto2TextBox)
        Me.TabPage1.Controls.Add(DatumSkto2Label)
        Me.TabPage1.Controls.Add(Me.DatumSkto2TextBox)
        Me.TabPage1.Controls.Add(BetragOffenLabel)
        Me.TabPage1.Controls.Add(Me.BetragOffenTextBox)
        Me.TabPage1.Controls.Add(OffizielleVorgangsnummerLabel)
        Me.TabPage1.Controls.Add(Me.OffizielleVorgangsnummerTextBox)
        Me.TabPage1.Controls.Add(Me.KNrTextBox)
        Me.TabPage1.Controls.Add(Me.MailTextBox)
        Me.TabPage1.Controls.Add(Me.FaxTextBox)
        Me.TabPage1.Controls.Add(Me.FunkTextBox)
        Me.TabPage1.Controls.Add(Me.Tel2TextBox)
        Me.TabPage1.Controls.Add(Me.Tel1TextBox)
        Me.TabPage1.Controls.Add(Me.OrtTextBox)
        Me.TabPage1.Controls.Add(Me.PLZTextBox)
        Me.TabPage1.Controls.Add(Me.StrasseTextBox)
        Me.TabPage1.Controls.Add(Me.Name2TextBox)
        Me.TabPage1.Controls.Add(Me.Name1TextBox)
        Me.TabPage1.Controls.Add(Me.BuchungenDataGridView)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(23, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1229, 680)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Debitoren"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(583, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 117
        Me.Label23.Text = "€"
        '
        'GroupBoxAbschläge
        '
        Me.GroupBoxAbschläge.BackColor = System.Drawing.Color.Silver
        Me.GroupBoxAbschläge.Controls.Add(Me.TextBoxSummeAbschläge)
        Me.GroupBoxAbschläge.Controls.Add(Me.Label20)
        Me.GroupBoxAbschläge.Location = New System.Drawing.Point(622, 55)
        Me.GroupBoxAbschläge.Name = "GroupBoxAbschläge"
        Me.GroupBoxAbschläge.Size = New System.Drawing.Size(95, 49)
        Me.GroupBoxAbschläge.TabIndex = 115
        Me.GroupBoxAbschläge.TabStop = False
        Me.GroupBoxAbschläge.Visible = False
        '
        'TextBoxSummeAbschläge
        '
        Me.TextBoxSummeAbschläge.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBoxSummeAbschläge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSummeAbschläge.ForeColor = System.Drawing.Color.Red
        Me.TextBoxSummeAbschläge.Location = New System.Drawing.Point(13, 24)
        Me.TextBoxSummeAbschläge.Name = "TextBoxSummeAbschläge"
        Me.TextBoxSummeAbschläge.ReadOnly = True
        Me.TextBoxSummeAbschläge.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxSummeAbschläge.TabIndex = 115
        Me.TextBoxSummeAbschläge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 13)
        Me.Label20.TabIndex = 114
        Me.Label20.Text = "Abschläge"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.LabelAnzahlOPNichtFällig)
        Me.Panel2.Controls.Add(Me.LabelAnzahlOPfällig)
        Me.Panel2.Controls.Add(Me.LabelAnzahlOP)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.TextBoxOPnichtFällig)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.TextBoxOPfällig)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.TextBoxOPGesamt)
        Me.Panel2.Location = New System.Drawing.Point(33, 316)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(319, 125)
        Me.Panel2.TabIndex = 113
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(131, 24)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "Gesamtwerte"
        '
        'LabelAnzahlOPNichtFällig
        '
        Me.LabelAnzahlOPNichtFällig.AutoSize = True
        Me.LabelAnzahlOPNichtFällig.Location = New System.Drawing.Point(240, 90)
        Me.LabelAnzahlOPNichtFällig.Name = "LabelAnzahlOPNichtFällig"
        Me.LabelAnzahlOPNichtFällig.Size = New System.Drawing.Size(45, 13)
        Me.LabelAnzahlOPNichtFällig.TabIndex = 111
        Me.LabelAnzahlOPNichtFällig.Text = "Label16"
        '
        'LabelAnzahlOPfällig
        '
        Me.LabelAnzahlOPfällig.AutoSize = True
        Me.LabelAnzahlOPfällig.Location = New System.Drawing.Point(240, 64)
        Me.LabelAnzahlOPfällig.Name = "LabelAnzahlOPfällig"
        Me.LabelAnzahlOPfällig.Size = New System.Drawing.Size(45, 13)
        Me.LabelAnzahlOPfällig.TabIndex = 110
        Me.LabelAnzahlOPfällig.Text = "Label15"
        '
        'LabelAnzahlOP
        '
        Me.LabelAnzahlOP.AutoSize = True
        Me.LabelAnzahlOP.Location = New System.Drawing.Point(240, 38)
        Me.LabelAnzahlOP.Name = "LabelAnzahlOP"
        Me.LabelAnzahlOP.Size = New System.Drawing.Size(45, 13)
        Me.LabelAnzahlOP.TabIndex = 109
        Me.LabelAnzahlOP.Text = "Label14"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 90)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "OP's nicht fällig :"
        '
        'TextBoxOPnichtFällig
        '
        Me.TextBoxOPnichtFällig.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxOPnichtFällig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOPnichtFällig.Enabled = False
        Me.TextBoxOPnichtFällig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOPnichtFällig.ForeColor = System.Drawing.Color.Black
        Me.TextBoxOPnichtFällig.Location = New System.Drawing.Point(123, 87)
        Me.TextBoxOPnichtFällig.Name = "TextBoxOPnichtFällig"
        Me.TextBoxOPnichtFällig.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxOPnichtFällig.TabIndex = 107
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "OP's fällig :"
        '
        'TextBoxOPfällig
        '
        Me.TextBoxOPfällig.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxOPfällig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOPfällig.Enabled = False
        Me.TextBoxOPfällig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOPfällig.ForeColor = System.Drawing.Color.Black
        Me.TextBoxOPfällig.Location = New System.Drawing.Point(123, 61)
        Me.TextBoxOPfällig.Name = "TextBoxOPfällig"
        Me.TextBoxOPfällig.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxOPfällig.TabIndex = 105
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "OP's GESAMT :"
        '
        'TextBoxOPGesamt
        '
        Me.TextBoxOPGesamt.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxOPGesamt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxOPGesamt.Enabled = False
        Me.TextBoxOPGesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOPGesamt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxOPGesamt.Location = New System.Drawing.Point(123, 35)
        Me.TextBoxOPGesamt.Name = "TextBoxOPGesamt"
        Me.TextBoxOPGesamt.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxOPGesamt.TabIndex = 103
        '
        'BankenDataGridView
        '
        Me.BankenDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BankenDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.BankenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn40, Me.Oberbegriff, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        Me.BankenDataGridView.DataSource = Me.BankenBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BankenDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.BankenDataGridView.Location = New System.Drawing.Point(597, 275)
        Me.BankenDataGridView.Name = "BankenDataGridView"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BankenDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.BankenDataGridView.Size = New System.Drawing.Size(41, 64)
        Me.BankenDataGridView.TabIndex = 102
        Me.BankenDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn18.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Nummer"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'Oberbegriff
        '
        Me.Oberbegriff.DataPropertyName = "Oberbegriff"
        Me.Oberbegriff.HeaderText = "Oberbegriff"
        Me.Oberbegriff.Name = "Oberbegriff"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn45.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "E-Mail"
        Me.DataGridViewTextBoxColumn50.HeaderText = "E-Mail"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "BIC"
        Me.DataGridViewTextBoxColumn51.HeaderText = "BIC"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "IBAN"
        Me.DataGridViewTextBoxColumn52.HeaderText = "IBAN"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Typ"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'BankenBindingSource
        '
        Me.BankenBindingSource.DataMember = "Banken"
        Me.BankenBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZahlartenDataGridView
        '
        Me.ZahlartenDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ZahlartenDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ZahlartenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZahlartenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Zahlart})
        Me.ZahlartenDataGridView.DataSource = Me.ZahlartenBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ZahlartenDataGridView.DefaultCellStyle = DataGridViewCellStyle5
        Me.ZahlartenDataGridView.Location = New System.Drawing.Point(651, 275)
        Me.ZahlartenDataGridView.Name = "ZahlartenDataGridView"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ZahlartenDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.ZahlartenDataGridView.Size = New System.Drawing.Size(47, 64)
        Me.ZahlartenDataGridView.TabIndex = 102
        Me.ZahlartenDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Zahlart
        '
        Me.Zahlart.DataPropertyName = "Zahlart"
        Me.Zahlart.HeaderText = "Zahlart"
        Me.Zahlart.Name = "Zahlart"
        '
        'ZahlartenBindingSource
        '
        Me.ZahlartenBindingSource.DataMember = "Zahlarten"
        Me.ZahlartenBindingSource.DataSource = Me.SFDataDataSet
        '
        'MahnstufeTextBox
        '
        Me.MahnstufeTextBox.BackColor = System.Drawing.Color.MistyRose
        Me.MahnstufeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "Mahnstufe", True))
        Me.MahnstufeTextBox.Enabled = False
        Me.MahnstufeTextBox.Location = New System.Drawing.Point(419, 29)
        Me.MahnstufeTextBox.Name = "MahnstufeTextBox"
        Me.MahnstufeTextBox.Size = New System.Drawing.Size(33, 20)
        Me.MahnstufeTextBox.TabIndex = 102
        '
        'BuchungenBindingSource
        '
        Me.BuchungenBindingSource.DataMember = "Buchungen"
        Me.BuchungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LabelRest)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.TextBoxRest)
        Me.Panel1.Controls.Add(ErledigtLabel)
        Me.Panel1.Controls.Add(Me.ButtonSpeichern)
        Me.Panel1.Controls.Add(Me.ErledigtCheckBox)
        Me.Panel1.Controls.Add(Me.ZahldatumDateTimePicker)
        Me.Panel1.Controls.Add(Me.ButtonAbbruch)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.ComboBoxBank)
        Me.Panel1.Controls.Add(Me.BuchungstextTextBox)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.ComboBoxZahlart)
        Me.Panel1.Controls.Add(ZahldatumLabel)
        Me.Panel1.Controls.Add(ZahlbetragLabel)
        Me.Panel1.Controls.Add(Me.ZahlbetragTextBox)
        Me.Panel1.Location = New System.Drawing.Point(719, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(478, 296)
        Me.Panel1.TabIndex = 101
        '
        'LabelRest
        '
        Me.LabelRest.AutoSize = True
        Me.LabelRest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRest.Location = New System.Drawing.Point(261, 182)
        Me.LabelRest.Name = "LabelRest"
        Me.LabelRest.Size = New System.Drawing.Size(42, 13)
        Me.LabelRest.TabIndex = 102
        Me.LabelRest.Text = "Rest%"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(242, 183)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "="
        '
        'TextBoxRest
        '
        Me.TextBoxRest.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxRest.Enabled = False
        Me.TextBoxRest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRest.Location = New System.Drawing.Point(115, 180)
        Me.TextBoxRest.Name = "TextBoxRest"
        Me.TextBoxRest.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxRest.TabIndex = 102
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Enabled = False
        Me.ButtonSpeichern.Location = New System.Drawing.Point(181, 222)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(126, 29)
        Me.ButtonSpeichern.TabIndex = 100
        Me.ButtonSpeichern.Text = "Speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'ErledigtCheckBox
        '
        Me.ErledigtCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.BuchungenBindingSource, "erledigt", True))
        Me.ErledigtCheckBox.Location = New System.Drawing.Point(161, 225)
        Me.ErledigtCheckBox.Name = "ErledigtCheckBox"
        Me.ErledigtCheckBox.Size = New System.Drawing.Size(14, 24)
        Me.ErledigtCheckBox.TabIndex = 99
        Me.ErledigtCheckBox.UseVisualStyleBackColor = True
        '
        'ZahldatumDateTimePicker
        '
        Me.ZahldatumDateTimePicker.CalendarMonthBackground = System.Drawing.Color.AliceBlue
        Me.ZahldatumDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZahldatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.ZahldatumDateTimePicker.Location = New System.Drawing.Point(115, 14)
        Me.ZahldatumDateTimePicker.Name = "ZahldatumDateTimePicker"
        Me.ZahldatumDateTimePicker.Size = New System.Drawing.Size(121, 20)
        Me.ZahldatumDateTimePicker.TabIndex = 91
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.Location = New System.Drawing.Point(313, 222)
        Me.ButtonAbbruch.Name = "ButtonAbbruch"
        Me.ButtonAbbruch.Size = New System.Drawing.Size(126, 29)
        Me.ButtonAbbruch.TabIndex = 99
        Me.ButtonAbbruch.Text = "Reset"
        Me.ButtonAbbruch.UseVisualStyleBackColor = True
        '
        'ComboBoxBank
        '
        Me.ComboBoxBank.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBoxBank.DataSource = Me.BankenBindingSource
        Me.ComboBoxBank.DisplayMember = "Oberbegriff"
        Me.ComboBoxBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBank.FormattingEnabled = True
        Me.ComboBoxBank.Location = New System.Drawing.Point(115, 43)
        Me.ComboBoxBank.Name = "ComboBoxBank"
        Me.ComboBoxBank.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxBank.TabIndex = 77
        '
        'BuchungstextTextBox
        '
        Me.BuchungstextTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.BuchungstextTextBox.Location = New System.Drawing.Point(115, 125)
        Me.BuchungstextTextBox.Name = "BuchungstextTextBox"
        Me.BuchungstextTextBox.Size = New System.Drawing.Size(324, 20)
        Me.BuchungstextTextBox.TabIndex = 96
        '
        'ComboBoxZahlart
        '
        Me.ComboBoxZahlart.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBoxZahlart.DataSource = Me.ZahlartenBindingSource
        Me.ComboBoxZahlart.DisplayMember = "Zahlart"
        Me.ComboBoxZahlart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxZahlart.FormattingEnabled = True
        Me.ComboBoxZahlart.Location = New System.Drawing.Point(115, 70)
        Me.ComboBoxZahlart.Name = "ComboBoxZahlart"
        Me.ComboBoxZahlart.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxZahlart.TabIndex = 80
        '
        'ZahlbetragTextBox
        '
        Me.ZahlbetragTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ZahlbetragTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZahlbetragTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ZahlbetragTextBox.Location = New System.Drawing.Point(115, 99)
        Me.ZahlbetragTextBox.Name = "ZahlbetragTextBox"
        Me.ZahlbetragTextBox.Size = New System.Drawing.Size(121, 20)
        Me.ZahlbetragTextBox.TabIndex = 92
        Me.ZahlbetragTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(583, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "€"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(583, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "€"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(583, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "€"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(458, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(458, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "%"
        '
        'BetragSkto1TextBox
        '
        Me.BetragSkto1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.BetragSkto1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetragSkto1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "BetragSkto1", True))
        Me.BetragSkto1TextBox.Enabled = False
        Me.BetragSkto1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetragSkto1TextBox.Location = New System.Drawing.Point(502, 108)
        Me.BetragSkto1TextBox.Name = "BetragSkto1TextBox"
        Me.BetragSkto1TextBox.Size = New System.Drawing.Size(75, 20)
        Me.BetragSkto1TextBox.TabIndex = 83
        Me.BetragSkto1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BetragSkto2TextBox
        '
        Me.BetragSkto2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.BetragSkto2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetragSkto2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "BetragSkto2", True))
        Me.BetragSkto2TextBox.Enabled = False
        Me.BetragSkto2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetragSkto2TextBox.Location = New System.Drawing.Point(502, 160)
        Me.BetragSkto2TextBox.Name = "BetragSkto2TextBox"
        Me.BetragSkto2TextBox.Size = New System.Drawing.Size(75, 20)
        Me.BetragSkto2TextBox.TabIndex = 82
        Me.BetragSkto2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BetragNettoTextBox
        '
        Me.BetragNettoTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.BetragNettoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetragNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "BetragNetto", True))
        Me.BetragNettoTextBox.Enabled = False
        Me.BetragNettoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetragNettoTextBox.Location = New System.Drawing.Point(502, 212)
        Me.BetragNettoTextBox.Name = "BetragNettoTextBox"
        Me.BetragNettoTextBox.Size = New System.Drawing.Size(75, 20)
        Me.BetragNettoTextBox.TabIndex = 81
        Me.BetragNettoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextTextBox
        '
        Me.TextTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.TextTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZahlungsbedingungenBindingSource, "Text", True))
        Me.TextTextBox.Enabled = False
        Me.TextTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTextBox.Location = New System.Drawing.Point(33, 290)
        Me.TextTextBox.Name = "TextTextBox"
        Me.TextTextBox.Size = New System.Drawing.Size(544, 20)
        Me.TextTextBox.TabIndex = 76
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'DatumNettoTextBox
        '
        Me.DatumNettoTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.DatumNettoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatumNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "DatumNetto", True))
        Me.DatumNettoTextBox.Enabled = False
        Me.DatumNettoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatumNettoTextBox.Location = New System.Drawing.Point(419, 211)
        Me.DatumNettoTextBox.Name = "DatumNettoTextBox"
        Me.DatumNettoTextBox.Size = New System.Drawing.Size(77, 20)
        Me.DatumNettoTextBox.TabIndex = 75
        Me.DatumNettoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProzSkto1TextBox
        '
        Me.ProzSkto1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ProzSkto1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProzSkto1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "ProzSkto1", True))
        Me.ProzSkto1TextBox.Enabled = False
        Me.ProzSkto1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProzSkto1TextBox.Location = New System.Drawing.Point(419, 133)
        Me.ProzSkto1TextBox.Name = "ProzSkto1TextBox"
        Me.ProzSkto1TextBox.Size = New System.Drawing.Size(33, 20)
        Me.ProzSkto1TextBox.TabIndex = 73
        Me.ProzSkto1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatumSKto1TextBox
        '
        Me.DatumSKto1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.DatumSKto1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatumSKto1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "DatumSKto1", True))
        Me.DatumSKto1TextBox.Enabled = False
        Me.DatumSKto1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatumSKto1TextBox.Location = New System.Drawing.Point(419, 107)
        Me.DatumSKto1TextBox.Name = "DatumSKto1TextBox"
        Me.DatumSKto1TextBox.Size = New System.Drawing.Size(77, 20)
        Me.DatumSKto1TextBox.TabIndex = 71
        Me.DatumSKto1TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProzSkto2TextBox
        '
        Me.ProzSkto2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.ProzSkto2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProzSkto2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "ProzSkto2", True))
        Me.ProzSkto2TextBox.Enabled = False
        Me.ProzSkto2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProzSkto2TextBox.Location = New System.Drawing.Point(419, 185)
        Me.ProzSkto2TextBox.Name = "ProzSkto2TextBox"
        Me.ProzSkto2TextBox.Size = New System.Drawing.Size(33, 20)
        Me.ProzSkto2TextBox.TabIndex = 70
        Me.ProzSkto2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatumSkto2TextBox
        '
        Me.DatumSkto2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.DatumSkto2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatumSkto2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "DatumSkto2", True))
        Me.DatumSkto2TextBox.Enabled = False
        Me.DatumSkto2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatumSkto2TextBox.Location = New System.Drawing.Point(419, 159)
        Me.DatumSkto2TextBox.Name = "DatumSkto2TextBox"
        Me.DatumSkto2TextBox.Size = New System.Drawing.Size(77, 20)
        Me.DatumSkto2TextBox.TabIndex = 68
        Me.DatumSkto2TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BetragOffenTextBox
        '
        Me.BetragOffenTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.BetragOffenTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetragOffenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "BetragOffen", True))
        Me.BetragOffenTextBox.Enabled = False
        Me.BetragOffenTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetragOffenTextBox.ForeColor = System.Drawing.Color.Red
        Me.BetragOffenTextBox.Location = New System.Drawing.Point(502, 82)
        Me.BetragOffenTextBox.Name = "BetragOffenTextBox"
        Me.BetragOffenTextBox.Size = New System.Drawing.Size(75, 20)
        Me.BetragOffenTextBox.TabIndex = 66
        Me.BetragOffenTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OffizielleVorgangsnummerTextBox
        '
        Me.OffizielleVorgangsnummerTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OffizielleVorgangsnummerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OffizielleVorgangsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "offizielleVorgangsnummer", True))
        Me.OffizielleVorgangsnummerTextBox.Enabled = False
        Me.OffizielleVorgangsnummerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffizielleVorgangsnummerTextBox.Location = New System.Drawing.Point(419, 56)
        Me.OffizielleVorgangsnummerTextBox.Name = "OffizielleVorgangsnummerTextBox"
        Me.OffizielleVorgangsnummerTextBox.Size = New System.Drawing.Size(158, 20)
        Me.OffizielleVorgangsnummerTextBox.TabIndex = 64
        Me.OffizielleVorgangsnummerTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KNrTextBox
        '
        Me.KNrTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.KNrTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "KNr", True))
        Me.KNrTextBox.Enabled = False
        Me.KNrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KNrTextBox.Location = New System.Drawing.Point(33, 30)
        Me.KNrTextBox.Name = "KNrTextBox"
        Me.KNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KNrTextBox.TabIndex = 62
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.SFDataDataSet
        '
        'MailTextBox
        '
        Me.MailTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.MailTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Mail", True))
        Me.MailTextBox.Enabled = False
        Me.MailTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailTextBox.Location = New System.Drawing.Point(33, 264)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.Size = New System.Drawing.Size(227, 20)
        Me.MailTextBox.TabIndex = 60
        '
        'FaxTextBox
        '
        Me.FaxTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.FaxTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Fax", True))
        Me.FaxTextBox.Enabled = False
        Me.FaxTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox.Location = New System.Drawing.Point(33, 238)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(227, 20)
        Me.FaxTextBox.TabIndex = 59
        '
        'FunkTextBox
        '
        Me.FunkTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.FunkTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FunkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Funk", True))
        Me.FunkTextBox.Enabled = False
        Me.FunkTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunkTextBox.Location = New System.Drawing.Point(33, 212)
        Me.FunkTextBox.Name = "FunkTextBox"
        Me.FunkTextBox.Size = New System.Drawing.Size(227, 20)
        Me.FunkTextBox.TabIndex = 58
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Tel2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel2", True))
        Me.Tel2TextBox.Enabled = False
        Me.Tel2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel2TextBox.Location = New System.Drawing.Point(33, 186)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.Size = New System.Drawing.Size(227, 20)
        Me.Tel2TextBox.TabIndex = 57
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Tel1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel1", True))
        Me.Tel1TextBox.Enabled = False
        Me.Tel1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel1TextBox.Location = New System.Drawing.Point(33, 160)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.Size = New System.Drawing.Size(227, 20)
        Me.Tel1TextBox.TabIndex = 56
        '
        'OrtTextBox
        '
        Me.OrtTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.OrtTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Ort", True))
        Me.OrtTextBox.Enabled = False
        Me.OrtTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrtTextBox.Location = New System.Drawing.Point(91, 134)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(169, 20)
        Me.OrtTextBox.TabIndex = 55
        '
        'PLZTextBox
        '
        Me.PLZTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.PLZTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZ", True))
        Me.PLZTextBox.Enabled = False
        Me.PLZTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLZTextBox.Location = New System.Drawing.Point(33, 134)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(52, 20)
        Me.PLZTextBox.TabIndex = 54
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.StrasseTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Strasse", True))
        Me.StrasseTextBox.Enabled = False
        Me.StrasseTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrasseTextBox.Location = New System.Drawing.Point(33, 108)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(227, 20)
        Me.StrasseTextBox.TabIndex = 53
        '
        'Name2TextBox
        '
        Me.Name2TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Name2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Name2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name2", True))
        Me.Name2TextBox.Enabled = False
        Me.Name2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name2TextBox.Location = New System.Drawing.Point(33, 82)
        Me.Name2TextBox.Name = "Name2TextBox"
        Me.Name2TextBox.Size = New System.Drawing.Size(227, 20)
        Me.Name2TextBox.TabIndex = 52
        '
        'Name1TextBox
        '
        Me.Name1TextBox.BackColor = System.Drawing.Color.AliceBlue
        Me.Name1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name1", True))
        Me.Name1TextBox.Enabled = False
        Me.Name1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name1TextBox.Location = New System.Drawing.Point(33, 56)
        Me.Name1TextBox.Name = "Name1TextBox"
        Me.Name1TextBox.Size = New System.Drawing.Size(227, 20)
        Me.Name1TextBox.TabIndex = 51
        '
        'BuchungenDataGridView
        '
        Me.BuchungenDataGridView.AllowUserToAddRows = False
        Me.BuchungenDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BuchungenDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.BuchungenDataGridView.AutoGenerateColumns = False
        Me.BuchungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuchungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.DataGridViewTextBoxColumn2, Me.Vorgangsnummer, Me.KundenNr, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.SteuerSatz, Me.DataGridViewTextBoxColumn17, Me.ZBNr, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.BuchungenDataGridView.DataSource = Me.BuchungenBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BuchungenDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.BuchungenDataGridView.Location = New System.Drawing.Point(6, 447)
        Me.BuchungenDataGridView.Name = "BuchungenDataGridView"
        Me.BuchungenDataGridView.ReadOnly = True
        Me.BuchungenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BuchungenDataGridView.Size = New System.Drawing.Size(1217, 225)
        Me.BuchungenDataGridView.TabIndex = 50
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
        'Vorgangsnummer
        '
        Me.Vorgangsnummer.DataPropertyName = "Vorgangsnummer"
        Me.Vorgangsnummer.HeaderText = "Vorgangsnummer"
        Me.Vorgangsnummer.Name = "Vorgangsnummer"
        Me.Vorgangsnummer.ReadOnly = True
        '
        'KundenNr
        '
        Me.KundenNr.DataPropertyName = "KundenNr"
        Me.KundenNr.HeaderText = "KundenNr"
        Me.KundenNr.Name = "KundenNr"
        Me.KundenNr.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "BetragOffen"
        Me.DataGridViewTextBoxColumn36.HeaderText = "BetragOffen"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "DatumNetto"
        Me.DataGridViewTextBoxColumn21.HeaderText = "DatumNetto"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn8.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn9.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn10.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn12.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn13.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'SteuerSatz
        '
        Me.SteuerSatz.DataPropertyName = "SteuerSatz"
        Me.SteuerSatz.HeaderText = "SteuerSatz"
        Me.SteuerSatz.Name = "SteuerSatz"
        Me.SteuerSatz.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'ZBNr
        '
        Me.ZBNr.DataPropertyName = "ZBNr"
        Me.ZBNr.HeaderText = "ZBNr"
        Me.ZBNr.Name = "ZBNr"
        Me.ZBNr.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn20.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "BetragNetto"
        Me.DataGridViewTextBoxColumn22.HeaderText = "BetragNetto"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DatumSKto1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "DatumSKto1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn25.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "BetragSkto1"
        Me.DataGridViewTextBoxColumn26.HeaderText = "BetragSkto1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DatumSkto2"
        Me.DataGridViewTextBoxColumn28.HeaderText = "DatumSkto2"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "BetragSkto2"
        Me.DataGridViewTextBoxColumn30.HeaderText = "BetragSkto2"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn31.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "DatumFT"
        Me.DataGridViewTextBoxColumn32.HeaderText = "DatumFT"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "BetragFT"
        Me.DataGridViewTextBoxColumn33.HeaderText = "BetragFT"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Mahnstufe"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Mahnstufe"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "gewSkonti"
        Me.DataGridViewTextBoxColumn37.HeaderText = "gewSkonti"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "erledigt"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "erledigt"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "bebucht"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "bebucht"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Zahldatum"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Zahldatum"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.GhostWhite
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.TextTextBox1)
        Me.TabPage2.Controls.Add(Me.MailTextBox1)
        Me.TabPage2.Controls.Add(Me.FaxTextBox1)
        Me.TabPage2.Controls.Add(Me.KNrTextBox1)
        Me.TabPage2.Controls.Add(Me.FunkTextBox1)
        Me.TabPage2.Controls.Add(Me.Tel2TextBox1)
        Me.TabPage2.Controls.Add(Me.Tel1TextBox1)
        Me.TabPage2.Controls.Add(Me.OrtTextBox1)
        Me.TabPage2.Controls.Add(Me.PLZTextBox1)
        Me.TabPage2.Controls.Add(Me.StrasseTextBox1)
        Me.TabPage2.Controls.Add(Me.Name2TextBox1)
        Me.TabPage2.Controls.Add(Me.Name1TextBox1)
        Me.TabPage2.Controls.Add(Me.DataGridViewMW)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(23, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1229, 680)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Mahnwesen"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(675, 193)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 52)
        Me.Label22.TabIndex = 385
        Me.Label22.Text = "Markieren" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sie zuerst" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eine der" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tätigkeiten."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ButtonDesigner)
        Me.Panel4.Controls.Add(Me.CheckBoxrechtsfall)
        Me.Panel4.Controls.Add(Me.CheckBoxKontoAuszug)
        Me.Panel4.Controls.Add(Me.CheckBoxMS1)
        Me.Panel4.Controls.Add(Me.CheckBoxMS2)
        Me.Panel4.Controls.Add(Me.CheckBoxMS0)
        Me.Panel4.Controls.Add(Me.ListBoxFormulare)
        Me.Panel4.Controls.Add(Me.ButtonMahnDruck)
        Me.Panel4.Location = New System.Drawing.Point(798, 36)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(303, 326)
        Me.Panel4.TabIndex = 383
        '
        'ButtonDesigner
        '
        Me.ButtonDesigner.Location = New System.Drawing.Point(178, 16)
        Me.ButtonDesigner.Name = "ButtonDesigner"
        Me.ButtonDesigner.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDesigner.TabIndex = 381
        Me.ButtonDesigner.Text = "Designer"
        Me.ButtonDesigner.UseVisualStyleBackColor = True
        '
        'CheckBoxrechtsfall
        '
        Me.CheckBoxrechtsfall.AutoSize = True
        Me.CheckBoxrechtsfall.Location = New System.Drawing.Point(52, 191)
        Me.CheckBoxrechtsfall.Name = "CheckBoxrechtsfall"
        Me.CheckBoxrechtsfall.Size = New System.Drawing.Size(73, 17)
        Me.CheckBoxrechtsfall.TabIndex = 380
        Me.CheckBoxrechtsfall.Text = "Rechtsfall"
        Me.CheckBoxrechtsfall.UseVisualStyleBackColor = True
        '
        'CheckBoxKontoAuszug
        '
        Me.CheckBoxKontoAuszug.AutoSize = True
        Me.CheckBoxKontoAuszug.Location = New System.Drawing.Point(52, 52)
        Me.CheckBoxKontoAuszug.Name = "CheckBoxKontoAuszug"
        Me.CheckBoxKontoAuszug.Size = New System.Drawing.Size(88, 17)
        Me.CheckBoxKontoAuszug.TabIndex = 379
        Me.CheckBoxKontoAuszug.Text = "Kontoauszug"
        Me.CheckBoxKontoAuszug.UseVisualStyleBackColor = True
        '
        'CheckBoxMS1
        '
        Me.CheckBoxMS1.AutoSize = True
        Me.CheckBoxMS1.Location = New System.Drawing.Point(52, 123)
        Me.CheckBoxMS1.Name = "CheckBoxMS1"
        Me.CheckBoxMS1.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxMS1.TabIndex = 375
        Me.CheckBoxMS1.Text = "Mahnstufe 1"
        Me.CheckBoxMS1.UseVisualStyleBackColor = True
        '
        'CheckBoxMS2
        '
        Me.CheckBoxMS2.AutoSize = True
        Me.CheckBoxMS2.Location = New System.Drawing.Point(52, 146)
        Me.CheckBoxMS2.Name = "CheckBoxMS2"
        Me.CheckBoxMS2.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxMS2.TabIndex = 374
        Me.CheckBoxMS2.Text = "Mahnstufe 2"
        Me.CheckBoxMS2.UseVisualStyleBackColor = True
        '
        'CheckBoxMS0
        '
        Me.CheckBoxMS0.AutoSize = True
        Me.CheckBoxMS0.Location = New System.Drawing.Point(52, 100)
        Me.CheckBoxMS0.Name = "CheckBoxMS0"
        Me.CheckBoxMS0.Size = New System.Drawing.Size(85, 17)
        Me.CheckBoxMS0.TabIndex = 373
        Me.CheckBoxMS0.Text = "Mahnstufe 0"
        Me.CheckBoxMS0.UseVisualStyleBackColor = True
        '
        'ListBoxFormulare
        '
        Me.ListBoxFormulare.FormattingEnabled = True
        Me.ListBoxFormulare.Location = New System.Drawing.Point(52, 239)
        Me.ListBoxFormulare.Name = "ListBoxFormulare"
        Me.ListBoxFormulare.Size = New System.Drawing.Size(142, 69)
        Me.ListBoxFormulare.TabIndex = 372
        '
        'ButtonMahnDruck
        '
        Me.ButtonMahnDruck.Location = New System.Drawing.Point(52, 16)
        Me.ButtonMahnDruck.Name = "ButtonMahnDruck"
        Me.ButtonMahnDruck.Size = New System.Drawing.Size(120, 23)
        Me.ButtonMahnDruck.TabIndex = 106
        Me.ButtonMahnDruck.Text = "Mahnung Drucken"
        Me.ButtonMahnDruck.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Label19)
        Me.Panel3.Controls.Add(Me.TextBoxTageÜberfällig)
        Me.Panel3.Controls.Add(DatumNettoLabel1)
        Me.Panel3.Controls.Add(Me.DatumNettoTextBox1)
        Me.Panel3.Controls.Add(Me.ButtonMSReset)
        Me.Panel3.Controls.Add(Label18)
        Me.Panel3.Controls.Add(Me.TextBoxMSNeu)
        Me.Panel3.Controls.Add(Me.MahnstufeTextBox1)
        Me.Panel3.Controls.Add(Label15)
        Me.Panel3.Controls.Add(Label16)
        Me.Panel3.Controls.Add(Label17)
        Me.Panel3.Controls.Add(Me.BetragOffenTextBox1)
        Me.Panel3.Controls.Add(Me.OffizielleVorgangsnummerTextBox1)
        Me.Panel3.Location = New System.Drawing.Point(317, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(314, 162)
        Me.Panel3.TabIndex = 382
        '
        'TextBoxTageÜberfällig
        '
        Me.TextBoxTageÜberfällig.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBoxTageÜberfällig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTageÜberfällig.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTageÜberfällig.Location = New System.Drawing.Point(107, 124)
        Me.TextBoxTageÜberfällig.Name = "TextBoxTageÜberfällig"
        Me.TextBoxTageÜberfällig.ReadOnly = True
        Me.TextBoxTageÜberfällig.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxTageÜberfällig.TabIndex = 377
        '
        'DatumNettoTextBox1
        '
        Me.DatumNettoTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.DatumNettoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "DatumNetto", True))
        Me.DatumNettoTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatumNettoTextBox1.ForeColor = System.Drawing.Color.Black
        Me.DatumNettoTextBox1.Location = New System.Drawing.Point(107, 98)
        Me.DatumNettoTextBox1.Name = "DatumNettoTextBox1"
        Me.DatumNettoTextBox1.ReadOnly = True
        Me.DatumNettoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.DatumNettoTextBox1.TabIndex = 376
        '
        'TextBoxMSNeu
        '
        Me.TextBoxMSNeu.BackColor = System.Drawing.Color.MistyRose
        Me.TextBoxMSNeu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMSNeu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMSNeu.Location = New System.Drawing.Point(174, 20)
        Me.TextBoxMSNeu.Name = "TextBoxMSNeu"
        Me.TextBoxMSNeu.Size = New System.Drawing.Size(33, 20)
        Me.TextBoxMSNeu.TabIndex = 107
        '
        'MahnstufeTextBox1
        '
        Me.MahnstufeTextBox1.BackColor = System.Drawing.Color.MistyRose
        Me.MahnstufeTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MahnstufeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "Mahnstufe", True))
        Me.MahnstufeTextBox1.Enabled = False
        Me.MahnstufeTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MahnstufeTextBox1.Location = New System.Drawing.Point(107, 20)
        Me.MahnstufeTextBox1.Name = "MahnstufeTextBox1"
        Me.MahnstufeTextBox1.Size = New System.Drawing.Size(33, 20)
        Me.MahnstufeTextBox1.TabIndex = 105
        '
        'BetragOffenTextBox1
        '
        Me.BetragOffenTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.BetragOffenTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BetragOffenTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "BetragOffen", True))
        Me.BetragOffenTextBox1.Enabled = False
        Me.BetragOffenTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetragOffenTextBox1.Location = New System.Drawing.Point(107, 72)
        Me.BetragOffenTextBox1.Name = "BetragOffenTextBox1"
        Me.BetragOffenTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.BetragOffenTextBox1.TabIndex = 94
        '
        'OffizielleVorgangsnummerTextBox1
        '
        Me.OffizielleVorgangsnummerTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.OffizielleVorgangsnummerTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OffizielleVorgangsnummerTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BuchungenBindingSource, "offizielleVorgangsnummer", True))
        Me.OffizielleVorgangsnummerTextBox1.Enabled = False
        Me.OffizielleVorgangsnummerTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffizielleVorgangsnummerTextBox1.Location = New System.Drawing.Point(107, 46)
        Me.OffizielleVorgangsnummerTextBox1.Name = "OffizielleVorgangsnummerTextBox1"
        Me.OffizielleVorgangsnummerTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.OffizielleVorgangsnummerTextBox1.TabIndex = 93
        '
        'TextTextBox1
        '
        Me.TextTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ZahlungsbedingungenBindingSource, "Text", True))
        Me.TextTextBox1.Enabled = False
        Me.TextTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextTextBox1.Location = New System.Drawing.Point(33, 290)
        Me.TextTextBox1.Multiline = True
        Me.TextTextBox1.Name = "TextTextBox1"
        Me.TextTextBox1.Size = New System.Drawing.Size(227, 73)
        Me.TextTextBox1.TabIndex = 92
        '
        'MailTextBox1
        '
        Me.MailTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.MailTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Mail", True))
        Me.MailTextBox1.Enabled = False
        Me.MailTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MailTextBox1.Location = New System.Drawing.Point(33, 264)
        Me.MailTextBox1.Name = "MailTextBox1"
        Me.MailTextBox1.Size = New System.Drawing.Size(227, 20)
        Me.MailTextBox1.TabIndex = 91
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.FaxTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Fax", True))
        Me.FaxTextBox1.Enabled = False
        Me.FaxTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FaxTextBox1.Location = New System.Drawing.Point(33, 238)
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(227, 20)
        Me.FaxTextBox1.TabIndex = 90
        '
        'KNrTextBox1
        '
        Me.KNrTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.KNrTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KNrTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "KNr", True))
        Me.KNrTextBox1.Enabled = False
        Me.KNrTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KNrTextBox1.Location = New System.Drawing.Point(33, 30)
        Me.KNrTextBox1.Name = "KNrTextBox1"
        Me.KNrTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.KNrTextBox1.TabIndex = 89
        '
        'FunkTextBox1
        '
        Me.FunkTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.FunkTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FunkTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Funk", True))
        Me.FunkTextBox1.Enabled = False
        Me.FunkTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunkTextBox1.Location = New System.Drawing.Point(33, 212)
        Me.FunkTextBox1.Name = "FunkTextBox1"
        Me.FunkTextBox1.Size = New System.Drawing.Size(227, 20)
        Me.FunkTextBox1.TabIndex = 59
        '
        'Tel2TextBox1
        '
        Me.Tel2TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.Tel2TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tel2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel2", True))
        Me.Tel2TextBox1.Enabled = False
        Me.Tel2TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel2TextBox1.Location = New System.Drawing.Point(33, 186)
        Me.Tel2TextBox1.Name = "Tel2TextBox1"
        Me.Tel2TextBox1.Size = New System.Drawing.Size(227, 20)
        Me.Tel2TextBox1.TabIndex = 58
        '
        'Tel1TextBox1
        '
        Me.Tel1TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.Tel1TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tel1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel1", True))
        Me.Tel1TextBox1.Enabled = False
        Me.Tel1TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tel1TextBox1.Location = New System.Drawing.Point(33, 160)
        Me.Tel1TextBox1.Name = "Tel1TextBox1"
        Me.Tel1TextBox1.Size = New System.Drawing.Size(227, 20)
        Me.Tel1TextBox1.TabIndex = 57
        '
        'OrtTextBox1
        '
        Me.OrtTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.OrtTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OrtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Ort", True))
        Me.OrtTextBox1.Enabled = False
        Me.OrtTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrtTextBox1.Location = New System.Drawing.Point(91, 134)
        Me.OrtTextBox1.Name = "OrtTextBox1"
        Me.OrtTextBox1.Size = New System.Drawing.Size(169, 20)
        Me.OrtTextBox1.TabIndex = 56
        '
        'PLZTextBox1
        '
        Me.PLZTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.PLZTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PLZTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZ", True))
        Me.PLZTextBox1.Enabled = False
        Me.PLZTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PLZTextBox1.Location = New System.Drawing.Point(33, 134)
        Me.PLZTextBox1.Name = "PLZTextBox1"
        Me.PLZTextBox1.Size = New System.Drawing.Size(52, 20)
        Me.PLZTextBox1.TabIndex = 55
        '
        'StrasseTextBox1
        '
        Me.StrasseTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.StrasseTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StrasseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Strasse", True))
        Me.StrasseTextBox1.Enabled = False
        Me.StrasseTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StrasseTextBox1.Location = New System.Drawing.Point(33, 108)
        Me.StrasseTextBox1.Name = "StrasseTextBox1"
        Me.StrasseTextBox1.Size = New System.Drawing.Size(227, 20)
        Me.StrasseTextBox1.TabIndex = 54
        '
        'Name2TextBox1
        '
        Me.Name2TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.Name2TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Name2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name2", True))
        Me.Name2TextBox1.Enabled = False
        Me.Name2TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name2TextBox1.Location = New System.Drawing.Point(33, 82)
        Me.Name2TextBox1.Name = "Name2TextBox1"
        Me.Name2TextBox1.Size = New System.Drawing.Size(227, 20)
        Me.Name2TextBox1.TabIndex = 53
        '
        'Name1TextBox1
        '
        Me.Name1TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.Name1TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Name1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name1", True))
        Me.Name1TextBox1.Enabled = False
        Me.Name1TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name1TextBox1.Location = New System.Drawing.Point(33, 56)
        Me.Name1TextBox1.Name = "Name1TextBox1"
        Me.Name1TextBox1.Size = New System.Drawing.Size(227, 20)
        Me.Name1TextBox1.TabIndex = 52
        '
        'DataGridViewMW
        '
        Me.DataGridViewMW.AllowUserToAddRows = False
        Me.DataGridViewMW.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewMW.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewMW.AutoGenerateColumns = False
        Me.DataGridViewMW.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMW.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn58, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90})
        Me.DataGridViewMW.DataSource = Me.BuchungenBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewMW.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewMW.Location = New System.Drawing.Point(3, 394)
        Me.DataGridViewMW.Name = "DataGridViewMW"
        Me.DataGridViewMW.ReadOnly = True
        Me.DataGridViewMW.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewMW.Size = New System.Drawing.Size(1217, 283)
        Me.DataGridViewMW.TabIndex = 51
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn4.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn55.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "BetragOffen"
        Me.DataGridViewTextBoxColumn56.HeaderText = "BetragOffen"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "DatumNetto"
        Me.DataGridViewTextBoxColumn57.HeaderText = "DatumNetto"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "gedruckt"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "gedruckt"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DruckDatum"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DruckDatum"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "imRABuch"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "imRABuch"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "Benutzer"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Benutzer"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "EKSumme"
        Me.DataGridViewTextBoxColumn61.HeaderText = "EKSumme"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "VKSumme"
        Me.DataGridViewTextBoxColumn62.HeaderText = "VKSumme"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn63.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "BruttoKalk"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn65.HeaderText = "SteuerSatzNr"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "RO"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "RO"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Gebucht"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Gebucht"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "abgeschlossen"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn66.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Steuerbetrag"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Bruttobetrag"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "SteuerSatz"
        Me.DataGridViewTextBoxColumn69.HeaderText = "SteuerSatz"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "ZBNr"
        Me.DataGridViewTextBoxColumn71.HeaderText = "ZBNr"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "TgNetto"
        Me.DataGridViewTextBoxColumn73.HeaderText = "TgNetto"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "BetragNetto"
        Me.DataGridViewTextBoxColumn74.HeaderText = "BetragNetto"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "TgSkto1"
        Me.DataGridViewTextBoxColumn75.HeaderText = "TgSkto1"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "DatumSKto1"
        Me.DataGridViewTextBoxColumn76.HeaderText = "DatumSKto1"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "ProzSkto1"
        Me.DataGridViewTextBoxColumn77.HeaderText = "ProzSkto1"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "BetragSkto1"
        Me.DataGridViewTextBoxColumn78.HeaderText = "BetragSkto1"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "TgSkto2"
        Me.DataGridViewTextBoxColumn79.HeaderText = "TgSkto2"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "DatumSkto2"
        Me.DataGridViewTextBoxColumn80.HeaderText = "DatumSkto2"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "ProzSkto2"
        Me.DataGridViewTextBoxColumn81.HeaderText = "ProzSkto2"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "BetragSkto2"
        Me.DataGridViewTextBoxColumn82.HeaderText = "BetragSkto2"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "FesterTag"
        Me.DataGridViewTextBoxColumn83.HeaderText = "FesterTag"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "DatumFT"
        Me.DataGridViewTextBoxColumn84.HeaderText = "DatumFT"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "BetragFT"
        Me.DataGridViewTextBoxColumn85.HeaderText = "BetragFT"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "Mahnstufe"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Mahnstufe"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Betraggezahlt"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "gewSkonti"
        Me.DataGridViewTextBoxColumn88.HeaderText = "gewSkonti"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "erledigt"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "erledigt"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "bebucht"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "bebucht"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn89.HeaderText = "DebiOderKredi"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "Zahldatum"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Zahldatum"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Wingdings", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(726, 186)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 71)
        Me.Label21.TabIndex = 384
        Me.Label21.Text = "Ø"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Cornsilk
        Me.TabPage3.Location = New System.Drawing.Point(23, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1229, 680)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Kreditoren"
        '
        'ButtonEnde
        '
        Me.ButtonEnde.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ButtonEnde.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEnde.Location = New System.Drawing.Point(1152, 1)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(116, 26)
        Me.ButtonEnde.TabIndex = 114
        Me.ButtonEnde.Text = "ENDE"
        Me.ButtonEnde.UseVisualStyleBackColor = False
        '
        'Report1
        '
        Me.Report1.ReportResourceString = resources.GetString("Report1.ReportResourceString")
        Me.Report1.RegisterData(Me.SFDataDataSet, "SFDataDataSet")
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
        Me.TableAdapterManager.DokArchivTableAdapter = Nothing
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Me.KundenTableAdapter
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
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'BankenTableAdapter
        '
        Me.BankenTableAdapter.ClearBeforeFill = True
        '
        'ZahlartenTableAdapter
        '
        Me.ZahlartenTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'EnvironmentSettings1
        '
        designerSettings1.ApplicationConnection = Nothing
        designerSettings1.DefaultFont = New System.Drawing.Font("Arial", 10.0!)
        designerSettings1.Icon = Nothing
        designerSettings1.Restrictions = designerRestrictions1
        designerSettings1.Text = "Reporteditor - "
        Me.EnvironmentSettings1.DesignerSettings = designerSettings1
        emailSettings1.Address = ""
        emailSettings1.EnableSSL = True
        emailSettings1.Host = ""
        emailSettings1.MessageTemplate = ""
        emailSettings1.Name = ""
        emailSettings1.Password = ""
        emailSettings1.UseMAPI = True
        emailSettings1.UserName = ""
        Me.EnvironmentSettings1.EmailSettings = emailSettings1
        PreviewSettings2.AllowPrintToFile = False
        PreviewSettings2.Buttons = FastReport.PreviewButtons.Print Or FastReport.PreviewButtons.Save Or FastReport.PreviewButtons.Email Or FastReport.PreviewButtons.Zoom Or FastReport.PreviewButtons.PageSetup Or FastReport.PreviewButtons.Navigator Or FastReport.PreviewButtons.Close
        PreviewSettings2.Icon = CType(resources.GetObject("PreviewSettings2.Icon"), System.Drawing.Icon)
        PreviewSettings2.ShowInTaskbar = True
        PreviewSettings2.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings2
        ReportSettings2.DefaultLanguage = FastReport.Language.Vb
        ReportSettings2.ShowPerformance = True
        Me.EnvironmentSettings1.ReportSettings = ReportSettings2
        Me.EnvironmentSettings1.UIStyle = FastReport.Utils.UIStyle.Office2007Blue
        Me.EnvironmentSettings1.UseOffice2007Form = False
        '
        'AbschlägeTableAdapter
        '
        Me.AbschlägeTableAdapter.ClearBeforeFill = True
        '
        'OP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonEnde
        Me.ClientSize = New System.Drawing.Size(1280, 729)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OP"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBoxAbschläge.ResumeLayout(False)
        Me.GroupBoxAbschläge.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BankenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DataGridViewMW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
