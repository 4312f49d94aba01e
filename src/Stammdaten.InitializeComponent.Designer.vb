Partial Class Stammdaten
    Inherits System.Windows.Forms.Form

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
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.KDBDataSet = New SimpleFakt.KDBDataSet()
        Me.LizDataSet = New SimpleFakt.LizDataSet()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.MEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.METableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter()
        Me.SperrKZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SperrKZTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SperrKZTableAdapter()
        Me.ZahlartenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZahlartenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlartenTableAdapter()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BenutzerTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BenutzerTableAdapter()
        Me.ActiveUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ActiveUserTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ActiveUserTableAdapter()
        Me.TextbausteineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextbausteineTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.TextbausteineTableAdapter()
        Me.BankenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BankenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BankenTableAdapter()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinksTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter()
        Me.MailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MailTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MailTableAdapter()
        Me.SMTPServerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SMTPServerTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SMTPServerTableAdapter()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenTableAdapter = New SimpleFakt.KDBDataSetTableAdapters.KundenTableAdapter()
        Me.LizenzBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LizenzTableAdapter = New SimpleFakt.LizDataSetTableAdapters.LizenzTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FontDialog = New System.Windows.Forms.FontDialog()
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.Tabcontrol1 = New System.Windows.Forms.TabControl()
        Me.Firmenstamm = New System.Windows.Forms.TabPage()
        Me.Einheiten = New System.Windows.Forms.TabPage()
        Me.Benutzer = New System.Windows.Forms.TabPage()
        Me.Textbausteine = New System.Windows.Forms.TabPage()
        Me.Banken = New System.Windows.Forms.TabPage()
        Me.WebLinks = New System.Windows.Forms.TabPage()
        Me.Maileinstellungen = New System.Windows.Forms.TabPage()
        Me.EndeButton = New System.Windows.Forms.Button()
        Me.MandantLabel = New System.Windows.Forms.Label()
        Me.MandantTextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffLabel = New System.Windows.Forms.Label()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung1Label = New System.Windows.Forms.Label()
        Me.Bezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung2Label = New System.Windows.Forms.Label()
        Me.Bezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.StrasseLabel = New System.Windows.Forms.Label()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.LKZLabel = New System.Windows.Forms.Label()
        Me.LKZTextBox = New System.Windows.Forms.TextBox()
        Me.PLZLabel = New System.Windows.Forms.Label()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.OrtLabel = New System.Windows.Forms.Label()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.Telefon1Label = New System.Windows.Forms.Label()
        Me.Telefon1TextBox = New System.Windows.Forms.TextBox()
        Me.Telefon2Label = New System.Windows.Forms.Label()
        Me.Telefon2TextBox = New System.Windows.Forms.TextBox()
        Me.FaxLabel = New System.Windows.Forms.Label()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.MailLabel = New System.Windows.Forms.Label()
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.WebLabel = New System.Windows.Forms.Label()
        Me.WebTextBox = New System.Windows.Forms.TextBox()
        Me.UstIDLabel = New System.Windows.Forms.Label()
        Me.UstIDTextBox = New System.Windows.Forms.TextBox()
        Me.WährungLabel = New System.Windows.Forms.Label()
        Me.WährungTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.HistorieFührenCheckBox = New System.Windows.Forms.CheckBox()
        Me.BemerkungenLabel = New System.Windows.Forms.Label()
        Me.BemerkungenTextBox = New System.Windows.Forms.TextBox()
        Me.SteuersatzNrLabel = New System.Windows.Forms.Label()
        Me.SteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.STSuchButton = New System.Windows.Forms.Button()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.StandardZBNrLabel = New System.Windows.Forms.Label()
        Me.StandardZBNrTextBox = New System.Windows.Forms.TextBox()
        Me.ZBSuchButton = New System.Windows.Forms.Button()
        Me.ZBTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NächsteRNrLabel = New System.Windows.Forms.Label()
        Me.NächsteRNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteAngNrLabel = New System.Windows.Forms.Label()
        Me.NächsteAngNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteAufNrLabel = New System.Windows.Forms.Label()
        Me.NächsteAufNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteLSNrLabel = New System.Windows.Forms.Label()
        Me.NächsteLSNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteGSNrLabel = New System.Windows.Forms.Label()
        Me.NächsteGSNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteARRNrLabel = New System.Windows.Forms.Label()
        Me.NächsteARRNrTextBox = New System.Windows.Forms.TextBox()
        Me.NächsteArtNummerLabel = New System.Windows.Forms.Label()
        Me.NächsteArtNummerTextBox = New System.Windows.Forms.TextBox()
        Me.ErsteKundenNrLabel = New System.Windows.Forms.Label()
        Me.ErsteKundenNrTextBox = New System.Windows.Forms.TextBox()
        Me.LetzteKundenNrLabel = New System.Windows.Forms.Label()
        Me.LetzteKundenNrTextBox = New System.Windows.Forms.TextBox()
        Me.ErsteLiefNrLabel = New System.Windows.Forms.Label()
        Me.ErsteLiefNrTextBox = New System.Windows.Forms.TextBox()
        Me.LetzteLiefNrLabel = New System.Windows.Forms.Label()
        Me.LetzteLiefNrTextBox = New System.Windows.Forms.TextBox()
        Me.BildpfadLabel = New System.Windows.Forms.Label()
        Me.BildpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchBildPfad = New System.Windows.Forms.Button()
        Me.FormularpfadLabel = New System.Windows.Forms.Label()
        Me.FormularpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchFormPfad = New System.Windows.Forms.Button()
        Me.AuswertungpfadLabel = New System.Windows.Forms.Label()
        Me.AuswertungpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchAuswertPfad = New System.Windows.Forms.Button()
        Me.VorgangsArchivpfadLabel = New System.Windows.Forms.Label()
        Me.VorgangsArchivpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchVorgArchPfad = New System.Windows.Forms.Button()
        Me.DokumentenArchivpfadLabel = New System.Windows.Forms.Label()
        Me.DokumentenArchivpfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchDokArchPfad = New System.Windows.Forms.Button()
        Me.BackuppfadLabel = New System.Windows.Forms.Label()
        Me.BackuppfadTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSuchBackuppfad = New System.Windows.Forms.Button()
        Me.LetztesBackupLabel = New System.Windows.Forms.Label()
        Me.LetztesBackupDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BackupErinnerungLabel = New System.Windows.Forms.Label()
        Me.BackupErinnerungTextBox = New System.Windows.Forms.TextBox()
        Me.AnzahlBackupsLabel = New System.Windows.Forms.Label()
        Me.AnzahlBackupsTextBox = New System.Windows.Forms.TextBox()
        Me.SpeichernButton = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SFKundenNummerLabel = New System.Windows.Forms.Label()
        Me.SFKundenNummerTextBox = New System.Windows.Forms.TextBox()
        Me.SFKundeNameLabel = New System.Windows.Forms.Label()
        Me.SFKundeNameTextBox = New System.Windows.Forms.TextBox()
        Me.GrundmodulLabel = New System.Windows.Forms.Label()
        Me.GrundmodulTextBox = New System.Windows.Forms.TextBox()
        Me.AuswertungenLabel = New System.Windows.Forms.Label()
        Me.AuswertungenTextBox = New System.Windows.Forms.TextBox()
        Me.LieferantenLabel = New System.Windows.Forms.Label()
        Me.LieferantenTextBox = New System.Windows.Forms.TextBox()
        Me.OffenePostenLabel = New System.Windows.Forms.Label()
        Me.OffenePostenTextBox = New System.Windows.Forms.TextBox()
        Me.BestellwesenLabel = New System.Windows.Forms.Label()
        Me.BestellwesenTextBox = New System.Windows.Forms.TextBox()
        Me.LagerLabel = New System.Windows.Forms.Label()
        Me.LagerTextBox = New System.Windows.Forms.TextBox()
        Me.SnrLabel = New System.Windows.Forms.Label()
        Me.SnrTextBox = New System.Windows.Forms.TextBox()
        Me.NetzwerkLabel = New System.Windows.Forms.Label()
        Me.NetzwerkTextBox = New System.Windows.Forms.TextBox()
        Me.ZusatzclientLabel = New System.Windows.Forms.Label()
        Me.ZusatzclientTextBox = New System.Windows.Forms.TextBox()
        Me.KundenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Firma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SFKundenNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrundmodulLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuswertungenLiz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LieferantenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OffenePostenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BestellwesenLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LagerLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SnrLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NetzwerkLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZusatzclientLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LizenzGesperrtLIZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LizenzDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaechsteLizPruefung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LetzteGueltLiz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STNeuButton = New System.Windows.Forms.Button()
        Me.STSpeichernButton = New System.Windows.Forms.Button()
        Me.STLöschButton = New System.Windows.Forms.Button()
        Me.STAbbruchButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FesterTagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBNeuButton = New System.Windows.Forms.Button()
        Me.ZBSpeichernButton = New System.Windows.Forms.Button()
        Me.ZBLoeschButton = New System.Windows.Forms.Button()
        Me.ZBAbbrechButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeuMEButton = New System.Windows.Forms.Button()
        Me.SpeichernMEButton = New System.Windows.Forms.Button()
        Me.LöschMEButton = New System.Windows.Forms.Button()
        Me.MEAbbruchButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.NrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SperreDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.NeuSKZButton = New System.Windows.Forms.Button()
        Me.SpeichernSKZButton = New System.Windows.Forms.Button()
        Me.LöschSKZButton = New System.Windows.Forms.Button()
        Me.SKZAbbruchButton = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ZahlartenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZANeuButton = New System.Windows.Forms.Button()
        Me.ZASpeichernButton = New System.Windows.Forms.Button()
        Me.ButtonSortieren = New System.Windows.Forms.Button()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrDataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kuerzel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdminDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UserNrLabel = New System.Windows.Forms.Label()
        Me.UserNrTextBox = New System.Windows.Forms.TextBox()
        Me.UserKuerzelLabel = New System.Windows.Forms.Label()
        Me.UserKuerzelTextBox = New System.Windows.Forms.TextBox()
        Me.UserVornameLabel = New System.Windows.Forms.Label()
        Me.UserVornameTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameLabel = New System.Windows.Forms.Label()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.UserPasswortLabel = New System.Windows.Forms.Label()
        Me.UserPasswortTextBox = New System.Windows.Forms.TextBox()
        Me.UserAdminCheckBox = New System.Windows.Forms.CheckBox()
        Me.UserNeuButton = New System.Windows.Forms.Button()
        Me.UserBearbButton = New System.Windows.Forms.Button()
        Me.UserSpeichernButton = New System.Windows.Forms.Button()
        Me.UserLoeschButton = New System.Windows.Forms.Button()
        Me.UserAbbrechButton = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ActiveUserDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.user = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTexte = New System.Windows.Forms.DataGridView()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezeichnungLabel = New System.Windows.Forms.Label()
        Me.BezeichnungTextBox = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SchriftartLabel = New System.Windows.Forms.Label()
        Me.SchriftartTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftgrösseLabel = New System.Windows.Forms.Label()
        Me.SchriftgrösseTextBox = New System.Windows.Forms.TextBox()
        Me.FarbeLabel = New System.Windows.Forms.Label()
        Me.FarbeTextBox = New System.Windows.Forms.TextBox()
        Me.SchriftstilFettCheckBox = New System.Windows.Forms.CheckBox()
        Me.SchriftstilKursivCheckBox = New System.Windows.Forms.CheckBox()
        Me.UnterstrichenCheckBox = New System.Windows.Forms.CheckBox()
        Me.FontButton = New System.Windows.Forms.Button()
        Me.FontColorButton = New System.Windows.Forms.Button()
        Me.SchriftVorschauButton = New System.Windows.Forms.Button()
        Me.TextNeuButton = New System.Windows.Forms.Button()
        Me.TextSpeichernButton = New System.Windows.Forms.Button()
        Me.TextLöschButton = New System.Windows.Forms.Button()
        Me.BankenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.NummerLabel = New System.Windows.Forms.Label()
        Me.NummerTextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffLabel1 = New System.Windows.Forms.Label()
        Me.OberbegriffTextBox1 = New System.Windows.Forms.TextBox()
        Me.Name1Label = New System.Windows.Forms.Label()
        Me.Name1TextBox = New System.Windows.Forms.TextBox()
        Me.Name2Label = New System.Windows.Forms.Label()
        Me.Name2TextBox = New System.Windows.Forms.TextBox()
        Me.StrasseLabel1 = New System.Windows.Forms.Label()
        Me.StrasseTextBox1 = New System.Windows.Forms.TextBox()
        Me.PLZLabel1 = New System.Windows.Forms.Label()
        Me.PLZTextBox1 = New System.Windows.Forms.TextBox()
        Me.OrtLabel1 = New System.Windows.Forms.Label()
        Me.OrtTextBox1 = New System.Windows.Forms.TextBox()
        Me.Tel1Label = New System.Windows.Forms.Label()
        Me.Tel1TextBox = New System.Windows.Forms.TextBox()
        Me.Tel2Label = New System.Windows.Forms.Label()
        Me.Tel2TextBox = New System.Windows.Forms.TextBox()
        Me.FaxLabel1 = New System.Windows.Forms.Label()
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox()
        Me.E_MailLabel = New System.Windows.Forms.Label()
        Me.E_MailTextBox = New System.Windows.Forms.TextBox()
        Me.BICLabel = New System.Windows.Forms.Label()
        Me.BICTextBox = New System.Windows.Forms.TextBox()
        Me.IBANLabel = New System.Windows.Forms.Label()
        Me.IBANTextBox = New System.Windows.Forms.TextBox()
        Me.TypLabel = New System.Windows.Forms.Label()
        Me.TypTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonNeu = New System.Windows.Forms.Button()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.ButtonLöschen = New System.Windows.Forms.Button()
        Me.LinksDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.LinkLabel = New System.Windows.Forms.Label()
        Me.LinkTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonLinkNeu = New System.Windows.Forms.Button()
        Me.ButtonLinkSpeichern = New System.Windows.Forms.Button()
        Me.ButtonLinkLöschen = New System.Windows.Forms.Button()
        Me.GroupBoxMail = New System.Windows.Forms.GroupBox()
        Me.IDLabel = New System.Windows.Forms.Label()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.MailProviderLabel = New System.Windows.Forms.Label()
        Me.MailProviderTextBox = New System.Windows.Forms.TextBox()
        Me.VersandadresseLabel = New System.Windows.Forms.Label()
        Me.VersandadresseTextBox = New System.Windows.Forms.TextBox()
        Me.SMTP_Server_AdresseLabel = New System.Windows.Forms.Label()
        Me.SMTP_Server_AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.PortLabel = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.E_MailBenutzerLabel = New System.Windows.Forms.Label()
        Me.E_MailBenutzerTextBox = New System.Windows.Forms.TextBox()
        Me.E_MailPasswortLabel = New System.Windows.Forms.Label()
        Me.E_MailPasswortTextBox = New System.Windows.Forms.TextBox()
        Me.SSLCheckBox = New System.Windows.Forms.CheckBox()
        Me.SignaturLabel = New System.Windows.Forms.Label()
        Me.SignaturTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonSpeichernMail = New System.Windows.Forms.Button()
        Me.SMTPServerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SMTPServer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SperrKZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlartenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextbausteineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMTPServerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizenzBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LizenzDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlartenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveUserDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewTexte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SMTPServerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tabcontrol1.SuspendLayout()
        Me.Firmenstamm.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Einheiten.SuspendLayout()
        Me.Benutzer.SuspendLayout()
        Me.Textbausteine.SuspendLayout()
        Me.Banken.SuspendLayout()
        Me.WebLinks.SuspendLayout()
        Me.Maileinstellungen.SuspendLayout()
        Me.GroupBoxMail.SuspendLayout()
        Me.SuspendLayout()
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KDBDataSet
        '
        Me.KDBDataSet.DataSetName = "KDBDataSet"
        Me.KDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LizDataSet
        '
        Me.LizDataSet.DataSetName = "LizDataSet"
        Me.LizDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.SFDataDataSet
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'MEinheitenBindingSource
        '
        Me.MEinheitenBindingSource.DataMember = "MEinheiten"
        Me.MEinheitenBindingSource.DataSource = Me.SFDataDataSet
        '
        'METableAdapter
        '
        Me.METableAdapter.ClearBeforeFill = True
        '
        'SperrKZBindingSource
        '
        Me.SperrKZBindingSource.DataMember = "SperrKZ"
        Me.SperrKZBindingSource.DataSource = Me.SFDataDataSet
        '
        'SperrKZTableAdapter
        '
        Me.SperrKZTableAdapter.ClearBeforeFill = True
        '
        'ZahlartenBindingSource
        '
        Me.ZahlartenBindingSource.DataMember = "Zahlarten"
        Me.ZahlartenBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlartenTableAdapter
        '
        Me.ZahlartenTableAdapter.ClearBeforeFill = True
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.SFDataDataSet
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'ActiveUserBindingSource
        '
        Me.ActiveUserBindingSource.DataMember = "ActiveUser"
        Me.ActiveUserBindingSource.DataSource = Me.SFDataDataSet
        '
        'ActiveUserTableAdapter
        '
        Me.ActiveUserTableAdapter.ClearBeforeFill = True
        '
        'TextbausteineBindingSource
        '
        Me.TextbausteineBindingSource.DataMember = "Textbausteine"
        Me.TextbausteineBindingSource.DataSource = Me.SFDataDataSet
        '
        'TextbausteineTableAdapter
        '
        Me.TextbausteineTableAdapter.ClearBeforeFill = True
        '
        'BankenBindingSource
        '
        Me.BankenBindingSource.DataMember = "Banken"
        Me.BankenBindingSource.DataSource = Me.SFDataDataSet
        '
        'BankenTableAdapter
        '
        Me.BankenTableAdapter.ClearBeforeFill = True
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.SFDataDataSet
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'MailBindingSource
        '
        Me.MailBindingSource.DataMember = "Mail"
        Me.MailBindingSource.DataSource = Me.SFDataDataSet
        '
        'MailTableAdapter
        '
        Me.MailTableAdapter.ClearBeforeFill = True
        '
        'SMTPServerBindingSource
        '
        Me.SMTPServerBindingSource.DataMember = "SMTPServer"
        Me.SMTPServerBindingSource.DataSource = Me.SFDataDataSet
        '
        'SMTPServerTableAdapter
        '
        Me.SMTPServerTableAdapter.ClearBeforeFill = True
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.KDBDataSet
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'LizenzBindingSource
        '
        Me.LizenzBindingSource.DataMember = "Lizenz"
        Me.LizenzBindingSource.DataSource = Me.LizDataSet
        '
        'LizenzTableAdapter
        '
        Me.LizenzTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AbschlägeTableAdapter = Nothing
        Me.TableAdapterManager.ActiveUserTableAdapter = Me.ActiveUserTableAdapter
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Nothing
        Me.TableAdapterManager.BackupsTableAdapter = Nothing
        Me.TableAdapterManager.BankenTableAdapter = Me.BankenTableAdapter
        Me.TableAdapterManager.BenutzerTableAdapter = Me.BenutzerTableAdapter
        Me.TableAdapterManager.BuchungenTableAdapter = Nothing
        Me.TableAdapterManager.DokArchivTableAdapter = Nothing
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LieferantenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Me.LinksTableAdapter
        Me.TableAdapterManager.MailJournalTableAdapter = Nothing
        Me.TableAdapterManager.MailTableAdapter = Me.MailTableAdapter
        Me.TableAdapterManager.MEinheitenTableAdapter = Me.METableAdapter
        Me.TableAdapterManager.NetLocksTableAdapter = Nothing
        Me.TableAdapterManager.PrintConfigTableAdapter = Nothing
        Me.TableAdapterManager.SMTPServerTableAdapter = Me.SMTPServerTableAdapter
        Me.TableAdapterManager.SperrKZTableAdapter = Me.SperrKZTableAdapter
        Me.TableAdapterManager.SteuerSaetzeTableAdapter = Me.SteuerSaetzeTableAdapter
        Me.TableAdapterManager.TextbausteineTableAdapter = Me.TextbausteineTableAdapter
        Me.TableAdapterManager.VorgaengeTableAdapter = Nothing
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Nothing
        Me.TableAdapterManager.VorgPosTempTableAdapter = Nothing
        Me.TableAdapterManager.VorgTempTableAdapter = Nothing
        Me.TableAdapterManager.ZahlartenTableAdapter = Me.ZahlartenTableAdapter
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Me.ZahlungsbedingungenTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ToolTip1
        '
        '
        'FolderBrowserDialog1
        '
        '
        'FontDialog
        '
        '
        'ColorDialog
        '
        '
        'Tabcontrol1
        '
        Me.Tabcontrol1.Controls.Add(Me.Firmenstamm)
        Me.Tabcontrol1.Controls.Add(Me.Einheiten)
        Me.Tabcontrol1.Controls.Add(Me.Benutzer)
        Me.Tabcontrol1.Controls.Add(Me.Textbausteine)
        Me.Tabcontrol1.Controls.Add(Me.Banken)
        Me.Tabcontrol1.Controls.Add(Me.WebLinks)
        Me.Tabcontrol1.Controls.Add(Me.Maileinstellungen)
        Me.Tabcontrol1.Location = New System.Drawing.Point(5, 5)
        Me.Tabcontrol1.Name = "Tabcontrol1"
        Me.Tabcontrol1.Size = New System.Drawing.Size(1190, 755)
        '
        'Firmenstamm
        '
        Me.Firmenstamm.Controls.Add(Me.MandantLabel)
        Me.Firmenstamm.Controls.Add(Me.MandantTextBox)
        Me.Firmenstamm.Controls.Add(Me.OberbegriffLabel)
        Me.Firmenstamm.Controls.Add(Me.OberbegriffTextBox)
        Me.Firmenstamm.Controls.Add(Me.Bezeichnung1Label)
        Me.Firmenstamm.Controls.Add(Me.Bezeichnung1TextBox)
        Me.Firmenstamm.Controls.Add(Me.Bezeichnung2Label)
        Me.Firmenstamm.Controls.Add(Me.Bezeichnung2TextBox)
        Me.Firmenstamm.Controls.Add(Me.StrasseLabel)
        Me.Firmenstamm.Controls.Add(Me.StrasseTextBox)
        Me.Firmenstamm.Controls.Add(Me.LKZLabel)
        Me.Firmenstamm.Controls.Add(Me.LKZTextBox)
        Me.Firmenstamm.Controls.Add(Me.PLZLabel)
        Me.Firmenstamm.Controls.Add(Me.PLZTextBox)
        Me.Firmenstamm.Controls.Add(Me.OrtLabel)
        Me.Firmenstamm.Controls.Add(Me.OrtTextBox)
        Me.Firmenstamm.Controls.Add(Me.Telefon1Label)
        Me.Firmenstamm.Controls.Add(Me.Telefon1TextBox)
        Me.Firmenstamm.Controls.Add(Me.Telefon2Label)
        Me.Firmenstamm.Controls.Add(Me.Telefon2TextBox)
        Me.Firmenstamm.Controls.Add(Me.FaxLabel)
        Me.Firmenstamm.Controls.Add(Me.FaxTextBox)
        Me.Firmenstamm.Controls.Add(Me.MailLabel)
        Me.Firmenstamm.Controls.Add(Me.MailTextBox)
        Me.Firmenstamm.Controls.Add(Me.WebLabel)
        Me.Firmenstamm.Controls.Add(Me.WebTextBox)
        Me.Firmenstamm.Controls.Add(Me.UstIDLabel)
        Me.Firmenstamm.Controls.Add(Me.UstIDTextBox)
        Me.Firmenstamm.Controls.Add(Me.WährungLabel)
        Me.Firmenstamm.Controls.Add(Me.WährungTextBox)
        Me.Firmenstamm.Controls.Add(Me.CheckBox2)
        Me.Firmenstamm.Controls.Add(Me.HistorieFührenCheckBox)
        Me.Firmenstamm.Controls.Add(Me.BemerkungenLabel)
        Me.Firmenstamm.Controls.Add(Me.BemerkungenTextBox)
        Me.Firmenstamm.Controls.Add(Me.SteuersatzNrLabel)
        Me.Firmenstamm.Controls.Add(Me.SteuersatzNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.STSuchButton)
        Me.Firmenstamm.Controls.Add(Me.StSatzTextBox)
        Me.Firmenstamm.Controls.Add(Me.SteuerTextBox)
        Me.Firmenstamm.Controls.Add(Me.StandardZBNrLabel)
        Me.Firmenstamm.Controls.Add(Me.StandardZBNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.ZBSuchButton)
        Me.Firmenstamm.Controls.Add(Me.ZBTextBox)
        Me.Firmenstamm.Controls.Add(Me.DataGridView8)
        Me.Firmenstamm.Controls.Add(Me.DataGridView9)
        Me.Firmenstamm.Controls.Add(Me.NächsteRNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteRNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteAngNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteAngNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteAufNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteAufNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteLSNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteLSNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteGSNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteGSNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteARRNrLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteARRNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.NächsteArtNummerLabel)
        Me.Firmenstamm.Controls.Add(Me.NächsteArtNummerTextBox)
        Me.Firmenstamm.Controls.Add(Me.ErsteKundenNrLabel)
        Me.Firmenstamm.Controls.Add(Me.ErsteKundenNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.LetzteKundenNrLabel)
        Me.Firmenstamm.Controls.Add(Me.LetzteKundenNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.ErsteLiefNrLabel)
        Me.Firmenstamm.Controls.Add(Me.ErsteLiefNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.LetzteLiefNrLabel)
        Me.Firmenstamm.Controls.Add(Me.LetzteLiefNrTextBox)
        Me.Firmenstamm.Controls.Add(Me.BildpfadLabel)
        Me.Firmenstamm.Controls.Add(Me.BildpfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchBildPfad)
        Me.Firmenstamm.Controls.Add(Me.FormularpfadLabel)
        Me.Firmenstamm.Controls.Add(Me.FormularpfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchFormPfad)
        Me.Firmenstamm.Controls.Add(Me.AuswertungpfadLabel)
        Me.Firmenstamm.Controls.Add(Me.AuswertungpfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchAuswertPfad)
        Me.Firmenstamm.Controls.Add(Me.VorgangsArchivpfadLabel)
        Me.Firmenstamm.Controls.Add(Me.VorgangsArchivpfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchVorgArchPfad)
        Me.Firmenstamm.Controls.Add(Me.DokumentenArchivpfadLabel)
        Me.Firmenstamm.Controls.Add(Me.DokumentenArchivpfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchDokArchPfad)
        Me.Firmenstamm.Controls.Add(Me.BackuppfadLabel)
        Me.Firmenstamm.Controls.Add(Me.BackuppfadTextBox)
        Me.Firmenstamm.Controls.Add(Me.ButtonSuchBackuppfad)
        Me.Firmenstamm.Controls.Add(Me.LetztesBackupLabel)
        Me.Firmenstamm.Controls.Add(Me.LetztesBackupDateTimePicker)
        Me.Firmenstamm.Controls.Add(Me.BackupErinnerungLabel)
        Me.Firmenstamm.Controls.Add(Me.BackupErinnerungTextBox)
        Me.Firmenstamm.Controls.Add(Me.AnzahlBackupsLabel)
        Me.Firmenstamm.Controls.Add(Me.AnzahlBackupsTextBox)
        Me.Firmenstamm.Controls.Add(Me.SpeichernButton)
        Me.Firmenstamm.Controls.Add(Me.GroupBox1)
        Me.Firmenstamm.Location = New System.Drawing.Point(4, 22)
        Me.Firmenstamm.Name = "Firmenstamm"
        Me.Firmenstamm.Size = New System.Drawing.Size(1182, 729)
        Me.Firmenstamm.Text = "Firmenstamm"
        '
        'Einheiten
        '
        Me.Einheiten.Controls.Add(Me.Label5)
        Me.Einheiten.Controls.Add(Me.DataGridView3)
        Me.Einheiten.Controls.Add(Me.STNeuButton)
        Me.Einheiten.Controls.Add(Me.STSpeichernButton)
        Me.Einheiten.Controls.Add(Me.STLöschButton)
        Me.Einheiten.Controls.Add(Me.STAbbruchButton)
        Me.Einheiten.Controls.Add(Me.Label2)
        Me.Einheiten.Controls.Add(Me.DataGridView5)
        Me.Einheiten.Controls.Add(Me.ZBNeuButton)
        Me.Einheiten.Controls.Add(Me.ZBSpeichernButton)
        Me.Einheiten.Controls.Add(Me.ZBLoeschButton)
        Me.Einheiten.Controls.Add(Me.ZBAbbrechButton)
        Me.Einheiten.Controls.Add(Me.Label1)
        Me.Einheiten.Controls.Add(Me.DataGridView1)
        Me.Einheiten.Controls.Add(Me.NeuMEButton)
        Me.Einheiten.Controls.Add(Me.SpeichernMEButton)
        Me.Einheiten.Controls.Add(Me.LöschMEButton)
        Me.Einheiten.Controls.Add(Me.MEAbbruchButton)
        Me.Einheiten.Controls.Add(Me.Label3)
        Me.Einheiten.Controls.Add(Me.DataGridView2)
        Me.Einheiten.Controls.Add(Me.NeuSKZButton)
        Me.Einheiten.Controls.Add(Me.SpeichernSKZButton)
        Me.Einheiten.Controls.Add(Me.LöschSKZButton)
        Me.Einheiten.Controls.Add(Me.SKZAbbruchButton)
        Me.Einheiten.Controls.Add(Me.Label4)
        Me.Einheiten.Controls.Add(Me.ZahlartenDataGridView)
        Me.Einheiten.Controls.Add(Me.ZANeuButton)
        Me.Einheiten.Controls.Add(Me.ZASpeichernButton)
        Me.Einheiten.Controls.Add(Me.ButtonSortieren)
        Me.Einheiten.Location = New System.Drawing.Point(4, 22)
        Me.Einheiten.Name = "Einheiten"
        Me.Einheiten.Size = New System.Drawing.Size(1182, 729)
        Me.Einheiten.Text = "Einheiten"
        '
        'Benutzer
        '
        Me.Benutzer.Controls.Add(Me.DataGridView10)
        Me.Benutzer.Controls.Add(Me.UserNrLabel)
        Me.Benutzer.Controls.Add(Me.UserNrTextBox)
        Me.Benutzer.Controls.Add(Me.UserKuerzelLabel)
        Me.Benutzer.Controls.Add(Me.UserKuerzelTextBox)
        Me.Benutzer.Controls.Add(Me.UserVornameLabel)
        Me.Benutzer.Controls.Add(Me.UserVornameTextBox)
        Me.Benutzer.Controls.Add(Me.UserNameLabel)
        Me.Benutzer.Controls.Add(Me.UserNameTextBox)
        Me.Benutzer.Controls.Add(Me.UserPasswortLabel)
        Me.Benutzer.Controls.Add(Me.UserPasswortTextBox)
        Me.Benutzer.Controls.Add(Me.UserAdminCheckBox)
        Me.Benutzer.Controls.Add(Me.UserNeuButton)
        Me.Benutzer.Controls.Add(Me.UserBearbButton)
        Me.Benutzer.Controls.Add(Me.UserSpeichernButton)
        Me.Benutzer.Controls.Add(Me.UserLoeschButton)
        Me.Benutzer.Controls.Add(Me.UserAbbrechButton)
        Me.Benutzer.Controls.Add(Me.Label7)
        Me.Benutzer.Controls.Add(Me.ActiveUserDataGridView)
        Me.Benutzer.Location = New System.Drawing.Point(4, 22)
        Me.Benutzer.Name = "Benutzer"
        Me.Benutzer.Size = New System.Drawing.Size(1182, 729)
        Me.Benutzer.Text = "Benutzer"
        '
        'Textbausteine
        '
        Me.Textbausteine.Controls.Add(Me.DataGridViewTexte)
        Me.Textbausteine.Controls.Add(Me.BezeichnungLabel)
        Me.Textbausteine.Controls.Add(Me.BezeichnungTextBox)
        Me.Textbausteine.Controls.Add(Me.RichTextBox1)
        Me.Textbausteine.Controls.Add(Me.SchriftartLabel)
        Me.Textbausteine.Controls.Add(Me.SchriftartTextBox)
        Me.Textbausteine.Controls.Add(Me.SchriftgrösseLabel)
        Me.Textbausteine.Controls.Add(Me.SchriftgrösseTextBox)
        Me.Textbausteine.Controls.Add(Me.FarbeLabel)
        Me.Textbausteine.Controls.Add(Me.FarbeTextBox)
        Me.Textbausteine.Controls.Add(Me.SchriftstilFettCheckBox)
        Me.Textbausteine.Controls.Add(Me.SchriftstilKursivCheckBox)
        Me.Textbausteine.Controls.Add(Me.UnterstrichenCheckBox)
        Me.Textbausteine.Controls.Add(Me.FontButton)
        Me.Textbausteine.Controls.Add(Me.FontColorButton)
        Me.Textbausteine.Controls.Add(Me.SchriftVorschauButton)
        Me.Textbausteine.Controls.Add(Me.TextNeuButton)
        Me.Textbausteine.Controls.Add(Me.TextSpeichernButton)
        Me.Textbausteine.Controls.Add(Me.TextLöschButton)
        Me.Textbausteine.Location = New System.Drawing.Point(4, 22)
        Me.Textbausteine.Name = "Textbausteine"
        Me.Textbausteine.Size = New System.Drawing.Size(1182, 729)
        Me.Textbausteine.Text = "Textbausteine"
        '
        'Banken
        '
        Me.Banken.Controls.Add(Me.BankenDataGridView)
        Me.Banken.Controls.Add(Me.NummerLabel)
        Me.Banken.Controls.Add(Me.NummerTextBox)
        Me.Banken.Controls.Add(Me.OberbegriffLabel1)
        Me.Banken.Controls.Add(Me.OberbegriffTextBox1)
        Me.Banken.Controls.Add(Me.Name1Label)
        Me.Banken.Controls.Add(Me.Name1TextBox)
        Me.Banken.Controls.Add(Me.Name2Label)
        Me.Banken.Controls.Add(Me.Name2TextBox)
        Me.Banken.Controls.Add(Me.StrasseLabel1)
        Me.Banken.Controls.Add(Me.StrasseTextBox1)
        Me.Banken.Controls.Add(Me.PLZLabel1)
        Me.Banken.Controls.Add(Me.PLZTextBox1)
        Me.Banken.Controls.Add(Me.OrtLabel1)
        Me.Banken.Controls.Add(Me.OrtTextBox1)
        Me.Banken.Controls.Add(Me.Tel1Label)
        Me.Banken.Controls.Add(Me.Tel1TextBox)
        Me.Banken.Controls.Add(Me.Tel2Label)
        Me.Banken.Controls.Add(Me.Tel2TextBox)
        Me.Banken.Controls.Add(Me.FaxLabel1)
        Me.Banken.Controls.Add(Me.FaxTextBox1)
        Me.Banken.Controls.Add(Me.E_MailLabel)
        Me.Banken.Controls.Add(Me.E_MailTextBox)
        Me.Banken.Controls.Add(Me.BICLabel)
        Me.Banken.Controls.Add(Me.BICTextBox)
        Me.Banken.Controls.Add(Me.IBANLabel)
        Me.Banken.Controls.Add(Me.IBANTextBox)
        Me.Banken.Controls.Add(Me.TypLabel)
        Me.Banken.Controls.Add(Me.TypTextBox)
        Me.Banken.Controls.Add(Me.ButtonNeu)
        Me.Banken.Controls.Add(Me.ButtonSpeichern)
        Me.Banken.Controls.Add(Me.ButtonLöschen)
        Me.Banken.Location = New System.Drawing.Point(4, 22)
        Me.Banken.Name = "Banken"
        Me.Banken.Size = New System.Drawing.Size(1182, 729)
        Me.Banken.Text = "Banken"
        '
        'WebLinks
        '
        Me.WebLinks.Controls.Add(Me.LinksDataGridView)
        Me.WebLinks.Controls.Add(Me.NameLabel)
        Me.WebLinks.Controls.Add(Me.NameTextBox)
        Me.WebLinks.Controls.Add(Me.LinkLabel)
        Me.WebLinks.Controls.Add(Me.LinkTextBox)
        Me.WebLinks.Controls.Add(Me.ButtonLinkNeu)
        Me.WebLinks.Controls.Add(Me.ButtonLinkSpeichern)
        Me.WebLinks.Controls.Add(Me.ButtonLinkLöschen)
        Me.WebLinks.Location = New System.Drawing.Point(4, 22)
        Me.WebLinks.Name = "WebLinks"
        Me.WebLinks.Size = New System.Drawing.Size(1182, 729)
        Me.WebLinks.Text = "Web-Links"
        '
        'Maileinstellungen
        '
        Me.Maileinstellungen.Controls.Add(Me.GroupBoxMail)
        Me.Maileinstellungen.Controls.Add(Me.SMTPServerDataGridView)
        Me.Maileinstellungen.Location = New System.Drawing.Point(4, 22)
        Me.Maileinstellungen.Name = "Maileinstellungen"
        Me.Maileinstellungen.Size = New System.Drawing.Size(1182, 729)
        Me.Maileinstellungen.Text = "Maileinstellungen"
        '
        'EndeButton
        '
        Me.EndeButton.Location = New System.Drawing.Point(1100, 767)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(90, 23)
        Me.EndeButton.Text = "Ende"
        Me.MandantLabel.Location = New System.Drawing.Point(10, 13)
        Me.MandantLabel.AutoSize = True
        Me.MandantLabel.Text = "Mandant"
        '
        'MandantTextBox
        '
        Me.MandantTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Mandant", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MandantTextBox.Location = New System.Drawing.Point(140, 10)
        Me.MandantTextBox.Name = "MandantTextBox"
        Me.MandantTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OberbegriffLabel.Location = New System.Drawing.Point(10, 39)
        Me.OberbegriffLabel.AutoSize = True
        Me.OberbegriffLabel.Text = "Oberbegriff"
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Oberbegriff", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(140, 36)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Bezeichnung1Label.Location = New System.Drawing.Point(10, 65)
        Me.Bezeichnung1Label.AutoSize = True
        Me.Bezeichnung1Label.Text = "Bezeichnung 1"
        '
        'Bezeichnung1TextBox
        '
        Me.Bezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bezeichnung1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Bezeichnung1TextBox.Location = New System.Drawing.Point(140, 62)
        Me.Bezeichnung1TextBox.Name = "Bezeichnung1TextBox"
        Me.Bezeichnung1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Bezeichnung2Label.Location = New System.Drawing.Point(10, 91)
        Me.Bezeichnung2Label.AutoSize = True
        Me.Bezeichnung2Label.Text = "Bezeichnung 2"
        '
        'Bezeichnung2TextBox
        '
        Me.Bezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bezeichnung2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Bezeichnung2TextBox.Location = New System.Drawing.Point(140, 88)
        Me.Bezeichnung2TextBox.Name = "Bezeichnung2TextBox"
        Me.Bezeichnung2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.StrasseLabel.Location = New System.Drawing.Point(10, 117)
        Me.StrasseLabel.AutoSize = True
        Me.StrasseLabel.Text = "Straße"
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Strasse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StrasseTextBox.Location = New System.Drawing.Point(140, 114)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(200, 20)
        Me.LKZLabel.Location = New System.Drawing.Point(10, 143)
        Me.LKZLabel.AutoSize = True
        Me.LKZLabel.Text = "LKZ"
        '
        'LKZTextBox
        '
        Me.LKZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "LKZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LKZTextBox.Location = New System.Drawing.Point(140, 140)
        Me.LKZTextBox.Name = "LKZTextBox"
        Me.LKZTextBox.Size = New System.Drawing.Size(200, 20)
        Me.PLZLabel.Location = New System.Drawing.Point(10, 169)
        Me.PLZLabel.AutoSize = True
        Me.PLZLabel.Text = "PLZ"
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "PLZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PLZTextBox.Location = New System.Drawing.Point(140, 166)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OrtLabel.Location = New System.Drawing.Point(10, 195)
        Me.OrtLabel.AutoSize = True
        Me.OrtLabel.Text = "Ort"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Ort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OrtTextBox.Location = New System.Drawing.Point(140, 192)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Telefon1Label.Location = New System.Drawing.Point(10, 221)
        Me.Telefon1Label.AutoSize = True
        Me.Telefon1Label.Text = "Telefon 1"
        '
        'Telefon1TextBox
        '
        Me.Telefon1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Telefon1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Telefon1TextBox.Location = New System.Drawing.Point(140, 218)
        Me.Telefon1TextBox.Name = "Telefon1TextBox"
        Me.Telefon1TextBox.Size = New System.Drawing.Size(200, 20)
        Me.Telefon2Label.Location = New System.Drawing.Point(10, 247)
        Me.Telefon2Label.AutoSize = True
        Me.Telefon2Label.Text = "Telefon 2"
        '
        'Telefon2TextBox
        '
        Me.Telefon2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Telefon2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Telefon2TextBox.Location = New System.Drawing.Point(140, 244)
        Me.Telefon2TextBox.Name = "Telefon2TextBox"
        Me.Telefon2TextBox.Size = New System.Drawing.Size(200, 20)
        Me.FaxLabel.Location = New System.Drawing.Point(10, 273)
        Me.FaxLabel.AutoSize = True
        Me.FaxLabel.Text = "Fax"
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FaxTextBox.Location = New System.Drawing.Point(140, 270)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MailLabel.Location = New System.Drawing.Point(10, 299)
        Me.MailLabel.AutoSize = True
        Me.MailLabel.Text = "E-Mail"
        '
        'MailTextBox
        '
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Mail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MailTextBox.Location = New System.Drawing.Point(140, 296)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WebLabel.Location = New System.Drawing.Point(10, 325)
        Me.WebLabel.AutoSize = True
        Me.WebLabel.Text = "Web"
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Web", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WebTextBox.Location = New System.Drawing.Point(140, 322)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UstIDLabel.Location = New System.Drawing.Point(10, 351)
        Me.UstIDLabel.AutoSize = True
        Me.UstIDLabel.Text = "USt-ID"
        '
        'UstIDTextBox
        '
        Me.UstIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "UstID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UstIDTextBox.Location = New System.Drawing.Point(140, 348)
        Me.UstIDTextBox.Name = "UstIDTextBox"
        Me.UstIDTextBox.Size = New System.Drawing.Size(200, 20)
        Me.WährungLabel.Location = New System.Drawing.Point(10, 377)
        Me.WährungLabel.AutoSize = True
        Me.WährungLabel.Text = "Währung"
        '
        'WährungTextBox
        '
        Me.WährungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Währung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WährungTextBox.Location = New System.Drawing.Point(140, 374)
        Me.WährungTextBox.Name = "WährungTextBox"
        Me.WährungTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'CheckBox2
        '
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FirmaBindingSource, "Bruttoerfassung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.CheckBox2.Location = New System.Drawing.Point(140, 400)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(150, 20)
        Me.CheckBox2.Text = "Bruttoerfassung"
        '
        'HistorieFührenCheckBox
        '
        Me.HistorieFührenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.FirmaBindingSource, "HistorieFühren", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.HistorieFührenCheckBox.Location = New System.Drawing.Point(140, 424)
        Me.HistorieFührenCheckBox.Name = "HistorieFührenCheckBox"
        Me.HistorieFührenCheckBox.Size = New System.Drawing.Size(150, 20)
        Me.HistorieFührenCheckBox.Text = "Historie führen"
        Me.BemerkungenLabel.Location = New System.Drawing.Point(10, 453)
        Me.BemerkungenLabel.AutoSize = True
        Me.BemerkungenLabel.Text = "Bemerkungen"
        '
        'BemerkungenTextBox
        '
        Me.BemerkungenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bemerkungen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BemerkungenTextBox.Location = New System.Drawing.Point(140, 450)
        Me.BemerkungenTextBox.Name = "BemerkungenTextBox"
        Me.BemerkungenTextBox.Size = New System.Drawing.Size(200, 60)
        Me.BemerkungenTextBox.Multiline = True
        Me.SteuersatzNrLabel.Location = New System.Drawing.Point(360, 13)
        Me.SteuersatzNrLabel.AutoSize = True
        Me.SteuersatzNrLabel.Text = "Steuersatz Nr"
        '
        'SteuersatzNrTextBox
        '
        Me.SteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "SteuersatzNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SteuersatzNrTextBox.Location = New System.Drawing.Point(490, 10)
        Me.SteuersatzNrTextBox.Name = "SteuersatzNrTextBox"
        Me.SteuersatzNrTextBox.Size = New System.Drawing.Size(50, 20)
        '
        'STSuchButton
        '
        Me.STSuchButton.Location = New System.Drawing.Point(545, 9)
        Me.STSuchButton.Name = "STSuchButton"
        Me.STSuchButton.Size = New System.Drawing.Size(30, 23)
        Me.STSuchButton.Text = "..."
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.Location = New System.Drawing.Point(580, 10)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.Size = New System.Drawing.Size(50, 20)
        Me.StSatzTextBox.ReadOnly = True
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.Location = New System.Drawing.Point(635, 10)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.Size = New System.Drawing.Size(110, 20)
        Me.SteuerTextBox.ReadOnly = True
        Me.StandardZBNrLabel.Location = New System.Drawing.Point(360, 39)
        Me.StandardZBNrLabel.AutoSize = True
        Me.StandardZBNrLabel.Text = "Zahlungsbed. Nr"
        '
        'StandardZBNrTextBox
        '
        Me.StandardZBNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "StandardZBNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StandardZBNrTextBox.Location = New System.Drawing.Point(490, 36)
        Me.StandardZBNrTextBox.Name = "StandardZBNrTextBox"
        Me.StandardZBNrTextBox.Size = New System.Drawing.Size(50, 20)
        '
        'ZBSuchButton
        '
        Me.ZBSuchButton.Location = New System.Drawing.Point(545, 35)
        Me.ZBSuchButton.Name = "ZBSuchButton"
        Me.ZBSuchButton.Size = New System.Drawing.Size(30, 23)
        Me.ZBSuchButton.Text = "..."
        '
        'ZBTextBox
        '
        Me.ZBTextBox.Location = New System.Drawing.Point(580, 36)
        Me.ZBTextBox.Name = "ZBTextBox"
        Me.ZBTextBox.Size = New System.Drawing.Size(165, 20)
        Me.ZBTextBox.ReadOnly = True
        '
        'DataGridView8
        '
        Me.DataGridView8.AutoGenerateColumns = False
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn6, Me.TextDataGridViewTextBoxColumn6, Me.StSatzDataGridViewTextBoxColumn1})
        Me.DataGridView8.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridView8.Location = New System.Drawing.Point(360, 62)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView8.AllowUserToAddRows = False
        Me.DataGridView8.AllowUserToDeleteRows = False
        Me.DataGridView8.ReadOnly = True
        Me.DataGridView8.Visible = False
        Me.NrDataGridViewTextBoxColumn6.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn6.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn6.Name = "NrDataGridViewTextBoxColumn6"
        Me.TextDataGridViewTextBoxColumn6.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn6.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn6.Name = "TextDataGridViewTextBoxColumn6"
        Me.StSatzDataGridViewTextBoxColumn1.DataPropertyName = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn1.HeaderText = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn1.Name = "StSatzDataGridViewTextBoxColumn1"
        '
        'DataGridView9
        '
        Me.DataGridView9.AutoGenerateColumns = False
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn7, Me.TextDataGridViewTextBoxColumn7})
        Me.DataGridView9.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.DataGridView9.Location = New System.Drawing.Point(360, 88)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.Size = New System.Drawing.Size(340, 150)
        Me.DataGridView9.AllowUserToAddRows = False
        Me.DataGridView9.AllowUserToDeleteRows = False
        Me.DataGridView9.ReadOnly = True
        Me.DataGridView9.Visible = False
        Me.NrDataGridViewTextBoxColumn7.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn7.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn7.Name = "NrDataGridViewTextBoxColumn7"
        Me.TextDataGridViewTextBoxColumn7.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn7.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn7.Name = "TextDataGridViewTextBoxColumn7"
        Me.NächsteRNrLabel.Location = New System.Drawing.Point(360, 75)
        Me.NächsteRNrLabel.AutoSize = True
        Me.NächsteRNrLabel.Text = "Nächste Rechnung"
        '
        'NächsteRNrTextBox
        '
        Me.NächsteRNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteRNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteRNrTextBox.Location = New System.Drawing.Point(495, 72)
        Me.NächsteRNrTextBox.Name = "NächsteRNrTextBox"
        Me.NächsteRNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteAngNrLabel.Location = New System.Drawing.Point(360, 101)
        Me.NächsteAngNrLabel.AutoSize = True
        Me.NächsteAngNrLabel.Text = "Nächstes Angebot"
        '
        'NächsteAngNrTextBox
        '
        Me.NächsteAngNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteAngNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteAngNrTextBox.Location = New System.Drawing.Point(495, 98)
        Me.NächsteAngNrTextBox.Name = "NächsteAngNrTextBox"
        Me.NächsteAngNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteAufNrLabel.Location = New System.Drawing.Point(360, 127)
        Me.NächsteAufNrLabel.AutoSize = True
        Me.NächsteAufNrLabel.Text = "Nächster Auftrag"
        '
        'NächsteAufNrTextBox
        '
        Me.NächsteAufNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteAufNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteAufNrTextBox.Location = New System.Drawing.Point(495, 124)
        Me.NächsteAufNrTextBox.Name = "NächsteAufNrTextBox"
        Me.NächsteAufNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteLSNrLabel.Location = New System.Drawing.Point(360, 153)
        Me.NächsteLSNrLabel.AutoSize = True
        Me.NächsteLSNrLabel.Text = "Nächster Lieferschein"
        '
        'NächsteLSNrTextBox
        '
        Me.NächsteLSNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteLSNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteLSNrTextBox.Location = New System.Drawing.Point(495, 150)
        Me.NächsteLSNrTextBox.Name = "NächsteLSNrTextBox"
        Me.NächsteLSNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteGSNrLabel.Location = New System.Drawing.Point(360, 179)
        Me.NächsteGSNrLabel.AutoSize = True
        Me.NächsteGSNrLabel.Text = "Nächste Gutschrift"
        '
        'NächsteGSNrTextBox
        '
        Me.NächsteGSNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteGSNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteGSNrTextBox.Location = New System.Drawing.Point(495, 176)
        Me.NächsteGSNrTextBox.Name = "NächsteGSNrTextBox"
        Me.NächsteGSNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteARRNrLabel.Location = New System.Drawing.Point(360, 205)
        Me.NächsteARRNrLabel.AutoSize = True
        Me.NächsteARRNrLabel.Text = "Nächste Abschlagsrechn."
        '
        'NächsteARRNrTextBox
        '
        Me.NächsteARRNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteARRNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteARRNrTextBox.Location = New System.Drawing.Point(495, 202)
        Me.NächsteARRNrTextBox.Name = "NächsteARRNrTextBox"
        Me.NächsteARRNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NächsteArtNummerLabel.Location = New System.Drawing.Point(360, 231)
        Me.NächsteArtNummerLabel.AutoSize = True
        Me.NächsteArtNummerLabel.Text = "Nächste Artikelnummer"
        '
        'NächsteArtNummerTextBox
        '
        Me.NächsteArtNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "nächsteArtNummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NächsteArtNummerTextBox.Location = New System.Drawing.Point(495, 228)
        Me.NächsteArtNummerTextBox.Name = "NächsteArtNummerTextBox"
        Me.NächsteArtNummerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ErsteKundenNrLabel.Location = New System.Drawing.Point(360, 257)
        Me.ErsteKundenNrLabel.AutoSize = True
        Me.ErsteKundenNrLabel.Text = "Erste Kundennummer"
        '
        'ErsteKundenNrTextBox
        '
        Me.ErsteKundenNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "ErsteKundenNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ErsteKundenNrTextBox.Location = New System.Drawing.Point(495, 254)
        Me.ErsteKundenNrTextBox.Name = "ErsteKundenNrTextBox"
        Me.ErsteKundenNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LetzteKundenNrLabel.Location = New System.Drawing.Point(360, 283)
        Me.LetzteKundenNrLabel.AutoSize = True
        Me.LetzteKundenNrLabel.Text = "Letzte Kundennummer"
        '
        'LetzteKundenNrTextBox
        '
        Me.LetzteKundenNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "LetzteKundenNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LetzteKundenNrTextBox.Location = New System.Drawing.Point(495, 280)
        Me.LetzteKundenNrTextBox.Name = "LetzteKundenNrTextBox"
        Me.LetzteKundenNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ErsteLiefNrLabel.Location = New System.Drawing.Point(360, 309)
        Me.ErsteLiefNrLabel.AutoSize = True
        Me.ErsteLiefNrLabel.Text = "Erste Lieferantennr."
        '
        'ErsteLiefNrTextBox
        '
        Me.ErsteLiefNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "ErsteLiefNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ErsteLiefNrTextBox.Location = New System.Drawing.Point(495, 306)
        Me.ErsteLiefNrTextBox.Name = "ErsteLiefNrTextBox"
        Me.ErsteLiefNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LetzteLiefNrLabel.Location = New System.Drawing.Point(360, 335)
        Me.LetzteLiefNrLabel.AutoSize = True
        Me.LetzteLiefNrLabel.Text = "Letzte Lieferantennr."
        '
        'LetzteLiefNrTextBox
        '
        Me.LetzteLiefNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "LetzteLiefNr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LetzteLiefNrTextBox.Location = New System.Drawing.Point(495, 332)
        Me.LetzteLiefNrTextBox.Name = "LetzteLiefNrTextBox"
        Me.LetzteLiefNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BildpfadLabel.Location = New System.Drawing.Point(760, 13)
        Me.BildpfadLabel.AutoSize = True
        Me.BildpfadLabel.Text = "Bildpfad"
        '
        'BildpfadTextBox
        '
        Me.BildpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bildpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BildpfadTextBox.Location = New System.Drawing.Point(875, 10)
        Me.BildpfadTextBox.Name = "BildpfadTextBox"
        Me.BildpfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchBildPfad
        '
        Me.ButtonSuchBildPfad.Location = New System.Drawing.Point(1140, 9)
        Me.ButtonSuchBildPfad.Name = "ButtonSuchBildPfad"
        Me.ButtonSuchBildPfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchBildPfad.Text = "..."
        Me.FormularpfadLabel.Location = New System.Drawing.Point(760, 39)
        Me.FormularpfadLabel.AutoSize = True
        Me.FormularpfadLabel.Text = "Formularpfad"
        '
        'FormularpfadTextBox
        '
        Me.FormularpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Formularpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormularpfadTextBox.Location = New System.Drawing.Point(875, 36)
        Me.FormularpfadTextBox.Name = "FormularpfadTextBox"
        Me.FormularpfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchFormPfad
        '
        Me.ButtonSuchFormPfad.Location = New System.Drawing.Point(1140, 35)
        Me.ButtonSuchFormPfad.Name = "ButtonSuchFormPfad"
        Me.ButtonSuchFormPfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchFormPfad.Text = "..."
        Me.AuswertungpfadLabel.Location = New System.Drawing.Point(760, 65)
        Me.AuswertungpfadLabel.AutoSize = True
        Me.AuswertungpfadLabel.Text = "Auswertungspfad"
        '
        'AuswertungpfadTextBox
        '
        Me.AuswertungpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Auswertungpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AuswertungpfadTextBox.Location = New System.Drawing.Point(875, 62)
        Me.AuswertungpfadTextBox.Name = "AuswertungpfadTextBox"
        Me.AuswertungpfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchAuswertPfad
        '
        Me.ButtonSuchAuswertPfad.Location = New System.Drawing.Point(1140, 61)
        Me.ButtonSuchAuswertPfad.Name = "ButtonSuchAuswertPfad"
        Me.ButtonSuchAuswertPfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchAuswertPfad.Text = "..."
        Me.VorgangsArchivpfadLabel.Location = New System.Drawing.Point(760, 91)
        Me.VorgangsArchivpfadLabel.AutoSize = True
        Me.VorgangsArchivpfadLabel.Text = "Vorgangsarchiv"
        '
        'VorgangsArchivpfadTextBox
        '
        Me.VorgangsArchivpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "VorgangsArchivpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VorgangsArchivpfadTextBox.Location = New System.Drawing.Point(875, 88)
        Me.VorgangsArchivpfadTextBox.Name = "VorgangsArchivpfadTextBox"
        Me.VorgangsArchivpfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchVorgArchPfad
        '
        Me.ButtonSuchVorgArchPfad.Location = New System.Drawing.Point(1140, 87)
        Me.ButtonSuchVorgArchPfad.Name = "ButtonSuchVorgArchPfad"
        Me.ButtonSuchVorgArchPfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchVorgArchPfad.Text = "..."
        Me.DokumentenArchivpfadLabel.Location = New System.Drawing.Point(760, 117)
        Me.DokumentenArchivpfadLabel.AutoSize = True
        Me.DokumentenArchivpfadLabel.Text = "Dokumentenarchiv"
        '
        'DokumentenArchivpfadTextBox
        '
        Me.DokumentenArchivpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "DokumentenArchivpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DokumentenArchivpfadTextBox.Location = New System.Drawing.Point(875, 114)
        Me.DokumentenArchivpfadTextBox.Name = "DokumentenArchivpfadTextBox"
        Me.DokumentenArchivpfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchDokArchPfad
        '
        Me.ButtonSuchDokArchPfad.Location = New System.Drawing.Point(1140, 113)
        Me.ButtonSuchDokArchPfad.Name = "ButtonSuchDokArchPfad"
        Me.ButtonSuchDokArchPfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchDokArchPfad.Text = "..."
        Me.BackuppfadLabel.Location = New System.Drawing.Point(760, 143)
        Me.BackuppfadLabel.AutoSize = True
        Me.BackuppfadLabel.Text = "Backuppfad"
        '
        'BackuppfadTextBox
        '
        Me.BackuppfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Backuppfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BackuppfadTextBox.Location = New System.Drawing.Point(875, 140)
        Me.BackuppfadTextBox.Name = "BackuppfadTextBox"
        Me.BackuppfadTextBox.Size = New System.Drawing.Size(260, 20)
        '
        'ButtonSuchBackuppfad
        '
        Me.ButtonSuchBackuppfad.Location = New System.Drawing.Point(1140, 139)
        Me.ButtonSuchBackuppfad.Name = "ButtonSuchBackuppfad"
        Me.ButtonSuchBackuppfad.Size = New System.Drawing.Size(30, 23)
        Me.ButtonSuchBackuppfad.Text = "..."
        Me.LetztesBackupLabel.Location = New System.Drawing.Point(760, 169)
        Me.LetztesBackupLabel.AutoSize = True
        Me.LetztesBackupLabel.Text = "Letztes Backup"
        '
        'LetztesBackupDateTimePicker
        '
        Me.LetztesBackupDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FirmaBindingSource, "letztesBackup", True))
        Me.LetztesBackupDateTimePicker.Location = New System.Drawing.Point(875, 166)
        Me.LetztesBackupDateTimePicker.Name = "LetztesBackupDateTimePicker"
        Me.LetztesBackupDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.BackupErinnerungLabel.Location = New System.Drawing.Point(760, 195)
        Me.BackupErinnerungLabel.AutoSize = True
        Me.BackupErinnerungLabel.Text = "Erinnerung (Tage)"
        '
        'BackupErinnerungTextBox
        '
        Me.BackupErinnerungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "BackupErinnerung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BackupErinnerungTextBox.Location = New System.Drawing.Point(875, 192)
        Me.BackupErinnerungTextBox.Name = "BackupErinnerungTextBox"
        Me.BackupErinnerungTextBox.Size = New System.Drawing.Size(60, 20)
        Me.AnzahlBackupsLabel.Location = New System.Drawing.Point(760, 221)
        Me.AnzahlBackupsLabel.AutoSize = True
        Me.AnzahlBackupsLabel.Text = "Anzahl Backups"
        '
        'AnzahlBackupsTextBox
        '
        Me.AnzahlBackupsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "AnzahlBackups", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AnzahlBackupsTextBox.Location = New System.Drawing.Point(875, 218)
        Me.AnzahlBackupsTextBox.Name = "AnzahlBackupsTextBox"
        Me.AnzahlBackupsTextBox.Size = New System.Drawing.Size(60, 20)
        '
        'SpeichernButton
        '
        Me.SpeichernButton.Location = New System.Drawing.Point(875, 254)
        Me.SpeichernButton.Name = "SpeichernButton"
        Me.SpeichernButton.Size = New System.Drawing.Size(100, 23)
        Me.SpeichernButton.Text = "Speichern"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SFKundenNummerLabel)
        Me.GroupBox1.Controls.Add(Me.SFKundenNummerTextBox)
        Me.GroupBox1.Controls.Add(Me.SFKundeNameLabel)
        Me.GroupBox1.Controls.Add(Me.SFKundeNameTextBox)
        Me.GroupBox1.Controls.Add(Me.GrundmodulLabel)
        Me.GroupBox1.Controls.Add(Me.GrundmodulTextBox)
        Me.GroupBox1.Controls.Add(Me.AuswertungenLabel)
        Me.GroupBox1.Controls.Add(Me.AuswertungenTextBox)
        Me.GroupBox1.Controls.Add(Me.LieferantenLabel)
        Me.GroupBox1.Controls.Add(Me.LieferantenTextBox)
        Me.GroupBox1.Controls.Add(Me.OffenePostenLabel)
        Me.GroupBox1.Controls.Add(Me.OffenePostenTextBox)
        Me.GroupBox1.Controls.Add(Me.BestellwesenLabel)
        Me.GroupBox1.Controls.Add(Me.BestellwesenTextBox)
        Me.GroupBox1.Controls.Add(Me.LagerLabel)
        Me.GroupBox1.Controls.Add(Me.LagerTextBox)
        Me.GroupBox1.Controls.Add(Me.SnrLabel)
        Me.GroupBox1.Controls.Add(Me.SnrTextBox)
        Me.GroupBox1.Controls.Add(Me.NetzwerkLabel)
        Me.GroupBox1.Controls.Add(Me.NetzwerkTextBox)
        Me.GroupBox1.Controls.Add(Me.ZusatzclientLabel)
        Me.GroupBox1.Controls.Add(Me.ZusatzclientTextBox)
        Me.GroupBox1.Controls.Add(Me.KundenDataGridView)
        Me.GroupBox1.Controls.Add(Me.LizenzDataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 500)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1160, 220)
        Me.GroupBox1.Text = "Lizenz"
        Me.SFKundenNummerLabel.Location = New System.Drawing.Point(10, 21)
        Me.SFKundenNummerLabel.AutoSize = True
        Me.SFKundenNummerLabel.Text = "Kundennummer"
        '
        'SFKundenNummerTextBox
        '
        Me.SFKundenNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "SFKundenNummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SFKundenNummerTextBox.Location = New System.Drawing.Point(105, 18)
        Me.SFKundenNummerTextBox.Name = "SFKundenNummerTextBox"
        Me.SFKundenNummerTextBox.Size = New System.Drawing.Size(110, 20)
        Me.SFKundenNummerTextBox.ReadOnly = True
        Me.SFKundeNameLabel.Location = New System.Drawing.Point(10, 47)
        Me.SFKundeNameLabel.AutoSize = True
        Me.SFKundeNameLabel.Text = "Kunde"
        '
        'SFKundeNameTextBox
        '
        Me.SFKundeNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "SFKundeName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SFKundeNameTextBox.Location = New System.Drawing.Point(105, 44)
        Me.SFKundeNameTextBox.Name = "SFKundeNameTextBox"
        Me.SFKundeNameTextBox.Size = New System.Drawing.Size(110, 20)
        Me.SFKundeNameTextBox.ReadOnly = True
        Me.GrundmodulLabel.Location = New System.Drawing.Point(10, 73)
        Me.GrundmodulLabel.AutoSize = True
        Me.GrundmodulLabel.Text = "Grundmodul"
        '
        'GrundmodulTextBox
        '
        Me.GrundmodulTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Grundmodul", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GrundmodulTextBox.Location = New System.Drawing.Point(105, 70)
        Me.GrundmodulTextBox.Name = "GrundmodulTextBox"
        Me.GrundmodulTextBox.Size = New System.Drawing.Size(110, 20)
        Me.GrundmodulTextBox.ReadOnly = True
        Me.AuswertungenLabel.Location = New System.Drawing.Point(10, 99)
        Me.AuswertungenLabel.AutoSize = True
        Me.AuswertungenLabel.Text = "Auswertungen"
        '
        'AuswertungenTextBox
        '
        Me.AuswertungenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Auswertungen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AuswertungenTextBox.Location = New System.Drawing.Point(105, 96)
        Me.AuswertungenTextBox.Name = "AuswertungenTextBox"
        Me.AuswertungenTextBox.Size = New System.Drawing.Size(110, 20)
        Me.AuswertungenTextBox.ReadOnly = True
        Me.LieferantenLabel.Location = New System.Drawing.Point(10, 125)
        Me.LieferantenLabel.AutoSize = True
        Me.LieferantenLabel.Text = "Lieferanten"
        '
        'LieferantenTextBox
        '
        Me.LieferantenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Lieferanten", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LieferantenTextBox.Location = New System.Drawing.Point(105, 122)
        Me.LieferantenTextBox.Name = "LieferantenTextBox"
        Me.LieferantenTextBox.Size = New System.Drawing.Size(110, 20)
        Me.LieferantenTextBox.ReadOnly = True
        Me.OffenePostenLabel.Location = New System.Drawing.Point(10, 151)
        Me.OffenePostenLabel.AutoSize = True
        Me.OffenePostenLabel.Text = "Offene Posten"
        '
        'OffenePostenTextBox
        '
        Me.OffenePostenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "OffenePosten", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OffenePostenTextBox.Location = New System.Drawing.Point(105, 148)
        Me.OffenePostenTextBox.Name = "OffenePostenTextBox"
        Me.OffenePostenTextBox.Size = New System.Drawing.Size(110, 20)
        Me.OffenePostenTextBox.ReadOnly = True
        Me.BestellwesenLabel.Location = New System.Drawing.Point(225, 21)
        Me.BestellwesenLabel.AutoSize = True
        Me.BestellwesenLabel.Text = "Bestellwesen"
        '
        'BestellwesenTextBox
        '
        Me.BestellwesenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bestellwesen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BestellwesenTextBox.Location = New System.Drawing.Point(320, 18)
        Me.BestellwesenTextBox.Name = "BestellwesenTextBox"
        Me.BestellwesenTextBox.Size = New System.Drawing.Size(110, 20)
        Me.BestellwesenTextBox.ReadOnly = True
        Me.LagerLabel.Location = New System.Drawing.Point(225, 47)
        Me.LagerLabel.AutoSize = True
        Me.LagerLabel.Text = "Lager"
        '
        'LagerTextBox
        '
        Me.LagerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Lager", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LagerTextBox.Location = New System.Drawing.Point(320, 44)
        Me.LagerTextBox.Name = "LagerTextBox"
        Me.LagerTextBox.Size = New System.Drawing.Size(110, 20)
        Me.LagerTextBox.ReadOnly = True
        Me.SnrLabel.Location = New System.Drawing.Point(225, 73)
        Me.SnrLabel.AutoSize = True
        Me.SnrLabel.Text = "Seriennummer"
        '
        'SnrTextBox
        '
        Me.SnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Snr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SnrTextBox.Location = New System.Drawing.Point(320, 70)
        Me.SnrTextBox.Name = "SnrTextBox"
        Me.SnrTextBox.Size = New System.Drawing.Size(110, 20)
        Me.SnrTextBox.ReadOnly = True
        Me.NetzwerkLabel.Location = New System.Drawing.Point(225, 99)
        Me.NetzwerkLabel.AutoSize = True
        Me.NetzwerkLabel.Text = "Netzwerk"
        '
        'NetzwerkTextBox
        '
        Me.NetzwerkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Netzwerk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NetzwerkTextBox.Location = New System.Drawing.Point(320, 96)
        Me.NetzwerkTextBox.Name = "NetzwerkTextBox"
        Me.NetzwerkTextBox.Size = New System.Drawing.Size(110, 20)
        Me.NetzwerkTextBox.ReadOnly = True
        Me.ZusatzclientLabel.Location = New System.Drawing.Point(225, 125)
        Me.ZusatzclientLabel.AutoSize = True
        Me.ZusatzclientLabel.Text = "Zusatzclient"
        '
        'ZusatzclientTextBox
        '
        Me.ZusatzclientTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Zusatzclient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ZusatzclientTextBox.Location = New System.Drawing.Point(320, 122)
        Me.ZusatzclientTextBox.Name = "ZusatzclientTextBox"
        Me.ZusatzclientTextBox.Size = New System.Drawing.Size(110, 20)
        Me.ZusatzclientTextBox.ReadOnly = True
        '
        'KundenDataGridView
        '
        Me.KundenDataGridView.AutoGenerateColumns = False
        Me.KundenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KundenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.Firma, Me.SFKundenNummer, Me.GrundmodulLIZ, Me.AuswertungenLiz, Me.LieferantenLIZ, Me.OffenePostenLIZ, Me.BestellwesenLIZ, Me.LagerLIZ, Me.SnrLIZ, Me.NetzwerkLIZ, Me.ZusatzclientLIZ, Me.LizenzGesperrtLIZ})
        Me.KundenDataGridView.DataSource = Me.KundenBindingSource
        Me.KundenDataGridView.Location = New System.Drawing.Point(440, 18)
        Me.KundenDataGridView.Name = "KundenDataGridView"
        Me.KundenDataGridView.Size = New System.Drawing.Size(350, 190)
        Me.KundenDataGridView.AllowUserToAddRows = False
        Me.KundenDataGridView.AllowUserToDeleteRows = False
        Me.KundenDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'Firma
        '
        Me.Firma.DataPropertyName = "Firma"
        Me.Firma.HeaderText = "Firma"
        Me.Firma.Name = "Firma"
        '
        'SFKundenNummer
        '
        Me.SFKundenNummer.DataPropertyName = "SFKundenNummer"
        Me.SFKundenNummer.HeaderText = "Kundennummer"
        Me.SFKundenNummer.Name = "SFKundenNummer"
        '
        'GrundmodulLIZ
        '
        Me.GrundmodulLIZ.DataPropertyName = "Grundmodul"
        Me.GrundmodulLIZ.HeaderText = "Grundmodul"
        Me.GrundmodulLIZ.Name = "GrundmodulLIZ"
        '
        'AuswertungenLiz
        '
        Me.AuswertungenLiz.DataPropertyName = "Auswertungen"
        Me.AuswertungenLiz.HeaderText = "Auswertungen"
        Me.AuswertungenLiz.Name = "AuswertungenLiz"
        '
        'LieferantenLIZ
        '
        Me.LieferantenLIZ.DataPropertyName = "Lieferanten"
        Me.LieferantenLIZ.HeaderText = "Lieferanten"
        Me.LieferantenLIZ.Name = "LieferantenLIZ"
        '
        'OffenePostenLIZ
        '
        Me.OffenePostenLIZ.DataPropertyName = "OffenePosten"
        Me.OffenePostenLIZ.HeaderText = "OffenePosten"
        Me.OffenePostenLIZ.Name = "OffenePostenLIZ"
        '
        'BestellwesenLIZ
        '
        Me.BestellwesenLIZ.DataPropertyName = "Bestellwesen"
        Me.BestellwesenLIZ.HeaderText = "Bestellwesen"
        Me.BestellwesenLIZ.Name = "BestellwesenLIZ"
        '
        'LagerLIZ
        '
        Me.LagerLIZ.DataPropertyName = "Lager"
        Me.LagerLIZ.HeaderText = "Lager"
        Me.LagerLIZ.Name = "LagerLIZ"
        '
        'SnrLIZ
        '
        Me.SnrLIZ.DataPropertyName = "Snr"
        Me.SnrLIZ.HeaderText = "Snr"
        Me.SnrLIZ.Name = "SnrLIZ"
        '
        'NetzwerkLIZ
        '
        Me.NetzwerkLIZ.DataPropertyName = "Netzwerk"
        Me.NetzwerkLIZ.HeaderText = "Netzwerk"
        Me.NetzwerkLIZ.Name = "NetzwerkLIZ"
        '
        'ZusatzclientLIZ
        '
        Me.ZusatzclientLIZ.DataPropertyName = "Zusatzclient"
        Me.ZusatzclientLIZ.HeaderText = "Zusatzclient"
        Me.ZusatzclientLIZ.Name = "ZusatzclientLIZ"
        '
        'LizenzGesperrtLIZ
        '
        Me.LizenzGesperrtLIZ.DataPropertyName = "LizenzGesperrt"
        Me.LizenzGesperrtLIZ.HeaderText = "LizenzGesperrt"
        Me.LizenzGesperrtLIZ.Name = "LizenzGesperrtLIZ"
        '
        'LizenzDataGridView
        '
        Me.LizenzDataGridView.AutoGenerateColumns = False
        Me.LizenzDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LizenzDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.NaechsteLizPruefung, Me.LetzteGueltLiz, Me.DataGridViewTextBoxColumn41})
        Me.LizenzDataGridView.DataSource = Me.LizenzBindingSource
        Me.LizenzDataGridView.Location = New System.Drawing.Point(800, 18)
        Me.LizenzDataGridView.Name = "LizenzDataGridView"
        Me.LizenzDataGridView.Size = New System.Drawing.Size(350, 190)
        Me.LizenzDataGridView.AllowUserToAddRows = False
        Me.LizenzDataGridView.AllowUserToDeleteRows = False
        Me.LizenzDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn28.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "SFKundenNummer"
        Me.DataGridViewTextBoxColumn29.HeaderText = "SFKundenNummer"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Grundmodul"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Grundmodul"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Auswertungen"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Auswertungen"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Lieferanten"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Lieferanten"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "OffenePosten"
        Me.DataGridViewTextBoxColumn33.HeaderText = "OffenePosten"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Bestellwesen"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Bestellwesen"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Lager"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Lager"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Snr"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Snr"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Netzwerk"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Netzwerk"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Zusatzclient"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Zusatzclient"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "LizenzGesperrt"
        Me.DataGridViewTextBoxColumn39.HeaderText = "LizenzGesperrt"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "SFKundeName"
        Me.DataGridViewTextBoxColumn40.HeaderText = "SFKundeName"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'NaechsteLizPruefung
        '
        Me.NaechsteLizPruefung.DataPropertyName = "NaechsteLizPruefung"
        Me.NaechsteLizPruefung.HeaderText = "NaechsteLizPruefung"
        Me.NaechsteLizPruefung.Name = "NaechsteLizPruefung"
        '
        'LetzteGueltLiz
        '
        Me.LetzteGueltLiz.DataPropertyName = "LetzteGueltLiz"
        Me.LetzteGueltLiz.HeaderText = "LetzteGueltLiz"
        Me.LetzteGueltLiz.Name = "LetzteGueltLiz"
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Manipulation"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Manipulation"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.Label5.Location = New System.Drawing.Point(10, 13)
        Me.Label5.AutoSize = True
        Me.Label5.Text = "Steuersätze"
        '
        'DataGridView3
        '
        Me.DataGridView3.AutoGenerateColumns = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn2, Me.TextDataGridViewTextBoxColumn2, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridView3.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridView3.Location = New System.Drawing.Point(10, 30)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(360, 200)
        Me.DataGridView3.AllowUserToAddRows = False
        Me.NrDataGridViewTextBoxColumn2.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn2.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn2.Name = "NrDataGridViewTextBoxColumn2"
        Me.TextDataGridViewTextBoxColumn2.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn2.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn2.Name = "TextDataGridViewTextBoxColumn2"
        Me.StSatzDataGridViewTextBoxColumn.DataPropertyName = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.HeaderText = "Steuersatz"
        Me.StSatzDataGridViewTextBoxColumn.Name = "StSatzDataGridViewTextBoxColumn"
        '
        'STNeuButton
        '
        Me.STNeuButton.Location = New System.Drawing.Point(10, 235)
        Me.STNeuButton.Name = "STNeuButton"
        Me.STNeuButton.Size = New System.Drawing.Size(85, 23)
        Me.STNeuButton.Text = "Neu"
        '
        'STSpeichernButton
        '
        Me.STSpeichernButton.Location = New System.Drawing.Point(100, 235)
        Me.STSpeichernButton.Name = "STSpeichernButton"
        Me.STSpeichernButton.Size = New System.Drawing.Size(85, 23)
        Me.STSpeichernButton.Text = "Speichern"
        '
        'STLöschButton
        '
        Me.STLöschButton.Location = New System.Drawing.Point(190, 235)
        Me.STLöschButton.Name = "STLöschButton"
        Me.STLöschButton.Size = New System.Drawing.Size(85, 23)
        Me.STLöschButton.Text = "Löschen"
        '
        'STAbbruchButton
        '
        Me.STAbbruchButton.Location = New System.Drawing.Point(280, 235)
        Me.STAbbruchButton.Name = "STAbbruchButton"
        Me.STAbbruchButton.Size = New System.Drawing.Size(85, 23)
        Me.STAbbruchButton.Text = "Abbruch"
        Me.Label2.Location = New System.Drawing.Point(390, 13)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Zahlungsbedingungen"
        '
        'DataGridView5
        '
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn4, Me.TextDataGridViewTextBoxColumn4, Me.TgNettoDataGridViewTextBoxColumn, Me.TgSkto1DataGridViewTextBoxColumn, Me.ProzSkto1, Me.TgSkto2DataGridViewTextBoxColumn, Me.ProzSkto2, Me.FesterTagDataGridViewTextBoxColumn})
        Me.DataGridView5.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.DataGridView5.Location = New System.Drawing.Point(390, 30)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(780, 200)
        Me.DataGridView5.AllowUserToAddRows = False
        Me.NrDataGridViewTextBoxColumn4.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn4.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn4.Name = "NrDataGridViewTextBoxColumn4"
        Me.TextDataGridViewTextBoxColumn4.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn4.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn4.Name = "TextDataGridViewTextBoxColumn4"
        Me.TgNettoDataGridViewTextBoxColumn.DataPropertyName = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.HeaderText = "Tage netto"
        Me.TgNettoDataGridViewTextBoxColumn.Name = "TgNettoDataGridViewTextBoxColumn"
        Me.TgSkto1DataGridViewTextBoxColumn.DataPropertyName = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.HeaderText = "Tage Skonto 1"
        Me.TgSkto1DataGridViewTextBoxColumn.Name = "TgSkto1DataGridViewTextBoxColumn"
        '
        'ProzSkto1
        '
        Me.ProzSkto1.DataPropertyName = "ProzSkto1"
        Me.ProzSkto1.HeaderText = "% Skonto 1"
        Me.ProzSkto1.Name = "ProzSkto1"
        Me.TgSkto2DataGridViewTextBoxColumn.DataPropertyName = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.HeaderText = "Tage Skonto 2"
        Me.TgSkto2DataGridViewTextBoxColumn.Name = "TgSkto2DataGridViewTextBoxColumn"
        '
        'ProzSkto2
        '
        Me.ProzSkto2.DataPropertyName = "ProzSkto2"
        Me.ProzSkto2.HeaderText = "% Skonto 2"
        Me.ProzSkto2.Name = "ProzSkto2"
        Me.FesterTagDataGridViewTextBoxColumn.DataPropertyName = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.HeaderText = "Fester Tag"
        Me.FesterTagDataGridViewTextBoxColumn.Name = "FesterTagDataGridViewTextBoxColumn"
        '
        'ZBNeuButton
        '
        Me.ZBNeuButton.Location = New System.Drawing.Point(390, 235)
        Me.ZBNeuButton.Name = "ZBNeuButton"
        Me.ZBNeuButton.Size = New System.Drawing.Size(85, 23)
        Me.ZBNeuButton.Text = "Neu"
        '
        'ZBSpeichernButton
        '
        Me.ZBSpeichernButton.Location = New System.Drawing.Point(480, 235)
        Me.ZBSpeichernButton.Name = "ZBSpeichernButton"
        Me.ZBSpeichernButton.Size = New System.Drawing.Size(85, 23)
        Me.ZBSpeichernButton.Text = "Speichern"
        '
        'ZBLoeschButton
        '
        Me.ZBLoeschButton.Location = New System.Drawing.Point(570, 235)
        Me.ZBLoeschButton.Name = "ZBLoeschButton"
        Me.ZBLoeschButton.Size = New System.Drawing.Size(85, 23)
        Me.ZBLoeschButton.Text = "Löschen"
        '
        'ZBAbbrechButton
        '
        Me.ZBAbbrechButton.Location = New System.Drawing.Point(660, 235)
        Me.ZBAbbrechButton.Name = "ZBAbbrechButton"
        Me.ZBAbbrechButton.Size = New System.Drawing.Size(85, 23)
        Me.ZBAbbrechButton.Text = "Abbruch"
        Me.Label1.Location = New System.Drawing.Point(10, 283)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Mengeneinheiten"
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.MEinheitenBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(10, 300)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(360, 200)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        '
        'NeuMEButton
        '
        Me.NeuMEButton.Location = New System.Drawing.Point(10, 505)
        Me.NeuMEButton.Name = "NeuMEButton"
        Me.NeuMEButton.Size = New System.Drawing.Size(85, 23)
        Me.NeuMEButton.Text = "Neu"
        '
        'SpeichernMEButton
        '
        Me.SpeichernMEButton.Location = New System.Drawing.Point(100, 505)
        Me.SpeichernMEButton.Name = "SpeichernMEButton"
        Me.SpeichernMEButton.Size = New System.Drawing.Size(85, 23)
        Me.SpeichernMEButton.Text = "Speichern"
        '
        'LöschMEButton
        '
        Me.LöschMEButton.Location = New System.Drawing.Point(190, 505)
        Me.LöschMEButton.Name = "LöschMEButton"
        Me.LöschMEButton.Size = New System.Drawing.Size(85, 23)
        Me.LöschMEButton.Text = "Löschen"
        '
        'MEAbbruchButton
        '
        Me.MEAbbruchButton.Location = New System.Drawing.Point(280, 505)
        Me.MEAbbruchButton.Name = "MEAbbruchButton"
        Me.MEAbbruchButton.Size = New System.Drawing.Size(85, 23)
        Me.MEAbbruchButton.Text = "Abbruch"
        Me.Label3.Location = New System.Drawing.Point(390, 283)
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Sperrkennzeichen"
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn1, Me.TextDataGridViewTextBoxColumn1, Me.SperreDataGridViewCheckBoxColumn})
        Me.DataGridView2.DataSource = Me.SperrKZBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(390, 300)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(360, 200)
        Me.DataGridView2.AllowUserToAddRows = False
        Me.NrDataGridViewTextBoxColumn1.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn1.Name = "NrDataGridViewTextBoxColumn1"
        Me.TextDataGridViewTextBoxColumn1.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn1.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn1.Name = "TextDataGridViewTextBoxColumn1"
        Me.SperreDataGridViewCheckBoxColumn.DataPropertyName = "Sperre"
        Me.SperreDataGridViewCheckBoxColumn.HeaderText = "Sperre"
        Me.SperreDataGridViewCheckBoxColumn.Name = "SperreDataGridViewCheckBoxColumn"
        '
        'NeuSKZButton
        '
        Me.NeuSKZButton.Location = New System.Drawing.Point(390, 505)
        Me.NeuSKZButton.Name = "NeuSKZButton"
        Me.NeuSKZButton.Size = New System.Drawing.Size(85, 23)
        Me.NeuSKZButton.Text = "Neu"
        '
        'SpeichernSKZButton
        '
        Me.SpeichernSKZButton.Location = New System.Drawing.Point(480, 505)
        Me.SpeichernSKZButton.Name = "SpeichernSKZButton"
        Me.SpeichernSKZButton.Size = New System.Drawing.Size(85, 23)
        Me.SpeichernSKZButton.Text = "Speichern"
        '
        'LöschSKZButton
        '
        Me.LöschSKZButton.Location = New System.Drawing.Point(570, 505)
        Me.LöschSKZButton.Name = "LöschSKZButton"
        Me.LöschSKZButton.Size = New System.Drawing.Size(85, 23)
        Me.LöschSKZButton.Text = "Löschen"
        '
        'SKZAbbruchButton
        '
        Me.SKZAbbruchButton.Location = New System.Drawing.Point(660, 505)
        Me.SKZAbbruchButton.Name = "SKZAbbruchButton"
        Me.SKZAbbruchButton.Size = New System.Drawing.Size(85, 23)
        Me.SKZAbbruchButton.Text = "Abbruch"
        Me.Label4.Location = New System.Drawing.Point(770, 283)
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Zahlarten"
        '
        'ZahlartenDataGridView
        '
        Me.ZahlartenDataGridView.AutoGenerateColumns = False
        Me.ZahlartenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ZahlartenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn18})
        Me.ZahlartenDataGridView.DataSource = Me.ZahlartenBindingSource
        Me.ZahlartenDataGridView.Location = New System.Drawing.Point(770, 300)
        Me.ZahlartenDataGridView.Name = "ZahlartenDataGridView"
        Me.ZahlartenDataGridView.Size = New System.Drawing.Size(400, 200)
        Me.ZahlartenDataGridView.AllowUserToAddRows = False
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Zahlart"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Zahlart"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'ZANeuButton
        '
        Me.ZANeuButton.Location = New System.Drawing.Point(770, 505)
        Me.ZANeuButton.Name = "ZANeuButton"
        Me.ZANeuButton.Size = New System.Drawing.Size(85, 23)
        Me.ZANeuButton.Text = "Neu"
        '
        'ZASpeichernButton
        '
        Me.ZASpeichernButton.Location = New System.Drawing.Point(860, 505)
        Me.ZASpeichernButton.Name = "ZASpeichernButton"
        Me.ZASpeichernButton.Size = New System.Drawing.Size(85, 23)
        Me.ZASpeichernButton.Text = "Speichern"
        '
        'ButtonSortieren
        '
        Me.ButtonSortieren.Location = New System.Drawing.Point(10, 560)
        Me.ButtonSortieren.Name = "ButtonSortieren"
        Me.ButtonSortieren.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSortieren.Text = "Sortieren"
        '
        'DataGridView10
        '
        Me.DataGridView10.AutoGenerateColumns = False
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.NrDataGridViewTextBoxColumn8, Me.Kuerzel, Me.VornameDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.AdminDataGridViewCheckBoxColumn})
        Me.DataGridView10.DataSource = Me.BenutzerBindingSource
        Me.DataGridView10.Location = New System.Drawing.Point(10, 10)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.Size = New System.Drawing.Size(560, 300)
        Me.DataGridView10.AllowUserToAddRows = False
        Me.DataGridView10.AllowUserToDeleteRows = False
        Me.DataGridView10.ReadOnly = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.NrDataGridViewTextBoxColumn8.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn8.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn8.Name = "NrDataGridViewTextBoxColumn8"
        '
        'Kuerzel
        '
        Me.Kuerzel.DataPropertyName = "Kuerzel"
        Me.Kuerzel.HeaderText = "Kürzel"
        Me.Kuerzel.Name = "Kuerzel"
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.AdminDataGridViewCheckBoxColumn.DataPropertyName = "Admin"
        Me.AdminDataGridViewCheckBoxColumn.HeaderText = "Admin"
        Me.AdminDataGridViewCheckBoxColumn.Name = "AdminDataGridViewCheckBoxColumn"
        Me.UserNrLabel.Location = New System.Drawing.Point(600, 13)
        Me.UserNrLabel.AutoSize = True
        Me.UserNrLabel.Text = "Nr"
        '
        'UserNrTextBox
        '
        Me.UserNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Nr", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserNrTextBox.Location = New System.Drawing.Point(700, 10)
        Me.UserNrTextBox.Name = "UserNrTextBox"
        Me.UserNrTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UserNrTextBox.ReadOnly = True
        Me.UserKuerzelLabel.Location = New System.Drawing.Point(600, 39)
        Me.UserKuerzelLabel.AutoSize = True
        Me.UserKuerzelLabel.Text = "Kürzel"
        '
        'UserKuerzelTextBox
        '
        Me.UserKuerzelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Kuerzel", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserKuerzelTextBox.Location = New System.Drawing.Point(700, 36)
        Me.UserKuerzelTextBox.Name = "UserKuerzelTextBox"
        Me.UserKuerzelTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UserKuerzelTextBox.ReadOnly = True
        Me.UserVornameLabel.Location = New System.Drawing.Point(600, 65)
        Me.UserVornameLabel.AutoSize = True
        Me.UserVornameLabel.Text = "Vorname"
        '
        'UserVornameTextBox
        '
        Me.UserVornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Vorname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserVornameTextBox.Location = New System.Drawing.Point(700, 62)
        Me.UserVornameTextBox.Name = "UserVornameTextBox"
        Me.UserVornameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UserVornameTextBox.ReadOnly = True
        Me.UserNameLabel.Location = New System.Drawing.Point(600, 91)
        Me.UserNameLabel.AutoSize = True
        Me.UserNameLabel.Text = "Name"
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserNameTextBox.Location = New System.Drawing.Point(700, 88)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UserNameTextBox.ReadOnly = True
        Me.UserPasswortLabel.Location = New System.Drawing.Point(600, 117)
        Me.UserPasswortLabel.AutoSize = True
        Me.UserPasswortLabel.Text = "Passwort"
        '
        'UserPasswortTextBox
        '
        Me.UserPasswortTextBox.Location = New System.Drawing.Point(700, 114)
        Me.UserPasswortTextBox.Name = "UserPasswortTextBox"
        Me.UserPasswortTextBox.Size = New System.Drawing.Size(200, 20)
        Me.UserPasswortTextBox.ReadOnly = True
        Me.UserPasswortTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'UserAdminCheckBox
        '
        Me.UserAdminCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BenutzerBindingSource, "Admin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.UserAdminCheckBox.Location = New System.Drawing.Point(700, 140)
        Me.UserAdminCheckBox.Name = "UserAdminCheckBox"
        Me.UserAdminCheckBox.Size = New System.Drawing.Size(150, 20)
        Me.UserAdminCheckBox.Enabled = False
        Me.UserAdminCheckBox.Text = "Administrator"
        '
        'UserNeuButton
        '
        Me.UserNeuButton.Location = New System.Drawing.Point(600, 170)
        Me.UserNeuButton.Name = "UserNeuButton"
        Me.UserNeuButton.Size = New System.Drawing.Size(85, 23)
        Me.UserNeuButton.Text = "Neu"
        '
        'UserBearbButton
        '
        Me.UserBearbButton.Location = New System.Drawing.Point(690, 170)
        Me.UserBearbButton.Name = "UserBearbButton"
        Me.UserBearbButton.Size = New System.Drawing.Size(85, 23)
        Me.UserBearbButton.Text = "Bearbeiten"
        '
        'UserSpeichernButton
        '
        Me.UserSpeichernButton.Location = New System.Drawing.Point(780, 170)
        Me.UserSpeichernButton.Name = "UserSpeichernButton"
        Me.UserSpeichernButton.Size = New System.Drawing.Size(85, 23)
        Me.UserSpeichernButton.Text = "Speichern"
        '
        'UserLoeschButton
        '
        Me.UserLoeschButton.Location = New System.Drawing.Point(870, 170)
        Me.UserLoeschButton.Name = "UserLoeschButton"
        Me.UserLoeschButton.Size = New System.Drawing.Size(85, 23)
        Me.UserLoeschButton.Text = "Löschen"
        '
        'UserAbbrechButton
        '
        Me.UserAbbrechButton.Location = New System.Drawing.Point(960, 170)
        Me.UserAbbrechButton.Name = "UserAbbrechButton"
        Me.UserAbbrechButton.Size = New System.Drawing.Size(85, 23)
        Me.UserAbbrechButton.Text = "Abbruch"
        Me.Label7.Location = New System.Drawing.Point(10, 333)
        Me.Label7.AutoSize = True
        Me.Label7.Text = "Angemeldete Benutzer"
        '
        'ActiveUserDataGridView
        '
        Me.ActiveUserDataGridView.AutoGenerateColumns = False
        Me.ActiveUserDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ActiveUserDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.user, Me.DataGridViewTextBoxColumn27})
        Me.ActiveUserDataGridView.DataSource = Me.ActiveUserBindingSource
        Me.ActiveUserDataGridView.Location = New System.Drawing.Point(10, 350)
        Me.ActiveUserDataGridView.Name = "ActiveUserDataGridView"
        Me.ActiveUserDataGridView.Size = New System.Drawing.Size(560, 200)
        Me.ActiveUserDataGridView.AllowUserToAddRows = False
        Me.ActiveUserDataGridView.AllowUserToDeleteRows = False
        Me.ActiveUserDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn23.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'user
        '
        Me.user.DataPropertyName = "user"
        Me.user.HeaderText = "Benutzer"
        Me.user.Name = "user"
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "pc"
        Me.DataGridViewTextBoxColumn27.HeaderText = "PC"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTexte
        '
        Me.DataGridViewTexte.AutoGenerateColumns = False
        Me.DataGridViewTexte.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewTexte.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BezeichnungDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn3})
        Me.DataGridViewTexte.DataSource = Me.TextbausteineBindingSource
        Me.DataGridViewTexte.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewTexte.Name = "DataGridViewTexte"
        Me.DataGridViewTexte.Size = New System.Drawing.Size(400, 500)
        Me.DataGridViewTexte.AllowUserToAddRows = False
        Me.DataGridViewTexte.AllowUserToDeleteRows = False
        Me.DataGridViewTexte.ReadOnly = True
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn3.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn3.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn3.Name = "TextDataGridViewTextBoxColumn3"
        Me.BezeichnungLabel.Location = New System.Drawing.Point(430, 13)
        Me.BezeichnungLabel.AutoSize = True
        Me.BezeichnungLabel.Text = "Bezeichnung"
        '
        'BezeichnungTextBox
        '
        Me.BezeichnungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Bezeichnung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BezeichnungTextBox.Location = New System.Drawing.Point(530, 10)
        Me.BezeichnungTextBox.Name = "BezeichnungTextBox"
        Me.BezeichnungTextBox.Size = New System.Drawing.Size(300, 20)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Text", True))
        Me.RichTextBox1.Location = New System.Drawing.Point(430, 40)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(740, 300)
        Me.SchriftartLabel.Location = New System.Drawing.Point(430, 353)
        Me.SchriftartLabel.AutoSize = True
        Me.SchriftartLabel.Text = "Schriftart"
        '
        'SchriftartTextBox
        '
        Me.SchriftartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Schriftart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SchriftartTextBox.Location = New System.Drawing.Point(530, 350)
        Me.SchriftartTextBox.Name = "SchriftartTextBox"
        Me.SchriftartTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SchriftartTextBox.ReadOnly = True
        Me.SchriftgrösseLabel.Location = New System.Drawing.Point(430, 379)
        Me.SchriftgrösseLabel.AutoSize = True
        Me.SchriftgrösseLabel.Text = "Schriftgröße"
        '
        'SchriftgrösseTextBox
        '
        Me.SchriftgrösseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Schriftgrösse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SchriftgrösseTextBox.Location = New System.Drawing.Point(530, 376)
        Me.SchriftgrösseTextBox.Name = "SchriftgrösseTextBox"
        Me.SchriftgrösseTextBox.Size = New System.Drawing.Size(60, 20)
        Me.SchriftgrösseTextBox.ReadOnly = True
        Me.FarbeLabel.Location = New System.Drawing.Point(430, 405)
        Me.FarbeLabel.AutoSize = True
        Me.FarbeLabel.Text = "Farbe"
        '
        'FarbeTextBox
        '
        Me.FarbeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TextbausteineBindingSource, "Farbe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FarbeTextBox.Location = New System.Drawing.Point(530, 402)
        Me.FarbeTextBox.Name = "FarbeTextBox"
        Me.FarbeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FarbeTextBox.ReadOnly = True
        '
        'SchriftstilFettCheckBox
        '
        Me.SchriftstilFettCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TextbausteineBindingSource, "SchriftstilFett", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.SchriftstilFettCheckBox.Location = New System.Drawing.Point(530, 428)
        Me.SchriftstilFettCheckBox.Name = "SchriftstilFettCheckBox"
        Me.SchriftstilFettCheckBox.Size = New System.Drawing.Size(60, 20)
        Me.SchriftstilFettCheckBox.Text = "Fett"
        '
        'SchriftstilKursivCheckBox
        '
        Me.SchriftstilKursivCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TextbausteineBindingSource, "SchriftstilKursiv", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.SchriftstilKursivCheckBox.Location = New System.Drawing.Point(600, 428)
        Me.SchriftstilKursivCheckBox.Name = "SchriftstilKursivCheckBox"
        Me.SchriftstilKursivCheckBox.Size = New System.Drawing.Size(70, 20)
        Me.SchriftstilKursivCheckBox.Text = "Kursiv"
        '
        'UnterstrichenCheckBox
        '
        Me.UnterstrichenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.TextbausteineBindingSource, "Unterstrichen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.UnterstrichenCheckBox.Location = New System.Drawing.Point(680, 428)
        Me.UnterstrichenCheckBox.Name = "UnterstrichenCheckBox"
        Me.UnterstrichenCheckBox.Size = New System.Drawing.Size(110, 20)
        Me.UnterstrichenCheckBox.Text = "Unterstrichen"
        '
        'FontButton
        '
        Me.FontButton.Location = New System.Drawing.Point(840, 350)
        Me.FontButton.Name = "FontButton"
        Me.FontButton.Size = New System.Drawing.Size(85, 23)
        Me.FontButton.Text = "Schrift"
        '
        'FontColorButton
        '
        Me.FontColorButton.Location = New System.Drawing.Point(930, 350)
        Me.FontColorButton.Name = "FontColorButton"
        Me.FontColorButton.Size = New System.Drawing.Size(85, 23)
        Me.FontColorButton.Text = "Farbe"
        '
        'SchriftVorschauButton
        '
        Me.SchriftVorschauButton.Location = New System.Drawing.Point(1020, 350)
        Me.SchriftVorschauButton.Name = "SchriftVorschauButton"
        Me.SchriftVorschauButton.Size = New System.Drawing.Size(85, 23)
        Me.SchriftVorschauButton.Text = "Vorschau"
        '
        'TextNeuButton
        '
        Me.TextNeuButton.Location = New System.Drawing.Point(530, 470)
        Me.TextNeuButton.Name = "TextNeuButton"
        Me.TextNeuButton.Size = New System.Drawing.Size(85, 23)
        Me.TextNeuButton.Text = "Neu"
        '
        'TextSpeichernButton
        '
        Me.TextSpeichernButton.Location = New System.Drawing.Point(620, 470)
        Me.TextSpeichernButton.Name = "TextSpeichernButton"
        Me.TextSpeichernButton.Size = New System.Drawing.Size(85, 23)
        Me.TextSpeichernButton.Text = "Speichern"
        '
        'TextLöschButton
        '
        Me.TextLöschButton.Location = New System.Drawing.Point(710, 470)
        Me.TextLöschButton.Name = "TextLöschButton"
        Me.TextLöschButton.Size = New System.Drawing.Size(85, 23)
        Me.TextLöschButton.Text = "Löschen"
        '
        'BankenDataGridView
        '
        Me.BankenDataGridView.AutoGenerateColumns = False
        Me.BankenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BankenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.BankenDataGridView.DataSource = Me.BankenBindingSource
        Me.BankenDataGridView.Location = New System.Drawing.Point(10, 10)
        Me.BankenDataGridView.Name = "BankenDataGridView"
        Me.BankenDataGridView.Size = New System.Drawing.Size(1160, 250)
        Me.BankenDataGridView.AllowUserToAddRows = False
        Me.BankenDataGridView.AllowUserToDeleteRows = False
        Me.BankenDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nummer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nummer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name 1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name 2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Straße"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Telefon 1"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Telefon 2"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "E-Mail"
        Me.DataGridViewTextBoxColumn12.HeaderText = "E-Mail"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BIC"
        Me.DataGridViewTextBoxColumn13.HeaderText = "BIC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "IBAN"
        Me.DataGridViewTextBoxColumn14.HeaderText = "IBAN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Typ"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Typ"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.NummerLabel.Location = New System.Drawing.Point(10, 283)
        Me.NummerLabel.AutoSize = True
        Me.NummerLabel.Text = "Nummer"
        '
        'NummerTextBox
        '
        Me.NummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Nummer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NummerTextBox.Location = New System.Drawing.Point(110, 280)
        Me.NummerTextBox.Name = "NummerTextBox"
        Me.NummerTextBox.Size = New System.Drawing.Size(250, 20)
        Me.OberbegriffLabel1.Location = New System.Drawing.Point(10, 309)
        Me.OberbegriffLabel1.AutoSize = True
        Me.OberbegriffLabel1.Text = "Oberbegriff"
        '
        'OberbegriffTextBox1
        '
        Me.OberbegriffTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Oberbegriff", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OberbegriffTextBox1.Location = New System.Drawing.Point(110, 306)
        Me.OberbegriffTextBox1.Name = "OberbegriffTextBox1"
        Me.OberbegriffTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.Name1Label.Location = New System.Drawing.Point(10, 335)
        Me.Name1Label.AutoSize = True
        Me.Name1Label.Text = "Name 1"
        '
        'Name1TextBox
        '
        Me.Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Name1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Name1TextBox.Location = New System.Drawing.Point(110, 332)
        Me.Name1TextBox.Name = "Name1TextBox"
        Me.Name1TextBox.Size = New System.Drawing.Size(250, 20)
        Me.Name2Label.Location = New System.Drawing.Point(10, 361)
        Me.Name2Label.AutoSize = True
        Me.Name2Label.Text = "Name 2"
        '
        'Name2TextBox
        '
        Me.Name2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Name2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Name2TextBox.Location = New System.Drawing.Point(110, 358)
        Me.Name2TextBox.Name = "Name2TextBox"
        Me.Name2TextBox.Size = New System.Drawing.Size(250, 20)
        Me.StrasseLabel1.Location = New System.Drawing.Point(10, 387)
        Me.StrasseLabel1.AutoSize = True
        Me.StrasseLabel1.Text = "Straße"
        '
        'StrasseTextBox1
        '
        Me.StrasseTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Strasse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.StrasseTextBox1.Location = New System.Drawing.Point(110, 384)
        Me.StrasseTextBox1.Name = "StrasseTextBox1"
        Me.StrasseTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.PLZLabel1.Location = New System.Drawing.Point(10, 413)
        Me.PLZLabel1.AutoSize = True
        Me.PLZLabel1.Text = "PLZ"
        '
        'PLZTextBox1
        '
        Me.PLZTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "PLZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PLZTextBox1.Location = New System.Drawing.Point(110, 410)
        Me.PLZTextBox1.Name = "PLZTextBox1"
        Me.PLZTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.OrtLabel1.Location = New System.Drawing.Point(10, 439)
        Me.OrtLabel1.AutoSize = True
        Me.OrtLabel1.Text = "Ort"
        '
        'OrtTextBox1
        '
        Me.OrtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Ort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.OrtTextBox1.Location = New System.Drawing.Point(110, 436)
        Me.OrtTextBox1.Name = "OrtTextBox1"
        Me.OrtTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.Tel1Label.Location = New System.Drawing.Point(410, 283)
        Me.Tel1Label.AutoSize = True
        Me.Tel1Label.Text = "Telefon 1"
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Tel1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tel1TextBox.Location = New System.Drawing.Point(510, 280)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.Size = New System.Drawing.Size(250, 20)
        Me.Tel2Label.Location = New System.Drawing.Point(410, 309)
        Me.Tel2Label.AutoSize = True
        Me.Tel2Label.Text = "Telefon 2"
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Tel2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Tel2TextBox.Location = New System.Drawing.Point(510, 306)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.Size = New System.Drawing.Size(250, 20)
        Me.FaxLabel1.Location = New System.Drawing.Point(410, 335)
        Me.FaxLabel1.AutoSize = True
        Me.FaxLabel1.Text = "Fax"
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FaxTextBox1.Location = New System.Drawing.Point(510, 332)
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(250, 20)
        Me.E_MailLabel.Location = New System.Drawing.Point(410, 361)
        Me.E_MailLabel.AutoSize = True
        Me.E_MailLabel.Text = "E-Mail"
        '
        'E_MailTextBox
        '
        Me.E_MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "E-Mail", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E_MailTextBox.Location = New System.Drawing.Point(510, 358)
        Me.E_MailTextBox.Name = "E_MailTextBox"
        Me.E_MailTextBox.Size = New System.Drawing.Size(250, 20)
        Me.BICLabel.Location = New System.Drawing.Point(410, 387)
        Me.BICLabel.AutoSize = True
        Me.BICLabel.Text = "BIC"
        '
        'BICTextBox
        '
        Me.BICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "BIC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BICTextBox.Location = New System.Drawing.Point(510, 384)
        Me.BICTextBox.Name = "BICTextBox"
        Me.BICTextBox.Size = New System.Drawing.Size(250, 20)
        Me.IBANLabel.Location = New System.Drawing.Point(410, 413)
        Me.IBANLabel.AutoSize = True
        Me.IBANLabel.Text = "IBAN"
        '
        'IBANTextBox
        '
        Me.IBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "IBAN", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IBANTextBox.Location = New System.Drawing.Point(510, 410)
        Me.IBANTextBox.Name = "IBANTextBox"
        Me.IBANTextBox.Size = New System.Drawing.Size(250, 20)
        Me.TypLabel.Location = New System.Drawing.Point(410, 439)
        Me.TypLabel.AutoSize = True
        Me.TypLabel.Text = "Typ"
        '
        'TypTextBox
        '
        Me.TypTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BankenBindingSource, "Typ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TypTextBox.Location = New System.Drawing.Point(510, 436)
        Me.TypTextBox.Name = "TypTextBox"
        Me.TypTextBox.Size = New System.Drawing.Size(250, 20)
        '
        'ButtonNeu
        '
        Me.ButtonNeu.Location = New System.Drawing.Point(110, 470)
        Me.ButtonNeu.Name = "ButtonNeu"
        Me.ButtonNeu.Size = New System.Drawing.Size(85, 23)
        Me.ButtonNeu.Text = "Neu"
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(200, 470)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(85, 23)
        Me.ButtonSpeichern.Text = "Speichern"
        '
        'ButtonLöschen
        '
        Me.ButtonLöschen.Location = New System.Drawing.Point(290, 470)
        Me.ButtonLöschen.Name = "ButtonLöschen"
        Me.ButtonLöschen.Size = New System.Drawing.Size(85, 23)
        Me.ButtonLöschen.Text = "Löschen"
        '
        'LinksDataGridView
        '
        Me.LinksDataGridView.AutoGenerateColumns = False
        Me.LinksDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LinksDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.LinksDataGridView.DataSource = Me.LinksBindingSource
        Me.LinksDataGridView.Location = New System.Drawing.Point(10, 10)
        Me.LinksDataGridView.Name = "LinksDataGridView"
        Me.LinksDataGridView.Size = New System.Drawing.Size(600, 300)
        Me.LinksDataGridView.AllowUserToAddRows = False
        Me.LinksDataGridView.AllowUserToDeleteRows = False
        Me.LinksDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Link"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Link"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.NameLabel.Location = New System.Drawing.Point(10, 333)
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Text = "Name"
        '
        'NameTextBox
        '
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LinksBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NameTextBox.Location = New System.Drawing.Point(110, 330)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(300, 20)
        Me.LinkLabel.Location = New System.Drawing.Point(10, 359)
        Me.LinkLabel.AutoSize = True
        Me.LinkLabel.Text = "Link"
        '
        'LinkTextBox
        '
        Me.LinkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LinksBindingSource, "Link", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkTextBox.Location = New System.Drawing.Point(110, 356)
        Me.LinkTextBox.Name = "LinkTextBox"
        Me.LinkTextBox.Size = New System.Drawing.Size(480, 20)
        '
        'ButtonLinkNeu
        '
        Me.ButtonLinkNeu.Location = New System.Drawing.Point(110, 390)
        Me.ButtonLinkNeu.Name = "ButtonLinkNeu"
        Me.ButtonLinkNeu.Size = New System.Drawing.Size(85, 23)
        Me.ButtonLinkNeu.Text = "Neu"
        '
        'ButtonLinkSpeichern
        '
        Me.ButtonLinkSpeichern.Location = New System.Drawing.Point(200, 390)
        Me.ButtonLinkSpeichern.Name = "ButtonLinkSpeichern"
        Me.ButtonLinkSpeichern.Size = New System.Drawing.Size(85, 23)
        Me.ButtonLinkSpeichern.Text = "Speichern"
        '
        'ButtonLinkLöschen
        '
        Me.ButtonLinkLöschen.Location = New System.Drawing.Point(290, 390)
        Me.ButtonLinkLöschen.Name = "ButtonLinkLöschen"
        Me.ButtonLinkLöschen.Size = New System.Drawing.Size(85, 23)
        Me.ButtonLinkLöschen.Text = "Löschen"
        '
        'GroupBoxMail
        '
        Me.GroupBoxMail.Controls.Add(Me.IDLabel)
        Me.GroupBoxMail.Controls.Add(Me.IDTextBox)
        Me.GroupBoxMail.Controls.Add(Me.MailProviderLabel)
        Me.GroupBoxMail.Controls.Add(Me.MailProviderTextBox)
        Me.GroupBoxMail.Controls.Add(Me.VersandadresseLabel)
        Me.GroupBoxMail.Controls.Add(Me.VersandadresseTextBox)
        Me.GroupBoxMail.Controls.Add(Me.SMTP_Server_AdresseLabel)
        Me.GroupBoxMail.Controls.Add(Me.SMTP_Server_AdresseTextBox)
        Me.GroupBoxMail.Controls.Add(Me.PortLabel)
        Me.GroupBoxMail.Controls.Add(Me.PortTextBox)
        Me.GroupBoxMail.Controls.Add(Me.E_MailBenutzerLabel)
        Me.GroupBoxMail.Controls.Add(Me.E_MailBenutzerTextBox)
        Me.GroupBoxMail.Controls.Add(Me.E_MailPasswortLabel)
        Me.GroupBoxMail.Controls.Add(Me.E_MailPasswortTextBox)
        Me.GroupBoxMail.Controls.Add(Me.SSLCheckBox)
        Me.GroupBoxMail.Controls.Add(Me.SignaturLabel)
        Me.GroupBoxMail.Controls.Add(Me.SignaturTextBox)
        Me.GroupBoxMail.Controls.Add(Me.ButtonSpeichernMail)
        Me.GroupBoxMail.Location = New System.Drawing.Point(10, 10)
        Me.GroupBoxMail.Name = "GroupBoxMail"
        Me.GroupBoxMail.Size = New System.Drawing.Size(560, 420)
        Me.GroupBoxMail.Text = "Mailkonto"
        Me.IDLabel.Location = New System.Drawing.Point(10, 23)
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Text = "ID"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "ID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.IDTextBox.Location = New System.Drawing.Point(130, 20)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(300, 20)
        Me.IDTextBox.ReadOnly = True
        Me.MailProviderLabel.Location = New System.Drawing.Point(10, 49)
        Me.MailProviderLabel.AutoSize = True
        Me.MailProviderLabel.Text = "Mailprovider"
        '
        'MailProviderTextBox
        '
        Me.MailProviderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "MailProvider", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MailProviderTextBox.Location = New System.Drawing.Point(130, 46)
        Me.MailProviderTextBox.Name = "MailProviderTextBox"
        Me.MailProviderTextBox.Size = New System.Drawing.Size(300, 20)
        Me.VersandadresseLabel.Location = New System.Drawing.Point(10, 75)
        Me.VersandadresseLabel.AutoSize = True
        Me.VersandadresseLabel.Text = "Versandadresse"
        '
        'VersandadresseTextBox
        '
        Me.VersandadresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Versandadresse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VersandadresseTextBox.Location = New System.Drawing.Point(130, 72)
        Me.VersandadresseTextBox.Name = "VersandadresseTextBox"
        Me.VersandadresseTextBox.Size = New System.Drawing.Size(300, 20)
        Me.SMTP_Server_AdresseLabel.Location = New System.Drawing.Point(10, 101)
        Me.SMTP_Server_AdresseLabel.AutoSize = True
        Me.SMTP_Server_AdresseLabel.Text = "SMTP-Server"
        '
        'SMTP_Server_AdresseTextBox
        '
        Me.SMTP_Server_AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "SMTP- Server-Adresse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SMTP_Server_AdresseTextBox.Location = New System.Drawing.Point(130, 98)
        Me.SMTP_Server_AdresseTextBox.Name = "SMTP_Server_AdresseTextBox"
        Me.SMTP_Server_AdresseTextBox.Size = New System.Drawing.Size(300, 20)
        Me.PortLabel.Location = New System.Drawing.Point(10, 127)
        Me.PortLabel.AutoSize = True
        Me.PortLabel.Text = "Port"
        '
        'PortTextBox
        '
        Me.PortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PortTextBox.Location = New System.Drawing.Point(130, 124)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(300, 20)
        Me.E_MailBenutzerLabel.Location = New System.Drawing.Point(10, 153)
        Me.E_MailBenutzerLabel.AutoSize = True
        Me.E_MailBenutzerLabel.Text = "Benutzer"
        '
        'E_MailBenutzerTextBox
        '
        Me.E_MailBenutzerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "E-MailBenutzer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E_MailBenutzerTextBox.Location = New System.Drawing.Point(130, 150)
        Me.E_MailBenutzerTextBox.Name = "E_MailBenutzerTextBox"
        Me.E_MailBenutzerTextBox.Size = New System.Drawing.Size(300, 20)
        Me.E_MailPasswortLabel.Location = New System.Drawing.Point(10, 179)
        Me.E_MailPasswortLabel.AutoSize = True
        Me.E_MailPasswortLabel.Text = "Passwort"
        '
        'E_MailPasswortTextBox
        '
        Me.E_MailPasswortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "E-MailPasswort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.E_MailPasswortTextBox.Location = New System.Drawing.Point(130, 176)
        Me.E_MailPasswortTextBox.Name = "E_MailPasswortTextBox"
        Me.E_MailPasswortTextBox.Size = New System.Drawing.Size(300, 20)
        Me.E_MailPasswortTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'SSLCheckBox
        '
        Me.SSLCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MailBindingSource, "SSL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        Me.SSLCheckBox.Location = New System.Drawing.Point(130, 202)
        Me.SSLCheckBox.Name = "SSLCheckBox"
        Me.SSLCheckBox.Size = New System.Drawing.Size(150, 20)
        Me.SSLCheckBox.Text = "SSL"
        Me.SignaturLabel.Location = New System.Drawing.Point(10, 231)
        Me.SignaturLabel.AutoSize = True
        Me.SignaturLabel.Text = "Signatur"
        '
        'SignaturTextBox
        '
        Me.SignaturTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Signatur", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SignaturTextBox.Location = New System.Drawing.Point(130, 228)
        Me.SignaturTextBox.Name = "SignaturTextBox"
        Me.SignaturTextBox.Size = New System.Drawing.Size(400, 120)
        Me.SignaturTextBox.Multiline = True
        '
        'ButtonSpeichernMail
        '
        Me.ButtonSpeichernMail.Location = New System.Drawing.Point(130, 358)
        Me.ButtonSpeichernMail.Name = "ButtonSpeichernMail"
        Me.ButtonSpeichernMail.Size = New System.Drawing.Size(100, 23)
        Me.ButtonSpeichernMail.Text = "Speichern"
        '
        'SMTPServerDataGridView
        '
        Me.SMTPServerDataGridView.AutoGenerateColumns = False
        Me.SMTPServerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SMTPServerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.SMTPServer, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        Me.SMTPServerDataGridView.DataSource = Me.SMTPServerBindingSource
        Me.SMTPServerDataGridView.Location = New System.Drawing.Point(600, 10)
        Me.SMTPServerDataGridView.Name = "SMTPServerDataGridView"
        Me.SMTPServerDataGridView.Size = New System.Drawing.Size(570, 300)
        Me.SMTPServerDataGridView.AllowUserToAddRows = False
        Me.SMTPServerDataGridView.AllowUserToDeleteRows = False
        Me.SMTPServerDataGridView.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "MailProvider"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Mailprovider"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'SMTPServer
        '
        Me.SMTPServer.DataPropertyName = "SMTPServer"
        Me.SMTPServer.HeaderText = "SMTP-Server"
        Me.SMTPServer.Name = "SMTPServer"
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Port"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "SSL"
        Me.DataGridViewTextBoxColumn22.HeaderText = "SSL"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'Stammdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.Tabcontrol1)
        Me.Controls.Add(Me.EndeButton)
        Me.Name = "Stammdaten"
        Me.Text = "Stammdaten"
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SperrKZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbausteineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMTPServerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizenzBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LizenzDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlartenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveUserDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewTexte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SMTPServerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tabcontrol1.ResumeLayout(False)
        Me.Tabcontrol1.PerformLayout()
        Me.Firmenstamm.ResumeLayout(False)
        Me.Firmenstamm.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Einheiten.ResumeLayout(False)
        Me.Einheiten.PerformLayout()
        Me.Benutzer.ResumeLayout(False)
        Me.Benutzer.PerformLayout()
        Me.Textbausteine.ResumeLayout(False)
        Me.Textbausteine.PerformLayout()
        Me.Banken.ResumeLayout(False)
        Me.Banken.PerformLayout()
        Me.WebLinks.ResumeLayout(False)
        Me.WebLinks.PerformLayout()
        Me.Maileinstellungen.ResumeLayout(False)
        Me.Maileinstellungen.PerformLayout()
        Me.GroupBoxMail.ResumeLayout(False)
        Me.GroupBoxMail.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MandantLabel As System.Windows.Forms.Label
    Friend WithEvents OberbegriffLabel As System.Windows.Forms.Label
    Friend WithEvents Bezeichnung1Label As System.Windows.Forms.Label
    Friend WithEvents Bezeichnung2Label As System.Windows.Forms.Label
    Friend WithEvents StrasseLabel As System.Windows.Forms.Label
    Friend WithEvents LKZLabel As System.Windows.Forms.Label
    Friend WithEvents PLZLabel As System.Windows.Forms.Label
    Friend WithEvents OrtLabel As System.Windows.Forms.Label
    Friend WithEvents Telefon1Label As System.Windows.Forms.Label
    Friend WithEvents Telefon2Label As System.Windows.Forms.Label
    Friend WithEvents FaxLabel As System.Windows.Forms.Label
    Friend WithEvents MailLabel As System.Windows.Forms.Label
    Friend WithEvents WebLabel As System.Windows.Forms.Label
    Friend WithEvents UstIDLabel As System.Windows.Forms.Label
    Friend WithEvents WährungLabel As System.Windows.Forms.Label
    Friend WithEvents BemerkungenLabel As System.Windows.Forms.Label
    Friend WithEvents SteuersatzNrLabel As System.Windows.Forms.Label
    Friend WithEvents StandardZBNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteRNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteAngNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteAufNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteLSNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteGSNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteARRNrLabel As System.Windows.Forms.Label
    Friend WithEvents NächsteArtNummerLabel As System.Windows.Forms.Label
    Friend WithEvents ErsteKundenNrLabel As System.Windows.Forms.Label
    Friend WithEvents LetzteKundenNrLabel As System.Windows.Forms.Label
    Friend WithEvents ErsteLiefNrLabel As System.Windows.Forms.Label
    Friend WithEvents LetzteLiefNrLabel As System.Windows.Forms.Label
    Friend WithEvents BildpfadLabel As System.Windows.Forms.Label
    Friend WithEvents FormularpfadLabel As System.Windows.Forms.Label
    Friend WithEvents AuswertungpfadLabel As System.Windows.Forms.Label
    Friend WithEvents VorgangsArchivpfadLabel As System.Windows.Forms.Label
    Friend WithEvents DokumentenArchivpfadLabel As System.Windows.Forms.Label
    Friend WithEvents BackuppfadLabel As System.Windows.Forms.Label
    Friend WithEvents LetztesBackupLabel As System.Windows.Forms.Label
    Friend WithEvents BackupErinnerungLabel As System.Windows.Forms.Label
    Friend WithEvents AnzahlBackupsLabel As System.Windows.Forms.Label
    Friend WithEvents SFKundenNummerLabel As System.Windows.Forms.Label
    Friend WithEvents SFKundeNameLabel As System.Windows.Forms.Label
    Friend WithEvents GrundmodulLabel As System.Windows.Forms.Label
    Friend WithEvents AuswertungenLabel As System.Windows.Forms.Label
    Friend WithEvents LieferantenLabel As System.Windows.Forms.Label
    Friend WithEvents OffenePostenLabel As System.Windows.Forms.Label
    Friend WithEvents BestellwesenLabel As System.Windows.Forms.Label
    Friend WithEvents LagerLabel As System.Windows.Forms.Label
    Friend WithEvents SnrLabel As System.Windows.Forms.Label
    Friend WithEvents NetzwerkLabel As System.Windows.Forms.Label
    Friend WithEvents ZusatzclientLabel As System.Windows.Forms.Label
    Friend WithEvents UserNrLabel As System.Windows.Forms.Label
    Friend WithEvents UserKuerzelLabel As System.Windows.Forms.Label
    Friend WithEvents UserVornameLabel As System.Windows.Forms.Label
    Friend WithEvents UserNameLabel As System.Windows.Forms.Label
    Friend WithEvents UserPasswortLabel As System.Windows.Forms.Label
    Friend WithEvents BezeichnungLabel As System.Windows.Forms.Label
    Friend WithEvents SchriftartLabel As System.Windows.Forms.Label
    Friend WithEvents SchriftgrösseLabel As System.Windows.Forms.Label
    Friend WithEvents FarbeLabel As System.Windows.Forms.Label
    Friend WithEvents NummerLabel As System.Windows.Forms.Label
    Friend WithEvents OberbegriffLabel1 As System.Windows.Forms.Label
    Friend WithEvents Name1Label As System.Windows.Forms.Label
    Friend WithEvents Name2Label As System.Windows.Forms.Label
    Friend WithEvents StrasseLabel1 As System.Windows.Forms.Label
    Friend WithEvents PLZLabel1 As System.Windows.Forms.Label
    Friend WithEvents OrtLabel1 As System.Windows.Forms.Label
    Friend WithEvents Tel1Label As System.Windows.Forms.Label
    Friend WithEvents Tel2Label As System.Windows.Forms.Label
    Friend WithEvents FaxLabel1 As System.Windows.Forms.Label
    Friend WithEvents E_MailLabel As System.Windows.Forms.Label
    Friend WithEvents BICLabel As System.Windows.Forms.Label
    Friend WithEvents IBANLabel As System.Windows.Forms.Label
    Friend WithEvents TypLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents LinkLabel As System.Windows.Forms.Label
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents MailProviderLabel As System.Windows.Forms.Label
    Friend WithEvents VersandadresseLabel As System.Windows.Forms.Label
    Friend WithEvents SMTP_Server_AdresseLabel As System.Windows.Forms.Label
    Friend WithEvents PortLabel As System.Windows.Forms.Label
    Friend WithEvents E_MailBenutzerLabel As System.Windows.Forms.Label
    Friend WithEvents E_MailPasswortLabel As System.Windows.Forms.Label
    Friend WithEvents SignaturLabel As System.Windows.Forms.Label
End Class
