Partial Class Kundenstamm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim KNrLabel As System.Windows.Forms.Label
        Dim OberbegriffLabel As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim Name1Label As System.Windows.Forms.Label
        Dim Name2Label As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim LKZLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim PLZPostfachLabel As System.Windows.Forms.Label
        Dim PostfachLabel As System.Windows.Forms.Label
        Dim StandardZBNrLabel As System.Windows.Forms.Label
        Dim Tel1Label As System.Windows.Forms.Label
        Dim Tel2Label As System.Windows.Forms.Label
        Dim FunkLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim MailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim UstIdLabel As System.Windows.Forms.Label
        Dim RabattLabel As System.Windows.Forms.Label
        Dim BruttoerfassungLabel As System.Windows.Forms.Label
        Dim SteuersatzNrLabel As System.Windows.Forms.Label
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnsprechpartnerKundeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DokArtenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DokArchivBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSourceFiles = New System.Windows.Forms.BindingSource(Me.components)
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.KundenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter()
        Me.AnsprechpartnerKundeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AnsprechpartnerKundeTableAdapter()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.HistorieTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.HistorieTableAdapter()
        Me.DokArtenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.DokArtenTableAdapter()
        Me.DokArchivTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.DokArchivTableAdapter()
        Me.MailJournalTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MailJournalTableAdapter()
        Me.VorgaengeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.SuchBox = New System.Windows.Forms.GroupBox()
        Me.Fragment1TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment2TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment3TextBox = New System.Windows.Forms.TextBox()
        Me.ButtonFilterReset = New System.Windows.Forms.Button()
        Me.AbbruchButton = New System.Windows.Forms.Button()
        Me.KNrTextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.AnredeTextBox = New System.Windows.Forms.TextBox()
        Me.Name1TextBox = New System.Windows.Forms.TextBox()
        Me.Name2TextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.LKZTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.PLZPostfachTextBox = New System.Windows.Forms.TextBox()
        Me.PostfachTextBox = New System.Windows.Forms.TextBox()
        Me.StandardZBNrTextBox = New System.Windows.Forms.TextBox()
        Me.Tel1TextBox = New System.Windows.Forms.TextBox()
        Me.Tel2TextBox = New System.Windows.Forms.TextBox()
        Me.FunkTextBox = New System.Windows.Forms.TextBox()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.UstIdTextBox = New System.Windows.Forms.TextBox()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.BruttoerfassungCheckBox = New System.Windows.Forms.CheckBox()
        Me.SteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ZBSuchButton = New System.Windows.Forms.Button()
        Me.ZBTextBox = New System.Windows.Forms.TextBox()
        Me.STSuchButton = New System.Windows.Forms.Button()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FirmaDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.EndeButton = New System.Windows.Forms.Button()
        Me.KundeNeuButton = New System.Windows.Forms.Button()
        Me.KundeKopierenButton = New System.Windows.Forms.Button()
        Me.KundeSuchButton = New System.Windows.Forms.Button()
        Me.KundeSpeichernButton = New System.Windows.Forms.Button()
        Me.ButtonAbbruch = New System.Windows.Forms.Button()
        Me.KundeLöschButton = New System.Windows.Forms.Button()
        Me.KArtButton = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SuchboxHistorie = New System.Windows.Forms.GroupBox()
        Me.FragmentTextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePickerVon = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePickerBis = New System.Windows.Forms.DateTimePicker()
        Me.ButtonFiltern = New System.Windows.Forms.Button()
        Me.ButtonResetDate = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxSummeNettoZeitraum = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxSummeNetto = New System.Windows.Forms.TextBox()
        Me.HistorieDataGridView = New System.Windows.Forms.DataGridView()
        Me.APNeuButton = New System.Windows.Forms.Button()
        Me.APSpeichernButton = New System.Windows.Forms.Button()
        Me.APLöschenButton = New System.Windows.Forms.Button()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewMail1 = New System.Windows.Forms.DataGridView()
        Me.ButtonRechnungen = New System.Windows.Forms.Button()
        Me.ButtonAngebote = New System.Windows.Forms.Button()
        Me.ButtonAufträge = New System.Windows.Forms.Button()
        Me.ButtonLieferscheine = New System.Windows.Forms.Button()
        Me.ButtonGutschriften = New System.Windows.Forms.Button()
        Me.ButtonMailVorg = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxFragment = New System.Windows.Forms.TextBox()
        Me.ButtonResetFragment = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePickerAb1 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateTimePickerBis1 = New System.Windows.Forms.DateTimePicker()
        Me.ButtonFiltern1 = New System.Windows.Forms.Button()
        Me.ButtonResetDatum1 = New System.Windows.Forms.Button()
        Me.DataGridViewFiles = New System.Windows.Forms.DataGridView()
        Me.DataGridViewMail = New System.Windows.Forms.DataGridView()
        Me.DokArtenDataGridView = New System.Windows.Forms.DataGridView()
        Me.ButtonWord = New System.Windows.Forms.Button()
        Me.ButtonWordpad = New System.Windows.Forms.Button()
        Me.ButtonExcel = New System.Windows.Forms.Button()
        Me.ButtonOOWriter = New System.Windows.Forms.Button()
        Me.ButtonEditor = New System.Windows.Forms.Button()
        Me.ButtonOOCalc = New System.Windows.Forms.Button()
        Me.ButtonDateiZufügen = New System.Windows.Forms.Button()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.ButtonDokÖffnen = New System.Windows.Forms.Button()
        Me.ButtonDokLöschen = New System.Windows.Forms.Button()
        Me.ButtonAusVerzeichnis = New System.Windows.Forms.Button()
        Me.ButtonDokArt = New System.Windows.Forms.Button()
        Me.ButtonTreeViewAkt = New System.Windows.Forms.Button()
        Me.TreeView2 = New System.Windows.Forms.TreeView()
        Me.DokArchivDataGridView = New System.Windows.Forms.DataGridView()
        Me.MailJournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.TextTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.NrDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FesterTagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsArchivpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LKZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZPostfachDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FunkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WebDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UstIdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BruttoerfassungDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StandardZBNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabattDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FunkDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LKZDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZPostfachDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WEB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GehörtZuKunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mail1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateiName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Speicherort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel1DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tel2DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FunkDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GehörtZuKundeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KNrA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DokArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateinameA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bemerkung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anlage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        KNrLabel = New System.Windows.Forms.Label()
        OberbegriffLabel = New System.Windows.Forms.Label()
        AnredeLabel = New System.Windows.Forms.Label()
        Name1Label = New System.Windows.Forms.Label()
        Name2Label = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        LKZLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        PLZPostfachLabel = New System.Windows.Forms.Label()
        PostfachLabel = New System.Windows.Forms.Label()
        StandardZBNrLabel = New System.Windows.Forms.Label()
        Tel1Label = New System.Windows.Forms.Label()
        Tel2Label = New System.Windows.Forms.Label()
        FunkLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        MailLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        UstIdLabel = New System.Windows.Forms.Label()
        RabattLabel = New System.Windows.Forms.Label()
        BruttoerfassungLabel = New System.Windows.Forms.Label()
        SteuersatzNrLabel = New System.Windows.Forms.Label()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnsprechpartnerKundeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArtenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArchivBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailJournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMail1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArtenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DokArchivDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailJournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBox.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuchboxHistorie.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.SFDataDataSet
        '
        'AnsprechpartnerKundeBindingSource
        '
        Me.AnsprechpartnerKundeBindingSource.DataMember = "AnsprechpartnerKunde"
        Me.AnsprechpartnerKundeBindingSource.DataSource = Me.SFDataDataSet
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'HistorieBindingSource
        '
        Me.HistorieBindingSource.DataMember = "Historie"
        Me.HistorieBindingSource.DataSource = Me.SFDataDataSet
        '
        'DokArtenBindingSource
        '
        Me.DokArtenBindingSource.DataMember = "DokArten"
        Me.DokArtenBindingSource.DataSource = Me.SFDataDataSet
        '
        'DokArchivBindingSource
        '
        Me.DokArchivBindingSource.DataMember = "DokArchiv"
        Me.DokArchivBindingSource.DataSource = Me.SFDataDataSet
        '
        'MailJournalBindingSource
        '
        Me.MailJournalBindingSource.DataMember = "MailJournal"
        Me.MailJournalBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'AnsprechpartnerKundeTableAdapter
        '
        Me.AnsprechpartnerKundeTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'HistorieTableAdapter
        '
        Me.HistorieTableAdapter.ClearBeforeFill = True
        '
        'DokArtenTableAdapter
        '
        Me.DokArtenTableAdapter.ClearBeforeFill = True
        '
        'DokArchivTableAdapter
        '
        Me.DokArchivTableAdapter.ClearBeforeFill = True
        '
        'MailJournalTableAdapter
        '
        Me.MailJournalTableAdapter.ClearBeforeFill = True
        '
        'VorgaengeTableAdapter
        '
        Me.VorgaengeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Me.AnsprechpartnerKundeTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KundenTableAdapter = Me.KundenTableAdapter
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(170, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem1.Text = "Dokument öffnen"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(169, 22)
        Me.ToolStripMenuItem2.Text = "Dokument löschen"
        '
        'DataGridView8
        '
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn3, Me.TextDataGridViewTextBoxColumn2, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridView8.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridView8.Location = New System.Drawing.Point(401, 269)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView8.TabIndex = 0
        Me.DataGridView8.Visible = False
        '
        'NrDataGridViewTextBoxColumn3
        '
        Me.NrDataGridViewTextBoxColumn3.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn3.Name = "NrDataGridViewTextBoxColumn3"
        '
        'TextDataGridViewTextBoxColumn2
        '
        Me.TextDataGridViewTextBoxColumn2.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn2.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn2.Name = "TextDataGridViewTextBoxColumn2"
        '
        'StSatzDataGridViewTextBoxColumn
        '
        Me.StSatzDataGridViewTextBoxColumn.DataPropertyName = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.HeaderText = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.Name = "StSatzDataGridViewTextBoxColumn"
        '
        'DataGridView9
        '
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn2, Me.TextDataGridViewTextBoxColumn1, Me.TgNettoDataGridViewTextBoxColumn, Me.TgSkto1DataGridViewTextBoxColumn, Me.TgSkto2DataGridViewTextBoxColumn, Me.FesterTagDataGridViewTextBoxColumn, Me.ProzSkto1DataGridViewTextBoxColumn, Me.ProzSkto2DataGridViewTextBoxColumn})
        Me.DataGridView9.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.DataGridView9.Location = New System.Drawing.Point(134, 318)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.ReadOnly = True
        Me.DataGridView9.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView9.TabIndex = 1
        Me.DataGridView9.Visible = False
        '
        'NrDataGridViewTextBoxColumn2
        '
        Me.NrDataGridViewTextBoxColumn2.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn2.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn2.Name = "NrDataGridViewTextBoxColumn2"
        '
        'TextDataGridViewTextBoxColumn1
        '
        Me.TextDataGridViewTextBoxColumn1.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn1.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn1.Name = "TextDataGridViewTextBoxColumn1"
        '
        'TgNettoDataGridViewTextBoxColumn
        '
        Me.TgNettoDataGridViewTextBoxColumn.DataPropertyName = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.HeaderText = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.Name = "TgNettoDataGridViewTextBoxColumn"
        '
        'TgSkto1DataGridViewTextBoxColumn
        '
        Me.TgSkto1DataGridViewTextBoxColumn.DataPropertyName = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.HeaderText = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.Name = "TgSkto1DataGridViewTextBoxColumn"
        '
        'TgSkto2DataGridViewTextBoxColumn
        '
        Me.TgSkto2DataGridViewTextBoxColumn.DataPropertyName = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.HeaderText = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.Name = "TgSkto2DataGridViewTextBoxColumn"
        '
        'FesterTagDataGridViewTextBoxColumn
        '
        Me.FesterTagDataGridViewTextBoxColumn.DataPropertyName = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.HeaderText = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.Name = "FesterTagDataGridViewTextBoxColumn"
        '
        'ProzSkto1DataGridViewTextBoxColumn
        '
        Me.ProzSkto1DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.HeaderText = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.Name = "ProzSkto1DataGridViewTextBoxColumn"
        '
        'ProzSkto2DataGridViewTextBoxColumn
        '
        Me.ProzSkto2DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.HeaderText = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.Name = "ProzSkto2DataGridViewTextBoxColumn"
        '
        'SuchBox
        '
        Me.SuchBox.Controls.Add(Me.Fragment1TextBox)
        Me.SuchBox.Controls.Add(Me.Fragment2TextBox)
        Me.SuchBox.Controls.Add(Me.Fragment3TextBox)
        Me.SuchBox.Controls.Add(Me.ButtonFilterReset)
        Me.SuchBox.Controls.Add(Me.AbbruchButton)
        Me.SuchBox.Location = New System.Drawing.Point(800, 246)
        Me.SuchBox.Name = "SuchBox"
        Me.SuchBox.Size = New System.Drawing.Size(325, 82)
        Me.SuchBox.TabIndex = 2
        Me.SuchBox.Text = "Suche"
        Me.SuchBox.Visible = False
        '
        'Fragment1TextBox
        '
        Me.Fragment1TextBox.Location = New System.Drawing.Point(5, 19)
        Me.Fragment1TextBox.Name = "Fragment1TextBox"
        Me.Fragment1TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment1TextBox.TabIndex = 0
        '
        'Fragment2TextBox
        '
        Me.Fragment2TextBox.Enabled = False
        Me.Fragment2TextBox.Location = New System.Drawing.Point(79, 19)
        Me.Fragment2TextBox.Name = "Fragment2TextBox"
        Me.Fragment2TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment2TextBox.TabIndex = 1
        '
        'Fragment3TextBox
        '
        Me.Fragment3TextBox.Enabled = False
        Me.Fragment3TextBox.Location = New System.Drawing.Point(153, 19)
        Me.Fragment3TextBox.Name = "Fragment3TextBox"
        Me.Fragment3TextBox.Size = New System.Drawing.Size(68, 20)
        Me.Fragment3TextBox.TabIndex = 2
        '
        'ButtonFilterReset
        '
        Me.ButtonFilterReset.Location = New System.Drawing.Point(5, 46)
        Me.ButtonFilterReset.Name = "ButtonFilterReset"
        Me.ButtonFilterReset.Size = New System.Drawing.Size(115, 23)
        Me.ButtonFilterReset.TabIndex = 3
        Me.ButtonFilterReset.Text = "Filter zurücksetzen"
        Me.ButtonFilterReset.UseVisualStyleBackColor = True
        '
        'AbbruchButton
        '
        Me.AbbruchButton.Location = New System.Drawing.Point(242, 46)
        Me.AbbruchButton.Name = "AbbruchButton"
        Me.AbbruchButton.Size = New System.Drawing.Size(75, 23)
        Me.AbbruchButton.TabIndex = 4
        Me.AbbruchButton.Text = "Abbruch"
        Me.AbbruchButton.UseVisualStyleBackColor = True
        '
        'KNrLabel
        '
        KNrLabel.AutoSize = True
        KNrLabel.Location = New System.Drawing.Point(12, 9)
        KNrLabel.Name = "KNrLabel"
        KNrLabel.TabIndex = 3
        KNrLabel.Text = "Kunden-Nr.:"
        '
        'KNrTextBox
        '
        Me.KNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "KNr", True))
        Me.KNrTextBox.Location = New System.Drawing.Point(102, 6)
        Me.KNrTextBox.Name = "KNrTextBox"
        Me.KNrTextBox.ReadOnly = True
        Me.KNrTextBox.Size = New System.Drawing.Size(146, 20)
        Me.KNrTextBox.TabIndex = 4
        '
        'OberbegriffLabel
        '
        OberbegriffLabel.AutoSize = True
        OberbegriffLabel.Location = New System.Drawing.Point(12, 35)
        OberbegriffLabel.Name = "OberbegriffLabel"
        OberbegriffLabel.TabIndex = 5
        OberbegriffLabel.Text = "Oberbegriff:"
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(102, 32)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(146, 20)
        Me.OberbegriffTextBox.TabIndex = 6
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.Location = New System.Drawing.Point(12, 61)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.TabIndex = 7
        AnredeLabel.Text = "Anrede:"
        '
        'AnredeTextBox
        '
        Me.AnredeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Anrede", True))
        Me.AnredeTextBox.Location = New System.Drawing.Point(102, 58)
        Me.AnredeTextBox.Name = "AnredeTextBox"
        Me.AnredeTextBox.Size = New System.Drawing.Size(146, 20)
        Me.AnredeTextBox.TabIndex = 8
        '
        'Name1Label
        '
        Name1Label.AutoSize = True
        Name1Label.Location = New System.Drawing.Point(12, 87)
        Name1Label.Name = "Name1Label"
        Name1Label.TabIndex = 9
        Name1Label.Text = "Name1:"
        '
        'Name1TextBox
        '
        Me.Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name1", True))
        Me.Name1TextBox.Location = New System.Drawing.Point(102, 84)
        Me.Name1TextBox.Name = "Name1TextBox"
        Me.Name1TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Name1TextBox.TabIndex = 10
        '
        'Name2Label
        '
        Name2Label.AutoSize = True
        Name2Label.Location = New System.Drawing.Point(12, 113)
        Name2Label.Name = "Name2Label"
        Name2Label.TabIndex = 11
        Name2Label.Text = "Name2:"
        '
        'Name2TextBox
        '
        Me.Name2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Name2", True))
        Me.Name2TextBox.Location = New System.Drawing.Point(102, 110)
        Me.Name2TextBox.Name = "Name2TextBox"
        Me.Name2TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Name2TextBox.TabIndex = 12
        '
        'StrasseLabel
        '
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(12, 139)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.TabIndex = 13
        StrasseLabel.Text = "Strasse:"
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(102, 136)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(146, 20)
        Me.StrasseTextBox.TabIndex = 14
        '
        'LKZLabel
        '
        LKZLabel.AutoSize = True
        LKZLabel.Location = New System.Drawing.Point(12, 165)
        LKZLabel.Name = "LKZLabel"
        LKZLabel.TabIndex = 15
        LKZLabel.Text = "LKZ:"
        '
        'LKZTextBox
        '
        Me.LKZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "LKZ", True))
        Me.LKZTextBox.Location = New System.Drawing.Point(102, 162)
        Me.LKZTextBox.Name = "LKZTextBox"
        Me.LKZTextBox.Size = New System.Drawing.Size(146, 20)
        Me.LKZTextBox.TabIndex = 16
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(12, 191)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.TabIndex = 17
        PLZLabel.Text = "PLZ:"
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(102, 188)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PLZTextBox.TabIndex = 18
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(12, 217)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.TabIndex = 19
        OrtLabel.Text = "Ort:"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(102, 214)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(146, 20)
        Me.OrtTextBox.TabIndex = 20
        '
        'PLZPostfachLabel
        '
        PLZPostfachLabel.AutoSize = True
        PLZPostfachLabel.Location = New System.Drawing.Point(12, 243)
        PLZPostfachLabel.Name = "PLZPostfachLabel"
        PLZPostfachLabel.TabIndex = 21
        PLZPostfachLabel.Text = "PLZ Postfach:"
        '
        'PLZPostfachTextBox
        '
        Me.PLZPostfachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "PLZPostfach", True))
        Me.PLZPostfachTextBox.Location = New System.Drawing.Point(102, 240)
        Me.PLZPostfachTextBox.Name = "PLZPostfachTextBox"
        Me.PLZPostfachTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PLZPostfachTextBox.TabIndex = 22
        '
        'PostfachLabel
        '
        PostfachLabel.AutoSize = True
        PostfachLabel.Location = New System.Drawing.Point(12, 269)
        PostfachLabel.Name = "PostfachLabel"
        PostfachLabel.TabIndex = 23
        PostfachLabel.Text = "Postfach:"
        '
        'PostfachTextBox
        '
        Me.PostfachTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Postfach", True))
        Me.PostfachTextBox.Location = New System.Drawing.Point(102, 266)
        Me.PostfachTextBox.Name = "PostfachTextBox"
        Me.PostfachTextBox.Size = New System.Drawing.Size(146, 20)
        Me.PostfachTextBox.TabIndex = 24
        '
        'StandardZBNrLabel
        '
        StandardZBNrLabel.AutoSize = True
        StandardZBNrLabel.Location = New System.Drawing.Point(12, 294)
        StandardZBNrLabel.Name = "StandardZBNrLabel"
        StandardZBNrLabel.TabIndex = 25
        StandardZBNrLabel.Text = "Zahlungsbed.:"
        '
        'StandardZBNrTextBox
        '
        Me.StandardZBNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "StandardZBNr", True))
        Me.StandardZBNrTextBox.Location = New System.Drawing.Point(102, 291)
        Me.StandardZBNrTextBox.Name = "StandardZBNrTextBox"
        Me.StandardZBNrTextBox.Size = New System.Drawing.Size(26, 20)
        Me.StandardZBNrTextBox.TabIndex = 26
        '
        'Tel1Label
        '
        Tel1Label.AutoSize = True
        Tel1Label.Location = New System.Drawing.Point(279, 9)
        Tel1Label.Name = "Tel1Label"
        Tel1Label.TabIndex = 27
        Tel1Label.Text = "Tel1:"
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel1", True))
        Me.Tel1TextBox.Location = New System.Drawing.Point(327, 6)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Tel1TextBox.TabIndex = 28
        '
        'Tel2Label
        '
        Tel2Label.AutoSize = True
        Tel2Label.Location = New System.Drawing.Point(279, 35)
        Tel2Label.Name = "Tel2Label"
        Tel2Label.TabIndex = 29
        Tel2Label.Text = "Tel2:"
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel2", True))
        Me.Tel2TextBox.Location = New System.Drawing.Point(327, 32)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.Size = New System.Drawing.Size(146, 20)
        Me.Tel2TextBox.TabIndex = 30
        '
        'FunkLabel
        '
        FunkLabel.AutoSize = True
        FunkLabel.Location = New System.Drawing.Point(279, 61)
        FunkLabel.Name = "FunkLabel"
        FunkLabel.TabIndex = 31
        FunkLabel.Text = "Funk:"
        '
        'FunkTextBox
        '
        Me.FunkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Funk", True))
        Me.FunkTextBox.Location = New System.Drawing.Point(327, 58)
        Me.FunkTextBox.Name = "FunkTextBox"
        Me.FunkTextBox.Size = New System.Drawing.Size(146, 20)
        Me.FunkTextBox.TabIndex = 32
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(279, 87)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.TabIndex = 33
        FaxLabel.Text = "Fax:"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(327, 84)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(146, 20)
        Me.FaxTextBox.TabIndex = 34
        '
        'MailLabel
        '
        MailLabel.AutoSize = True
        MailLabel.Location = New System.Drawing.Point(279, 113)
        MailLabel.Name = "MailLabel"
        MailLabel.TabIndex = 35
        MailLabel.Text = "Mail:"
        '
        'MailTextBox
        '
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Mail", True))
        Me.MailTextBox.Location = New System.Drawing.Point(327, 110)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.Size = New System.Drawing.Size(146, 20)
        Me.MailTextBox.TabIndex = 36
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(279, 139)
        WebLabel.Name = "WebLabel"
        WebLabel.TabIndex = 37
        WebLabel.Text = "Web:"
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(327, 136)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(146, 20)
        Me.WebTextBox.TabIndex = 38
        '
        'UstIdLabel
        '
        UstIdLabel.AutoSize = True
        UstIdLabel.Location = New System.Drawing.Point(279, 165)
        UstIdLabel.Name = "UstIdLabel"
        UstIdLabel.TabIndex = 39
        UstIdLabel.Text = "UstId:"
        '
        'UstIdTextBox
        '
        Me.UstIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "UstId", True))
        Me.UstIdTextBox.Location = New System.Drawing.Point(327, 162)
        Me.UstIdTextBox.Name = "UstIdTextBox"
        Me.UstIdTextBox.Size = New System.Drawing.Size(146, 20)
        Me.UstIdTextBox.TabIndex = 40
        '
        'RabattLabel
        '
        RabattLabel.AutoSize = True
        RabattLabel.Location = New System.Drawing.Point(279, 194)
        RabattLabel.Name = "RabattLabel"
        RabattLabel.TabIndex = 41
        RabattLabel.Text = "Rabatt:"
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(368, 191)
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(83, 20)
        Me.RabattTextBox.TabIndex = 42
        '
        'BruttoerfassungLabel
        '
        BruttoerfassungLabel.AutoSize = True
        BruttoerfassungLabel.Location = New System.Drawing.Point(279, 218)
        BruttoerfassungLabel.Name = "BruttoerfassungLabel"
        BruttoerfassungLabel.TabIndex = 43
        BruttoerfassungLabel.Text = "Bruttoerfassung:"
        '
        'BruttoerfassungCheckBox
        '
        Me.BruttoerfassungCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KundenBindingSource, "Bruttoerfassung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.BruttoerfassungCheckBox.Location = New System.Drawing.Point(368, 212)
        Me.BruttoerfassungCheckBox.Name = "BruttoerfassungCheckBox"
        Me.BruttoerfassungCheckBox.Size = New System.Drawing.Size(19, 24)
        Me.BruttoerfassungCheckBox.TabIndex = 44
        '
        'SteuersatzNrLabel
        '
        SteuersatzNrLabel.AutoSize = True
        SteuersatzNrLabel.Location = New System.Drawing.Point(279, 246)
        SteuersatzNrLabel.Name = "SteuersatzNrLabel"
        SteuersatzNrLabel.TabIndex = 45
        SteuersatzNrLabel.Text = "Steuersatz:"
        '
        'SteuersatzNrTextBox
        '
        Me.SteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "SteuersatzNr", True))
        Me.SteuersatzNrTextBox.Location = New System.Drawing.Point(368, 243)
        Me.SteuersatzNrTextBox.Name = "SteuersatzNrTextBox"
        Me.SteuersatzNrTextBox.Size = New System.Drawing.Size(26, 20)
        Me.SteuersatzNrTextBox.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(457, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "%"
        '
        'ZBSuchButton
        '
        Me.ZBSuchButton.Location = New System.Drawing.Point(134, 290)
        Me.ZBSuchButton.Name = "ZBSuchButton"
        Me.ZBSuchButton.Size = New System.Drawing.Size(20, 22)
        Me.ZBSuchButton.TabIndex = 48
        Me.ZBSuchButton.Text = "?"
        Me.ZBSuchButton.UseVisualStyleBackColor = True
        '
        'ZBTextBox
        '
        Me.ZBTextBox.Location = New System.Drawing.Point(102, 318)
        Me.ZBTextBox.Name = "ZBTextBox"
        Me.ZBTextBox.ReadOnly = True
        Me.ZBTextBox.Size = New System.Drawing.Size(365, 20)
        Me.ZBTextBox.TabIndex = 49
        '
        'STSuchButton
        '
        Me.STSuchButton.Location = New System.Drawing.Point(401, 242)
        Me.STSuchButton.Name = "STSuchButton"
        Me.STSuchButton.Size = New System.Drawing.Size(20, 22)
        Me.STSuchButton.TabIndex = 50
        Me.STSuchButton.Text = "?"
        Me.STSuchButton.UseVisualStyleBackColor = True
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.Location = New System.Drawing.Point(424, 243)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.ReadOnly = True
        Me.StSatzTextBox.Size = New System.Drawing.Size(32, 20)
        Me.StSatzTextBox.TabIndex = 51
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(457, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "%"
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.Location = New System.Drawing.Point(282, 269)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.ReadOnly = True
        Me.SteuerTextBox.Size = New System.Drawing.Size(190, 20)
        Me.SteuerTextBox.TabIndex = 53
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(58, 191)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 35)
        Me.PictureBox1.TabIndex = 54
        '
        'FirmaDataGridView
        '
        Me.FirmaDataGridView.AllowUserToAddRows = False
        Me.FirmaDataGridView.AutoGenerateColumns = False
        Me.FirmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FirmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.VorgangsArchivpfad, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.FirmaDataGridView.DataSource = Me.FirmaBindingSource
        Me.FirmaDataGridView.Location = New System.Drawing.Point(210, 312)
        Me.FirmaDataGridView.Name = "FirmaDataGridView"
        Me.FirmaDataGridView.ReadOnly = True
        Me.FirmaDataGridView.Size = New System.Drawing.Size(39, 43)
        Me.FirmaDataGridView.TabIndex = 55
        Me.FirmaDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn29.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Mandant"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Mandant"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn35.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn36.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Telefon1"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Telefon1"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Telefon2"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Telefon2"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Mail"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Mail"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Web"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Web"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "UstID"
        Me.DataGridViewTextBoxColumn43.HeaderText = "UstID"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Bruttoerfassung"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "StandardZBNr"
        Me.DataGridViewTextBoxColumn44.HeaderText = "StandardZBNr"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "nächsteRNr"
        Me.DataGridViewTextBoxColumn45.HeaderText = "nächsteRNr"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn46.HeaderText = "nächsteAngNr"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn47.HeaderText = "nächsteAufNr"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn48.HeaderText = "nächsteLSNr"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn49.HeaderText = "nächsteGSNr"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn50.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "HistorieFühren"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "Bemerkungen"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Bemerkungen"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "Währung"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Währung"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn54.HeaderText = "nächsteArtNummer"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn55.HeaderText = "nächsteARRNr"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "Formularpfad"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Formularpfad"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Auswertungpfad"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'VorgangsArchivpfad
        '
        Me.VorgangsArchivpfad.DataPropertyName = "VorgangsArchivpfad"
        Me.VorgangsArchivpfad.HeaderText = "VorgangsArchivpfad"
        Me.VorgangsArchivpfad.Name = "VorgangsArchivpfad"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "Backuppfad"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Backuppfad"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "letztesBackup"
        Me.DataGridViewTextBoxColumn60.HeaderText = "letztesBackup"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "BackupErinnerung"
        Me.DataGridViewTextBoxColumn61.HeaderText = "BackupErinnerung"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "AnzahlBackups"
        Me.DataGridViewTextBoxColumn62.HeaderText = "AnzahlBackups"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.KNr, Me.Oberbegriff, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.LKZDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.PLZPostfachDataGridViewTextBoxColumn, Me.PostfachDataGridViewTextBoxColumn, Me.Tel1DataGridViewTextBoxColumn, Me.Tel2DataGridViewTextBoxColumn, Me.FunkDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.MailDataGridViewTextBoxColumn, Me.WebDataGridViewTextBoxColumn, Me.UstIdDataGridViewTextBoxColumn, Me.BruttoerfassungDataGridViewCheckBoxColumn, Me.StandardZBNrDataGridViewTextBoxColumn, Me.SteuersatzNrDataGridViewTextBoxColumn, Me.RabattDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.KundenBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(489, 6)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(636, 306)
        Me.DataGridView1.TabIndex = 56
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'KNr
        '
        Me.KNr.DataPropertyName = "KNr"
        Me.KNr.HeaderText = "KNr"
        Me.KNr.Name = "KNr"
        '
        'Oberbegriff
        '
        Me.Oberbegriff.DataPropertyName = "Oberbegriff"
        Me.Oberbegriff.HeaderText = "Oberbegriff"
        Me.Oberbegriff.Name = "Oberbegriff"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "Name1"
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn.HeaderText = "Name2"
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        '
        'LKZDataGridViewTextBoxColumn
        '
        Me.LKZDataGridViewTextBoxColumn.DataPropertyName = "LKZ"
        Me.LKZDataGridViewTextBoxColumn.HeaderText = "LKZ"
        Me.LKZDataGridViewTextBoxColumn.Name = "LKZDataGridViewTextBoxColumn"
        '
        'PLZDataGridViewTextBoxColumn
        '
        Me.PLZDataGridViewTextBoxColumn.DataPropertyName = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.Name = "PLZDataGridViewTextBoxColumn"
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        '
        'PLZPostfachDataGridViewTextBoxColumn
        '
        Me.PLZPostfachDataGridViewTextBoxColumn.DataPropertyName = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn.HeaderText = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn.Name = "PLZPostfachDataGridViewTextBoxColumn"
        '
        'PostfachDataGridViewTextBoxColumn
        '
        Me.PostfachDataGridViewTextBoxColumn.DataPropertyName = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.HeaderText = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.Name = "PostfachDataGridViewTextBoxColumn"
        '
        'Tel1DataGridViewTextBoxColumn
        '
        Me.Tel1DataGridViewTextBoxColumn.DataPropertyName = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn.HeaderText = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn.Name = "Tel1DataGridViewTextBoxColumn"
        '
        'Tel2DataGridViewTextBoxColumn
        '
        Me.Tel2DataGridViewTextBoxColumn.DataPropertyName = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn.HeaderText = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn.Name = "Tel2DataGridViewTextBoxColumn"
        '
        'FunkDataGridViewTextBoxColumn
        '
        Me.FunkDataGridViewTextBoxColumn.DataPropertyName = "Funk"
        Me.FunkDataGridViewTextBoxColumn.HeaderText = "Funk"
        Me.FunkDataGridViewTextBoxColumn.Name = "FunkDataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'MailDataGridViewTextBoxColumn
        '
        Me.MailDataGridViewTextBoxColumn.DataPropertyName = "Mail"
        Me.MailDataGridViewTextBoxColumn.HeaderText = "Mail"
        Me.MailDataGridViewTextBoxColumn.Name = "MailDataGridViewTextBoxColumn"
        '
        'WebDataGridViewTextBoxColumn
        '
        Me.WebDataGridViewTextBoxColumn.DataPropertyName = "Web"
        Me.WebDataGridViewTextBoxColumn.HeaderText = "Web"
        Me.WebDataGridViewTextBoxColumn.Name = "WebDataGridViewTextBoxColumn"
        '
        'UstIdDataGridViewTextBoxColumn
        '
        Me.UstIdDataGridViewTextBoxColumn.DataPropertyName = "UstId"
        Me.UstIdDataGridViewTextBoxColumn.HeaderText = "UstId"
        Me.UstIdDataGridViewTextBoxColumn.Name = "UstIdDataGridViewTextBoxColumn"
        '
        'BruttoerfassungDataGridViewCheckBoxColumn
        '
        Me.BruttoerfassungDataGridViewCheckBoxColumn.DataPropertyName = "Bruttoerfassung"
        Me.BruttoerfassungDataGridViewCheckBoxColumn.HeaderText = "Bruttoerfassung"
        Me.BruttoerfassungDataGridViewCheckBoxColumn.Name = "BruttoerfassungDataGridViewCheckBoxColumn"
        '
        'StandardZBNrDataGridViewTextBoxColumn
        '
        Me.StandardZBNrDataGridViewTextBoxColumn.DataPropertyName = "StandardZBNr"
        Me.StandardZBNrDataGridViewTextBoxColumn.HeaderText = "StandardZBNr"
        Me.StandardZBNrDataGridViewTextBoxColumn.Name = "StandardZBNrDataGridViewTextBoxColumn"
        '
        'SteuersatzNrDataGridViewTextBoxColumn
        '
        Me.SteuersatzNrDataGridViewTextBoxColumn.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.Name = "SteuersatzNrDataGridViewTextBoxColumn"
        '
        'RabattDataGridViewTextBoxColumn
        '
        Me.RabattDataGridViewTextBoxColumn.DataPropertyName = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.HeaderText = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.Name = "RabattDataGridViewTextBoxColumn"
        '
        'EndeButton
        '
        Me.EndeButton.Location = New System.Drawing.Point(1133, 6)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(119, 31)
        Me.EndeButton.TabIndex = 57
        Me.EndeButton.Text = "Ende"
        Me.EndeButton.UseVisualStyleBackColor = True
        '
        'KundeNeuButton
        '
        Me.KundeNeuButton.Location = New System.Drawing.Point(1156, 81)
        Me.KundeNeuButton.Name = "KundeNeuButton"
        Me.KundeNeuButton.Size = New System.Drawing.Size(77, 20)
        Me.KundeNeuButton.TabIndex = 58
        Me.KundeNeuButton.Text = "Neu"
        Me.KundeNeuButton.UseVisualStyleBackColor = True
        '
        'KundeKopierenButton
        '
        Me.KundeKopierenButton.Location = New System.Drawing.Point(1156, 106)
        Me.KundeKopierenButton.Name = "KundeKopierenButton"
        Me.KundeKopierenButton.Size = New System.Drawing.Size(77, 20)
        Me.KundeKopierenButton.TabIndex = 59
        Me.KundeKopierenButton.Text = "Kopieren"
        Me.KundeKopierenButton.UseVisualStyleBackColor = True
        '
        'KundeSuchButton
        '
        Me.KundeSuchButton.Location = New System.Drawing.Point(1156, 132)
        Me.KundeSuchButton.Name = "KundeSuchButton"
        Me.KundeSuchButton.Size = New System.Drawing.Size(77, 20)
        Me.KundeSuchButton.TabIndex = 60
        Me.KundeSuchButton.Text = "Suchen"
        Me.KundeSuchButton.UseVisualStyleBackColor = True
        '
        'KundeSpeichernButton
        '
        Me.KundeSpeichernButton.Location = New System.Drawing.Point(1156, 158)
        Me.KundeSpeichernButton.Name = "KundeSpeichernButton"
        Me.KundeSpeichernButton.Size = New System.Drawing.Size(77, 46)
        Me.KundeSpeichernButton.TabIndex = 61
        Me.KundeSpeichernButton.Text = "Speichern"
        Me.KundeSpeichernButton.UseVisualStyleBackColor = True
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.Location = New System.Drawing.Point(1156, 212)
        Me.ButtonAbbruch.Name = "ButtonAbbruch"
        Me.ButtonAbbruch.Size = New System.Drawing.Size(77, 20)
        Me.ButtonAbbruch.TabIndex = 62
        Me.ButtonAbbruch.Text = "Abbruch"
        Me.ButtonAbbruch.UseVisualStyleBackColor = True
        '
        'KundeLöschButton
        '
        Me.KundeLöschButton.Location = New System.Drawing.Point(1156, 236)
        Me.KundeLöschButton.Name = "KundeLöschButton"
        Me.KundeLöschButton.Size = New System.Drawing.Size(77, 20)
        Me.KundeLöschButton.TabIndex = 63
        Me.KundeLöschButton.Text = "Löschen"
        Me.KundeLöschButton.UseVisualStyleBackColor = True
        '
        'KArtButton
        '
        Me.KArtButton.Location = New System.Drawing.Point(1133, 290)
        Me.KArtButton.Name = "KArtButton"
        Me.KArtButton.Size = New System.Drawing.Size(119, 23)
        Me.KArtButton.TabIndex = 64
        Me.KArtButton.Text = "Kundenartikel"
        Me.KArtButton.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(0, 340)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1274, 389)
        Me.TabControl1.TabIndex = 65
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SuchboxHistorie)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.DateTimePickerVon)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.DateTimePickerBis)
        Me.TabPage1.Controls.Add(Me.ButtonFiltern)
        Me.TabPage1.Controls.Add(Me.ButtonResetDate)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBoxSummeNettoZeitraum)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextBoxSummeNetto)
        Me.TabPage1.Controls.Add(Me.HistorieDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1266, 363)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Historie"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.APNeuButton)
        Me.TabPage2.Controls.Add(Me.APSpeichernButton)
        Me.TabPage2.Controls.Add(Me.APLöschenButton)
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1266, 363)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ansprechpartner"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridViewMail1)
        Me.TabPage3.Controls.Add(Me.ButtonRechnungen)
        Me.TabPage3.Controls.Add(Me.ButtonAngebote)
        Me.TabPage3.Controls.Add(Me.ButtonAufträge)
        Me.TabPage3.Controls.Add(Me.ButtonLieferscheine)
        Me.TabPage3.Controls.Add(Me.ButtonGutschriften)
        Me.TabPage3.Controls.Add(Me.ButtonMailVorg)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.TextBoxFragment)
        Me.TabPage3.Controls.Add(Me.ButtonResetFragment)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.DateTimePickerAb1)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.DateTimePickerBis1)
        Me.TabPage3.Controls.Add(Me.ButtonFiltern1)
        Me.TabPage3.Controls.Add(Me.ButtonResetDatum1)
        Me.TabPage3.Controls.Add(Me.DataGridViewFiles)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1266, 363)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Vorgangsarchiv"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridViewMail)
        Me.TabPage4.Controls.Add(Me.DokArtenDataGridView)
        Me.TabPage4.Controls.Add(Me.ButtonWord)
        Me.TabPage4.Controls.Add(Me.ButtonWordpad)
        Me.TabPage4.Controls.Add(Me.ButtonExcel)
        Me.TabPage4.Controls.Add(Me.ButtonOOWriter)
        Me.TabPage4.Controls.Add(Me.ButtonEditor)
        Me.TabPage4.Controls.Add(Me.ButtonOOCalc)
        Me.TabPage4.Controls.Add(Me.ButtonDateiZufügen)
        Me.TabPage4.Controls.Add(Me.ButtonMail)
        Me.TabPage4.Controls.Add(Me.ButtonDokÖffnen)
        Me.TabPage4.Controls.Add(Me.ButtonDokLöschen)
        Me.TabPage4.Controls.Add(Me.ButtonAusVerzeichnis)
        Me.TabPage4.Controls.Add(Me.ButtonDokArt)
        Me.TabPage4.Controls.Add(Me.ButtonTreeViewAkt)
        Me.TabPage4.Controls.Add(Me.TreeView2)
        Me.TabPage4.Controls.Add(Me.DokArchivDataGridView)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1266, 363)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Dokumentenarchiv"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.MailJournalDataGridView)
        Me.TabPage5.Controls.Add(Me.TextTextBox)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.WebBrowser1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1266, 363)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Mailjournal"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SuchboxHistorie
        '
        Me.SuchboxHistorie.Controls.Add(Me.FragmentTextBox1)
        Me.SuchboxHistorie.Controls.Add(Me.Button2)
        Me.SuchboxHistorie.Location = New System.Drawing.Point(1020, 6)
        Me.SuchboxHistorie.Name = "SuchboxHistorie"
        Me.SuchboxHistorie.Size = New System.Drawing.Size(218, 78)
        Me.SuchboxHistorie.TabIndex = 0
        Me.SuchboxHistorie.Text = "Suche in der Historie"
        '
        'FragmentTextBox1
        '
        Me.FragmentTextBox1.Location = New System.Drawing.Point(6, 19)
        Me.FragmentTextBox1.Name = "FragmentTextBox1"
        Me.FragmentTextBox1.Size = New System.Drawing.Size(206, 20)
        Me.FragmentTextBox1.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(103, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Alle anzeigen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1017, 91)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Zeitraum von / bis:"
        '
        'DateTimePickerVon
        '
        Me.DateTimePickerVon.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerVon.Location = New System.Drawing.Point(1020, 110)
        Me.DateTimePickerVon.Name = "DateTimePickerVon"
        Me.DateTimePickerVon.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerVon.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1107, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "bis"
        '
        'DateTimePickerBis
        '
        Me.DateTimePickerBis.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerBis.Location = New System.Drawing.Point(1129, 110)
        Me.DateTimePickerBis.Name = "DateTimePickerBis"
        Me.DateTimePickerBis.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerBis.TabIndex = 4
        '
        'ButtonFiltern
        '
        Me.ButtonFiltern.Location = New System.Drawing.Point(1020, 136)
        Me.ButtonFiltern.Name = "ButtonFiltern"
        Me.ButtonFiltern.Size = New System.Drawing.Size(100, 23)
        Me.ButtonFiltern.TabIndex = 5
        Me.ButtonFiltern.Text = "Filtern"
        Me.ButtonFiltern.UseVisualStyleBackColor = True
        '
        'ButtonResetDate
        '
        Me.ButtonResetDate.Location = New System.Drawing.Point(1126, 136)
        Me.ButtonResetDate.Name = "ButtonResetDate"
        Me.ButtonResetDate.Size = New System.Drawing.Size(112, 23)
        Me.ButtonResetDate.TabIndex = 6
        Me.ButtonResetDate.Text = "Zurücksetzen"
        Me.ButtonResetDate.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1017, 172)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Umsatz im Zeitraum:"
        '
        'TextBoxSummeNettoZeitraum
        '
        Me.TextBoxSummeNettoZeitraum.Location = New System.Drawing.Point(1130, 169)
        Me.TextBoxSummeNettoZeitraum.Name = "TextBoxSummeNettoZeitraum"
        Me.TextBoxSummeNettoZeitraum.ReadOnly = True
        Me.TextBoxSummeNettoZeitraum.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxSummeNettoZeitraum.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1017, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Umsatz gesamt:"
        '
        'TextBoxSummeNetto
        '
        Me.TextBoxSummeNetto.Location = New System.Drawing.Point(1130, 195)
        Me.TextBoxSummeNetto.Name = "TextBoxSummeNetto"
        Me.TextBoxSummeNetto.ReadOnly = True
        Me.TextBoxSummeNetto.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxSummeNetto.TabIndex = 10
        '
        'HistorieDataGridView
        '
        Me.HistorieDataGridView.AllowUserToAddRows = False
        Me.HistorieDataGridView.AutoGenerateColumns = False
        Me.HistorieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistorieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.HistorieDataGridView.DataSource = Me.HistorieBindingSource
        Me.HistorieDataGridView.Location = New System.Drawing.Point(3, 3)
        Me.HistorieDataGridView.Name = "HistorieDataGridView"
        Me.HistorieDataGridView.ReadOnly = True
        Me.HistorieDataGridView.Size = New System.Drawing.Size(1008, 357)
        Me.HistorieDataGridView.TabIndex = 11
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn4.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn5.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn11.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn12.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn13.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn14.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn15.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn16.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn18.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn24.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn25.HeaderText = "EingangOderAusgang"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "PositionsIndex"
        Me.DataGridViewTextBoxColumn27.HeaderText = "PositionsIndex"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'APNeuButton
        '
        Me.APNeuButton.Location = New System.Drawing.Point(3, 6)
        Me.APNeuButton.Name = "APNeuButton"
        Me.APNeuButton.Size = New System.Drawing.Size(77, 23)
        Me.APNeuButton.TabIndex = 0
        Me.APNeuButton.Text = "Neu"
        Me.APNeuButton.UseVisualStyleBackColor = True
        '
        'APSpeichernButton
        '
        Me.APSpeichernButton.Location = New System.Drawing.Point(86, 6)
        Me.APSpeichernButton.Name = "APSpeichernButton"
        Me.APSpeichernButton.Size = New System.Drawing.Size(77, 23)
        Me.APSpeichernButton.TabIndex = 1
        Me.APSpeichernButton.Text = "Speichern"
        Me.APSpeichernButton.UseVisualStyleBackColor = True
        '
        'APLöschenButton
        '
        Me.APLöschenButton.Location = New System.Drawing.Point(169, 6)
        Me.APLöschenButton.Name = "APLöschenButton"
        Me.APLöschenButton.Size = New System.Drawing.Size(77, 23)
        Me.APLöschenButton.TabIndex = 2
        Me.APLöschenButton.Text = "Löschen"
        Me.APLöschenButton.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OberbegriffDataGridViewTextBoxColumn1, Me.Name1DataGridViewTextBoxColumn1, Me.Name2DataGridViewTextBoxColumn1, Me.AnredeDataGridViewTextBoxColumn1, Me.Tel1DataGridViewTextBoxColumn1, Me.MailDataGridViewTextBoxColumn1, Me.Tel2DataGridViewTextBoxColumn1, Me.FunkDataGridViewTextBoxColumn1, Me.LKZDataGridViewTextBoxColumn1, Me.PLZDataGridViewTextBoxColumn1, Me.OrtDataGridViewTextBoxColumn1, Me.PLZPostfachDataGridViewTextBoxColumn1, Me.PostfachDataGridViewTextBoxColumn1, Me.FaxDataGridViewTextBoxColumn1, Me.WEB, Me.GehörtZuKunde, Me.Column1})
        Me.DataGridView2.DataSource = Me.AnsprechpartnerKundeBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(3, 35)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(1260, 325)
        Me.DataGridView2.TabIndex = 3
        '
        'OberbegriffDataGridViewTextBoxColumn1
        '
        Me.OberbegriffDataGridViewTextBoxColumn1.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn1.HeaderText = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn1.Name = "OberbegriffDataGridViewTextBoxColumn1"
        '
        'Name1DataGridViewTextBoxColumn1
        '
        Me.Name1DataGridViewTextBoxColumn1.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn1.HeaderText = "Name1"
        Me.Name1DataGridViewTextBoxColumn1.Name = "Name1DataGridViewTextBoxColumn1"
        '
        'Name2DataGridViewTextBoxColumn1
        '
        Me.Name2DataGridViewTextBoxColumn1.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn1.HeaderText = "Name2"
        Me.Name2DataGridViewTextBoxColumn1.Name = "Name2DataGridViewTextBoxColumn1"
        '
        'AnredeDataGridViewTextBoxColumn1
        '
        Me.AnredeDataGridViewTextBoxColumn1.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn1.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn1.Name = "AnredeDataGridViewTextBoxColumn1"
        '
        'Tel1DataGridViewTextBoxColumn1
        '
        Me.Tel1DataGridViewTextBoxColumn1.DataPropertyName = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn1.HeaderText = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn1.Name = "Tel1DataGridViewTextBoxColumn1"
        '
        'MailDataGridViewTextBoxColumn1
        '
        Me.MailDataGridViewTextBoxColumn1.DataPropertyName = "Mail"
        Me.MailDataGridViewTextBoxColumn1.HeaderText = "Mail"
        Me.MailDataGridViewTextBoxColumn1.Name = "MailDataGridViewTextBoxColumn1"
        '
        'Tel2DataGridViewTextBoxColumn1
        '
        Me.Tel2DataGridViewTextBoxColumn1.DataPropertyName = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn1.HeaderText = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn1.Name = "Tel2DataGridViewTextBoxColumn1"
        '
        'FunkDataGridViewTextBoxColumn1
        '
        Me.FunkDataGridViewTextBoxColumn1.DataPropertyName = "Funk"
        Me.FunkDataGridViewTextBoxColumn1.HeaderText = "Funk"
        Me.FunkDataGridViewTextBoxColumn1.Name = "FunkDataGridViewTextBoxColumn1"
        '
        'LKZDataGridViewTextBoxColumn1
        '
        Me.LKZDataGridViewTextBoxColumn1.DataPropertyName = "LKZ"
        Me.LKZDataGridViewTextBoxColumn1.HeaderText = "LKZ"
        Me.LKZDataGridViewTextBoxColumn1.Name = "LKZDataGridViewTextBoxColumn1"
        '
        'PLZDataGridViewTextBoxColumn1
        '
        Me.PLZDataGridViewTextBoxColumn1.DataPropertyName = "PLZ"
        Me.PLZDataGridViewTextBoxColumn1.HeaderText = "PLZ"
        Me.PLZDataGridViewTextBoxColumn1.Name = "PLZDataGridViewTextBoxColumn1"
        '
        'OrtDataGridViewTextBoxColumn1
        '
        Me.OrtDataGridViewTextBoxColumn1.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn1.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn1.Name = "OrtDataGridViewTextBoxColumn1"
        '
        'PLZPostfachDataGridViewTextBoxColumn1
        '
        Me.PLZPostfachDataGridViewTextBoxColumn1.DataPropertyName = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn1.HeaderText = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn1.Name = "PLZPostfachDataGridViewTextBoxColumn1"
        '
        'PostfachDataGridViewTextBoxColumn1
        '
        Me.PostfachDataGridViewTextBoxColumn1.DataPropertyName = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn1.HeaderText = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn1.Name = "PostfachDataGridViewTextBoxColumn1"
        '
        'FaxDataGridViewTextBoxColumn1
        '
        Me.FaxDataGridViewTextBoxColumn1.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn1.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn1.Name = "FaxDataGridViewTextBoxColumn1"
        '
        'WEB
        '
        Me.WEB.DataPropertyName = "WEB"
        Me.WEB.HeaderText = "WEB"
        Me.WEB.Name = "WEB"
        '
        'GehörtZuKunde
        '
        Me.GehörtZuKunde.DataPropertyName = "GehörtZuKunde"
        Me.GehörtZuKunde.HeaderText = "GehörtZuKunde"
        Me.GehörtZuKunde.Name = "GehörtZuKunde"
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ID"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        '
        'DataGridViewMail1
        '
        Me.DataGridViewMail1.AllowUserToAddRows = False
        Me.DataGridViewMail1.AutoGenerateColumns = False
        Me.DataGridViewMail1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMail1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.Mail1, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.DataGridViewMail1.DataSource = Me.AnsprechpartnerKundeBindingSource
        Me.DataGridViewMail1.Location = New System.Drawing.Point(279, 26)
        Me.DataGridViewMail1.Name = "DataGridViewMail1"
        Me.DataGridViewMail1.ReadOnly = True
        Me.DataGridViewMail1.Size = New System.Drawing.Size(840, 200)
        Me.DataGridViewMail1.TabIndex = 0
        Me.DataGridViewMail1.Visible = False
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'Mail1
        '
        Me.Mail1.DataPropertyName = "Mail"
        Me.Mail1.HeaderText = "Mail"
        Me.Mail1.Name = "Mail1"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn71.HeaderText = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn72.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'ButtonRechnungen
        '
        Me.ButtonRechnungen.Location = New System.Drawing.Point(8, 6)
        Me.ButtonRechnungen.Name = "ButtonRechnungen"
        Me.ButtonRechnungen.Size = New System.Drawing.Size(124, 23)
        Me.ButtonRechnungen.TabIndex = 1
        Me.ButtonRechnungen.Text = "Rechnungen"
        Me.ButtonRechnungen.UseVisualStyleBackColor = True
        '
        'ButtonAngebote
        '
        Me.ButtonAngebote.Location = New System.Drawing.Point(138, 6)
        Me.ButtonAngebote.Name = "ButtonAngebote"
        Me.ButtonAngebote.Size = New System.Drawing.Size(124, 23)
        Me.ButtonAngebote.TabIndex = 2
        Me.ButtonAngebote.Text = "Angebote"
        Me.ButtonAngebote.UseVisualStyleBackColor = True
        '
        'ButtonAufträge
        '
        Me.ButtonAufträge.Location = New System.Drawing.Point(268, 6)
        Me.ButtonAufträge.Name = "ButtonAufträge"
        Me.ButtonAufträge.Size = New System.Drawing.Size(124, 23)
        Me.ButtonAufträge.TabIndex = 3
        Me.ButtonAufträge.Text = "Aufträge"
        Me.ButtonAufträge.UseVisualStyleBackColor = True
        '
        'ButtonLieferscheine
        '
        Me.ButtonLieferscheine.Location = New System.Drawing.Point(398, 6)
        Me.ButtonLieferscheine.Name = "ButtonLieferscheine"
        Me.ButtonLieferscheine.Size = New System.Drawing.Size(124, 23)
        Me.ButtonLieferscheine.TabIndex = 4
        Me.ButtonLieferscheine.Text = "Lieferscheine"
        Me.ButtonLieferscheine.UseVisualStyleBackColor = True
        '
        'ButtonGutschriften
        '
        Me.ButtonGutschriften.Location = New System.Drawing.Point(528, 6)
        Me.ButtonGutschriften.Name = "ButtonGutschriften"
        Me.ButtonGutschriften.Size = New System.Drawing.Size(124, 23)
        Me.ButtonGutschriften.TabIndex = 5
        Me.ButtonGutschriften.Text = "Gutschriften"
        Me.ButtonGutschriften.UseVisualStyleBackColor = True
        '
        'ButtonMailVorg
        '
        Me.ButtonMailVorg.Location = New System.Drawing.Point(658, 6)
        Me.ButtonMailVorg.Name = "ButtonMailVorg"
        Me.ButtonMailVorg.Size = New System.Drawing.Size(170, 23)
        Me.ButtonMailVorg.TabIndex = 6
        Me.ButtonMailVorg.Text = "Vorgang mailen"
        Me.ButtonMailVorg.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 20)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(129, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Datei:"
        '
        'TextBoxFragment
        '
        Me.TextBoxFragment.Location = New System.Drawing.Point(173, 38)
        Me.TextBoxFragment.Name = "TextBoxFragment"
        Me.TextBoxFragment.Size = New System.Drawing.Size(133, 20)
        Me.TextBoxFragment.TabIndex = 9
        '
        'ButtonResetFragment
        '
        Me.ButtonResetFragment.Location = New System.Drawing.Point(312, 38)
        Me.ButtonResetFragment.Name = "ButtonResetFragment"
        Me.ButtonResetFragment.Size = New System.Drawing.Size(20, 20)
        Me.ButtonResetFragment.TabIndex = 10
        Me.ButtonResetFragment.Text = "X"
        Me.ButtonResetFragment.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(342, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Datum ab:"
        '
        'DateTimePickerAb1
        '
        Me.DateTimePickerAb1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerAb1.Location = New System.Drawing.Point(398, 38)
        Me.DateTimePickerAb1.Name = "DateTimePickerAb1"
        Me.DateTimePickerAb1.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerAb1.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(490, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "bis"
        '
        'DateTimePickerBis1
        '
        Me.DateTimePickerBis1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerBis1.Location = New System.Drawing.Point(516, 38)
        Me.DateTimePickerBis1.Name = "DateTimePickerBis1"
        Me.DateTimePickerBis1.Size = New System.Drawing.Size(83, 20)
        Me.DateTimePickerBis1.TabIndex = 14
        '
        'ButtonFiltern1
        '
        Me.ButtonFiltern1.Location = New System.Drawing.Point(606, 38)
        Me.ButtonFiltern1.Name = "ButtonFiltern1"
        Me.ButtonFiltern1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonFiltern1.TabIndex = 15
        Me.ButtonFiltern1.Text = "»"
        Me.ButtonFiltern1.UseVisualStyleBackColor = True
        '
        'ButtonResetDatum1
        '
        Me.ButtonResetDatum1.Location = New System.Drawing.Point(632, 38)
        Me.ButtonResetDatum1.Name = "ButtonResetDatum1"
        Me.ButtonResetDatum1.Size = New System.Drawing.Size(20, 20)
        Me.ButtonResetDatum1.TabIndex = 16
        Me.ButtonResetDatum1.Text = "X"
        Me.ButtonResetDatum1.UseVisualStyleBackColor = True
        '
        'DataGridViewFiles
        '
        Me.DataGridViewFiles.AllowUserToAddRows = False
        Me.DataGridViewFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateiName, Me.Datum, Me.Speicherort})
        Me.DataGridViewFiles.DataSource = Me.BindingSourceFiles
        Me.DataGridViewFiles.Location = New System.Drawing.Point(3, 64)
        Me.DataGridViewFiles.Name = "DataGridViewFiles"
        Me.DataGridViewFiles.ReadOnly = True
        Me.DataGridViewFiles.Size = New System.Drawing.Size(1260, 296)
        Me.DataGridViewFiles.TabIndex = 17
        '
        'DateiName
        '
        Me.DateiName.HeaderText = "DateiName"
        Me.DateiName.Name = "DateiName"
        '
        'Datum
        '
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        '
        'Speicherort
        '
        Me.Speicherort.HeaderText = "Speicherort"
        Me.Speicherort.Name = "Speicherort"
        '
        'DataGridViewMail
        '
        Me.DataGridViewMail.AllowUserToAddRows = False
        Me.DataGridViewMail.AutoGenerateColumns = False
        Me.DataGridViewMail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OberbegriffDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn2, Me.Name2DataGridViewTextBoxColumn2, Me.Mail, Me.Tel1DataGridViewTextBoxColumn2, Me.Tel2DataGridViewTextBoxColumn2, Me.FunkDataGridViewTextBoxColumn2, Me.GehörtZuKundeDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn1})
        Me.DataGridViewMail.DataSource = Me.AnsprechpartnerKundeBindingSource
        Me.DataGridViewMail.Location = New System.Drawing.Point(279, 26)
        Me.DataGridViewMail.Name = "DataGridViewMail"
        Me.DataGridViewMail.ReadOnly = True
        Me.DataGridViewMail.Size = New System.Drawing.Size(840, 200)
        Me.DataGridViewMail.TabIndex = 0
        Me.DataGridViewMail.Visible = False
        '
        'OberbegriffDataGridViewTextBoxColumn
        '
        Me.OberbegriffDataGridViewTextBoxColumn.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.HeaderText = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.Name = "OberbegriffDataGridViewTextBoxColumn"
        '
        'Name1DataGridViewTextBoxColumn2
        '
        Me.Name1DataGridViewTextBoxColumn2.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn2.HeaderText = "Name1"
        Me.Name1DataGridViewTextBoxColumn2.Name = "Name1DataGridViewTextBoxColumn2"
        '
        'Name2DataGridViewTextBoxColumn2
        '
        Me.Name2DataGridViewTextBoxColumn2.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn2.HeaderText = "Name2"
        Me.Name2DataGridViewTextBoxColumn2.Name = "Name2DataGridViewTextBoxColumn2"
        '
        'Mail
        '
        Me.Mail.DataPropertyName = "Mail"
        Me.Mail.HeaderText = "Mail"
        Me.Mail.Name = "Mail"
        '
        'Tel1DataGridViewTextBoxColumn2
        '
        Me.Tel1DataGridViewTextBoxColumn2.DataPropertyName = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn2.HeaderText = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn2.Name = "Tel1DataGridViewTextBoxColumn2"
        '
        'Tel2DataGridViewTextBoxColumn2
        '
        Me.Tel2DataGridViewTextBoxColumn2.DataPropertyName = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn2.HeaderText = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn2.Name = "Tel2DataGridViewTextBoxColumn2"
        '
        'FunkDataGridViewTextBoxColumn2
        '
        Me.FunkDataGridViewTextBoxColumn2.DataPropertyName = "Funk"
        Me.FunkDataGridViewTextBoxColumn2.HeaderText = "Funk"
        Me.FunkDataGridViewTextBoxColumn2.Name = "FunkDataGridViewTextBoxColumn2"
        '
        'GehörtZuKundeDataGridViewTextBoxColumn
        '
        Me.GehörtZuKundeDataGridViewTextBoxColumn.DataPropertyName = "GehörtZuKunde"
        Me.GehörtZuKundeDataGridViewTextBoxColumn.HeaderText = "GehörtZuKunde"
        Me.GehörtZuKundeDataGridViewTextBoxColumn.Name = "GehörtZuKundeDataGridViewTextBoxColumn"
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'DokArtenDataGridView
        '
        Me.DokArtenDataGridView.AutoGenerateColumns = False
        Me.DokArtenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DokArtenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn58})
        Me.DokArtenDataGridView.DataSource = Me.DokArtenBindingSource
        Me.DokArtenDataGridView.Location = New System.Drawing.Point(977, 26)
        Me.DokArtenDataGridView.Name = "DokArtenDataGridView"
        Me.DokArtenDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.DokArtenDataGridView.TabIndex = 1
        Me.DokArtenDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Bezeichnung"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Bezeichnung"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn58.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'ButtonWord
        '
        Me.ButtonWord.Location = New System.Drawing.Point(0, 3)
        Me.ButtonWord.Name = "ButtonWord"
        Me.ButtonWord.Size = New System.Drawing.Size(75, 23)
        Me.ButtonWord.TabIndex = 2
        Me.ButtonWord.Text = "Word"
        Me.ButtonWord.UseVisualStyleBackColor = True
        '
        'ButtonWordpad
        '
        Me.ButtonWordpad.Location = New System.Drawing.Point(75, 3)
        Me.ButtonWordpad.Name = "ButtonWordpad"
        Me.ButtonWordpad.Size = New System.Drawing.Size(75, 23)
        Me.ButtonWordpad.TabIndex = 3
        Me.ButtonWordpad.Text = "Wordpad"
        Me.ButtonWordpad.UseVisualStyleBackColor = True
        '
        'ButtonExcel
        '
        Me.ButtonExcel.Location = New System.Drawing.Point(150, 3)
        Me.ButtonExcel.Name = "ButtonExcel"
        Me.ButtonExcel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExcel.TabIndex = 4
        Me.ButtonExcel.Text = "Excel"
        Me.ButtonExcel.UseVisualStyleBackColor = True
        '
        'ButtonOOWriter
        '
        Me.ButtonOOWriter.Location = New System.Drawing.Point(0, 26)
        Me.ButtonOOWriter.Name = "ButtonOOWriter"
        Me.ButtonOOWriter.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOOWriter.TabIndex = 5
        Me.ButtonOOWriter.Text = "OO Writer"
        Me.ButtonOOWriter.UseVisualStyleBackColor = True
        '
        'ButtonEditor
        '
        Me.ButtonEditor.Location = New System.Drawing.Point(75, 26)
        Me.ButtonEditor.Name = "ButtonEditor"
        Me.ButtonEditor.Size = New System.Drawing.Size(75, 23)
        Me.ButtonEditor.TabIndex = 6
        Me.ButtonEditor.Text = "Editor"
        Me.ButtonEditor.UseVisualStyleBackColor = True
        '
        'ButtonOOCalc
        '
        Me.ButtonOOCalc.Location = New System.Drawing.Point(150, 26)
        Me.ButtonOOCalc.Name = "ButtonOOCalc"
        Me.ButtonOOCalc.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOOCalc.TabIndex = 7
        Me.ButtonOOCalc.Text = "OO Calc"
        Me.ButtonOOCalc.UseVisualStyleBackColor = True
        '
        'ButtonDateiZufügen
        '
        Me.ButtonDateiZufügen.Location = New System.Drawing.Point(225, 3)
        Me.ButtonDateiZufügen.Name = "ButtonDateiZufügen"
        Me.ButtonDateiZufügen.Size = New System.Drawing.Size(75, 46)
        Me.ButtonDateiZufügen.TabIndex = 8
        Me.ButtonDateiZufügen.Text = "Datei zufügen"
        Me.ButtonDateiZufügen.UseVisualStyleBackColor = True
        '
        'ButtonMail
        '
        Me.ButtonMail.Location = New System.Drawing.Point(350, 3)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(170, 23)
        Me.ButtonMail.TabIndex = 9
        Me.ButtonMail.Text = "Dokument mailen"
        Me.ButtonMail.UseVisualStyleBackColor = True
        '
        'ButtonDokÖffnen
        '
        Me.ButtonDokÖffnen.Location = New System.Drawing.Point(350, 26)
        Me.ButtonDokÖffnen.Name = "ButtonDokÖffnen"
        Me.ButtonDokÖffnen.Size = New System.Drawing.Size(170, 23)
        Me.ButtonDokÖffnen.TabIndex = 10
        Me.ButtonDokÖffnen.Text = "Dokument öffnen"
        Me.ButtonDokÖffnen.UseVisualStyleBackColor = True
        '
        'ButtonDokLöschen
        '
        Me.ButtonDokLöschen.Location = New System.Drawing.Point(528, 26)
        Me.ButtonDokLöschen.Name = "ButtonDokLöschen"
        Me.ButtonDokLöschen.Size = New System.Drawing.Size(170, 23)
        Me.ButtonDokLöschen.TabIndex = 11
        Me.ButtonDokLöschen.Text = "Dokument löschen"
        Me.ButtonDokLöschen.UseVisualStyleBackColor = True
        '
        'ButtonAusVerzeichnis
        '
        Me.ButtonAusVerzeichnis.Location = New System.Drawing.Point(704, 26)
        Me.ButtonAusVerzeichnis.Name = "ButtonAusVerzeichnis"
        Me.ButtonAusVerzeichnis.Size = New System.Drawing.Size(223, 23)
        Me.ButtonAusVerzeichnis.TabIndex = 12
        Me.ButtonAusVerzeichnis.Text = "Dateien aus dem Verzeichnis übernehmen"
        Me.ButtonAusVerzeichnis.UseVisualStyleBackColor = True
        '
        'ButtonDokArt
        '
        Me.ButtonDokArt.Location = New System.Drawing.Point(977, 3)
        Me.ButtonDokArt.Name = "ButtonDokArt"
        Me.ButtonDokArt.Size = New System.Drawing.Size(287, 23)
        Me.ButtonDokArt.TabIndex = 13
        Me.ButtonDokArt.Text = "Vorbelegung DokArt bearbeiten"
        Me.ButtonDokArt.UseVisualStyleBackColor = True
        '
        'ButtonTreeViewAkt
        '
        Me.ButtonTreeViewAkt.Location = New System.Drawing.Point(3, 55)
        Me.ButtonTreeViewAkt.Name = "ButtonTreeViewAkt"
        Me.ButtonTreeViewAkt.Size = New System.Drawing.Size(20, 290)
        Me.ButtonTreeViewAkt.TabIndex = 14
        Me.ButtonTreeViewAkt.Text = ""
        Me.ButtonTreeViewAkt.UseVisualStyleBackColor = True
        '
        'TreeView2
        '
        Me.TreeView2.Location = New System.Drawing.Point(29, 55)
        Me.TreeView2.Name = "TreeView2"
        Me.TreeView2.Size = New System.Drawing.Size(237, 290)
        Me.TreeView2.TabIndex = 15
        '
        'DokArchivDataGridView
        '
        Me.DokArchivDataGridView.AllowUserToAddRows = False
        Me.DokArchivDataGridView.AutoGenerateColumns = False
        Me.DokArchivDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DokArchivDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDA, Me.KNrA, Me.DatumA, Me.Bezeichnung, Me.DokArt, Me.DateinameA, Me.Bemerkung})
        Me.DokArchivDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DokArchivDataGridView.DataSource = Me.DokArchivBindingSource
        Me.DokArchivDataGridView.Location = New System.Drawing.Point(279, 55)
        Me.DokArchivDataGridView.Name = "DokArchivDataGridView"
        Me.DokArchivDataGridView.ReadOnly = True
        Me.DokArchivDataGridView.Size = New System.Drawing.Size(985, 290)
        Me.DokArchivDataGridView.TabIndex = 16
        '
        'IDA
        '
        Me.IDA.DataPropertyName = "ID"
        Me.IDA.HeaderText = "ID"
        Me.IDA.Name = "IDA"
        '
        'KNrA
        '
        Me.KNrA.DataPropertyName = "KNr"
        Me.KNrA.HeaderText = "KNr"
        Me.KNrA.Name = "KNrA"
        '
        'DatumA
        '
        Me.DatumA.DataPropertyName = "Datum"
        Me.DatumA.HeaderText = "Datum"
        Me.DatumA.Name = "DatumA"
        '
        'Bezeichnung
        '
        Me.Bezeichnung.DataPropertyName = "Bezeichnung"
        Me.Bezeichnung.HeaderText = "Bezeichnung"
        Me.Bezeichnung.Name = "Bezeichnung"
        '
        'DokArt
        '
        Me.DokArt.DataPropertyName = "DokArt"
        Me.DokArt.HeaderText = "DokArt"
        Me.DokArt.Name = "DokArt"
        '
        'DateinameA
        '
        Me.DateinameA.DataPropertyName = "Dateiname"
        Me.DateinameA.HeaderText = "Dateiname"
        Me.DateinameA.Name = "DateinameA"
        '
        'Bemerkung
        '
        Me.Bemerkung.DataPropertyName = "Bemerkung"
        Me.Bemerkung.HeaderText = "Bemerkung"
        Me.Bemerkung.Name = "Bemerkung"
        '
        'MailJournalDataGridView
        '
        Me.MailJournalDataGridView.AllowUserToAddRows = False
        Me.MailJournalDataGridView.AutoGenerateColumns = False
        Me.MailJournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailJournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn67, Me.Anlage, Me.DataGridViewTextBoxColumn73})
        Me.MailJournalDataGridView.DataSource = Me.MailJournalBindingSource
        Me.MailJournalDataGridView.Location = New System.Drawing.Point(0, 23)
        Me.MailJournalDataGridView.Name = "MailJournalDataGridView"
        Me.MailJournalDataGridView.ReadOnly = True
        Me.MailJournalDataGridView.Size = New System.Drawing.Size(560, 337)
        Me.MailJournalDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn74.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "KNr"
        Me.DataGridViewTextBoxColumn75.HeaderText = "KNr"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "Datum"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Datum"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Sendeadresse"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Sendeadresse"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "Zieladresse"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Zieladresse"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Betreff"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Betreff"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'Anlage
        '
        Me.Anlage.DataPropertyName = "Anlage"
        Me.Anlage.HeaderText = "Anlage"
        Me.Anlage.Name = "Anlage"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "Text"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Text"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'TextTextBox
        '
        Me.TextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailJournalBindingSource, "Text", True))
        Me.TextTextBox.Location = New System.Drawing.Point(566, 23)
        Me.TextTextBox.Multiline = True
        Me.TextTextBox.Name = "TextTextBox"
        Me.TextTextBox.ReadOnly = True
        Me.TextTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextTextBox.Size = New System.Drawing.Size(263, 337)
        Me.TextTextBox.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(835, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(428, 23)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Anlage öffnen"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(835, 23)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(428, 337)
        Me.WebBrowser1.TabIndex = 3
        '
        'Kundenstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 729)
        Me.Controls.Add(Me.DataGridView8)
        Me.Controls.Add(Me.DataGridView9)
        Me.Controls.Add(Me.SuchBox)
        Me.Controls.Add(KNrLabel)
        Me.Controls.Add(Me.KNrTextBox)
        Me.Controls.Add(OberbegriffLabel)
        Me.Controls.Add(Me.OberbegriffTextBox)
        Me.Controls.Add(AnredeLabel)
        Me.Controls.Add(Me.AnredeTextBox)
        Me.Controls.Add(Name1Label)
        Me.Controls.Add(Me.Name1TextBox)
        Me.Controls.Add(Name2Label)
        Me.Controls.Add(Me.Name2TextBox)
        Me.Controls.Add(StrasseLabel)
        Me.Controls.Add(Me.StrasseTextBox)
        Me.Controls.Add(LKZLabel)
        Me.Controls.Add(Me.LKZTextBox)
        Me.Controls.Add(PLZLabel)
        Me.Controls.Add(Me.PLZTextBox)
        Me.Controls.Add(OrtLabel)
        Me.Controls.Add(Me.OrtTextBox)
        Me.Controls.Add(PLZPostfachLabel)
        Me.Controls.Add(Me.PLZPostfachTextBox)
        Me.Controls.Add(PostfachLabel)
        Me.Controls.Add(Me.PostfachTextBox)
        Me.Controls.Add(StandardZBNrLabel)
        Me.Controls.Add(Me.StandardZBNrTextBox)
        Me.Controls.Add(Tel1Label)
        Me.Controls.Add(Me.Tel1TextBox)
        Me.Controls.Add(Tel2Label)
        Me.Controls.Add(Me.Tel2TextBox)
        Me.Controls.Add(FunkLabel)
        Me.Controls.Add(Me.FunkTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(MailLabel)
        Me.Controls.Add(Me.MailTextBox)
        Me.Controls.Add(WebLabel)
        Me.Controls.Add(Me.WebTextBox)
        Me.Controls.Add(UstIdLabel)
        Me.Controls.Add(Me.UstIdTextBox)
        Me.Controls.Add(RabattLabel)
        Me.Controls.Add(Me.RabattTextBox)
        Me.Controls.Add(BruttoerfassungLabel)
        Me.Controls.Add(Me.BruttoerfassungCheckBox)
        Me.Controls.Add(SteuersatzNrLabel)
        Me.Controls.Add(Me.SteuersatzNrTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ZBSuchButton)
        Me.Controls.Add(Me.ZBTextBox)
        Me.Controls.Add(Me.STSuchButton)
        Me.Controls.Add(Me.StSatzTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SteuerTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.FirmaDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.EndeButton)
        Me.Controls.Add(Me.KundeNeuButton)
        Me.Controls.Add(Me.KundeKopierenButton)
        Me.Controls.Add(Me.KundeSuchButton)
        Me.Controls.Add(Me.KundeSpeichernButton)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(Me.KundeLöschButton)
        Me.Controls.Add(Me.KArtButton)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Kundenstamm"
        Me.Text = "Kundenstamm"
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnsprechpartnerKundeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArtenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArchivBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailJournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMail1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewFiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArtenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DokArchivDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailJournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBox.ResumeLayout(False)
        Me.SuchBox.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.SuchboxHistorie.ResumeLayout(False)
        Me.SuchboxHistorie.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
