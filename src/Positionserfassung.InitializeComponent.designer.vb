Partial Class Positionserfassung
    Inherits System.Windows.Forms.Form
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DesignerSettings1 As FastReport.Design.DesignerSettings = New FastReport.Design.DesignerSettings()
        Dim PreviewSettings1 As FastReport.PreviewSettings = New FastReport.PreviewSettings()
        Me.SFDataDataSet = New SimpleFakt.SFDataDataSet()
        Me.KundenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KundenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.KNrTextBox = New System.Windows.Forms.TextBox()
        Me.KdeSuchButton = New System.Windows.Forms.Button()
        Me.DataGridViewKde = New System.Windows.Forms.DataGridView()
        Me.SuchBoxKunde = New System.Windows.Forms.GroupBox()
        Me.Fragment1TextBox = New System.Windows.Forms.TextBox()
        Me.BruttoKalkStammCheckBox = New System.Windows.Forms.CheckBox()
        Me.SteuersatzNrStammTextBox = New System.Windows.Forms.TextBox()
        Me.ZBNrStammTextBox = New System.Windows.Forms.TextBox()
        Me.RabattStammTextBox = New System.Windows.Forms.TextBox()
        Me.VorgPosTempTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgPosTempTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VorgaengeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VorgaengeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgaengeTableAdapter()
        Me.BruttoKalkCheckBox = New System.Windows.Forms.CheckBox()
        Me.RabattTextBox = New System.Windows.Forms.TextBox()
        Me.ZBNrTextBox = New System.Windows.Forms.TextBox()
        Me.SteuerSatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.VorgangsartTextBox = New System.Windows.Forms.TextBox()
        Me.VorgangsnummerTextBox = New System.Windows.Forms.TextBox()
        Me.VorgangsDatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GedrucktCheckBox = New System.Windows.Forms.CheckBox()
        Me.DruckDatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EinstellungenBox = New System.Windows.Forms.GroupBox()
        Me.FirmaTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter()
        Me.OrtTextBox = New System.Windows.Forms.TextBox()
        Me.PLZTextBox = New System.Windows.Forms.TextBox()
        Me.StrasseTextBox = New System.Windows.Forms.TextBox()
        Me.Name2TextBox = New System.Windows.Forms.TextBox()
        Me.Name1TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ZBSuchButton = New System.Windows.Forms.Button()
        Me.STSuchButton = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StSatzTextBox = New System.Windows.Forms.TextBox()
        Me.SteuerTextBox = New System.Windows.Forms.TextBox()
        Me.ZBTextBox = New System.Windows.Forms.TextBox()
        Me.ZahlungsbedingungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ZahlungsbedingungenTableAdapter()
        Me.SteuerSaetzeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.SteuerSaetzeTableAdapter()
        Me.FaxTextBox = New System.Windows.Forms.TextBox()
        Me.FunkTextBox = New System.Windows.Forms.TextBox()
        Me.Tel2TextBox = New System.Windows.Forms.TextBox()
        Me.Tel1TextBox = New System.Windows.Forms.TextBox()
        Me.OberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.DataGridViewZB = New System.Windows.Forms.DataGridView()
        Me.DataGridViewStSatz = New System.Windows.Forms.DataGridView()
        Me.ZahlungsbedingungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSaetzeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FesterTagDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgPosTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosNummerTextBox = New System.Windows.Forms.TextBox()
        Me.DFOberbegriffTextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung1TextBox = New System.Windows.Forms.TextBox()
        Me.Bezeichnung2TextBox = New System.Windows.Forms.TextBox()
        Me.LangtextTextBox = New System.Windows.Forms.TextBox()
        Me.MengeneinheitTextBox = New System.Windows.Forms.TextBox()
        Me.MengeTextBox = New System.Windows.Forms.TextBox()
        Me.DFSteuersatzNrTextBox = New System.Windows.Forms.TextBox()
        Me.DFEKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.DFKalkFaktorTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.VKNettoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.DFErtragTextBox = New System.Windows.Forms.TextBox()
        Me.RabattTextBox1 = New System.Windows.Forms.TextBox()
        Me.DFArtikelNrTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBoxPos = New System.Windows.Forms.GroupBox()
        Me.GroupBoxDF = New System.Windows.Forms.GroupBox()
        Me.DFVKNettoTextBox = New System.Windows.Forms.TextBox()
        Me.PosLoeschButton = New System.Windows.Forms.Button()
        Me.PosNeuManButton = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PosNeuButton = New System.Windows.Forms.Button()
        Me.ArtikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.ArtikelTableAdapter()
        Me.DataGridViewArtDB = New System.Windows.Forms.DataGridView()
        Me.MEinheitenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MEinheitenTableAdapter()
        Me.VKNettoRabTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuchBoxArtikel = New System.Windows.Forms.GroupBox()
        Me.ArtAbbruchButton = New System.Windows.Forms.Button()
        Me.FragmentArt1TextBox = New System.Windows.Forms.TextBox()
        Me.VorgangsPositionenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VorgangsPositionenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgangsPositionenTableAdapter()
        Me.VKSummeBruttoTextBox = New System.Windows.Forms.TextBox()
        Me.VKSummeRabTextBox = New System.Windows.Forms.TextBox()
        Me.VKSummeTextBox = New System.Windows.Forms.TextBox()
        Me.EKSummeTextBox = New System.Windows.Forms.TextBox()
        Me.LabelVorgangswerte = New System.Windows.Forms.Label()
        Me.AusblendButton = New System.Windows.Forms.Button()
        Me.VKNettoLabel = New System.Windows.Forms.Label()
        Me.VKNettoGesamtLabel = New System.Windows.Forms.Label()
        Me.VKNRabNettoLabel = New System.Windows.Forms.Label()
        Me.MESuchButton = New System.Windows.Forms.Button()
        Me.DataGridViewME = New System.Windows.Forms.DataGridView()
        Me.MEinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosNeuInsButton = New System.Windows.Forms.Button()
        Me.PosNeuInsManButton = New System.Windows.Forms.Button()
        Me.KundenartikelTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.KundenartikelTableAdapter()
        Me.DataGridViewKdeArt = New System.Windows.Forms.DataGridView()
        Me.KundenartikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KNrStammTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonDFZu = New System.Windows.Forms.Button()
        Me.VorgangswerteButton = New System.Windows.Forms.Button()
        Me.ButtonDFAuf = New System.Windows.Forms.Button()
        Me.DruckButton = New System.Windows.Forms.Button()
        Me.DruckvorschauButton = New System.Windows.Forms.Button()
        Me.NumButton = New System.Windows.Forms.Button()
        Me.ButtonEND = New System.Windows.Forms.Button()
        Me.ButtonPOS1 = New System.Windows.Forms.Button()
        Me.ButtonDown = New System.Windows.Forms.Button()
        Me.ButtonUP = New System.Windows.Forms.Button()
        Me.TexteButton = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ErtragVorgangTextBox = New System.Windows.Forms.TextBox()
        Me.KFVorgangTextBox = New System.Windows.Forms.TextBox()
        Me.Report1 = New FastReport.Report()
        Me.ButtonSpeichern = New System.Windows.Forms.Button()
        Me.ButtonEnde = New System.Windows.Forms.Button()
        Me.EndtextTextBox = New System.Windows.Forms.TextBox()
        Me.VortextTextBox = New System.Windows.Forms.TextBox()
        Me.VorgTempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VorgTempTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.VorgTempTableAdapter()
        Me.DataGridViewVorg = New System.Windows.Forms.DataGridView()
        Me.DataGridViewPos = New System.Windows.Forms.DataGridView()
        Me.ListBoxFormulare = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonBildLaden = New System.Windows.Forms.Button()
        Me.BildpfadTextBox = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ButtonStamm = New System.Windows.Forms.Button()
        Me.ButtonArtAktual = New System.Windows.Forms.Button()
        Me.CheckBoxAL = New System.Windows.Forms.CheckBox()
        Me.CheckBoxNO = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CheckBoxZI = New System.Windows.Forms.CheckBox()
        Me.CheckBoxEV = New System.Windows.Forms.CheckBox()
        Me.TextBoxPosStatus = New System.Windows.Forms.TextBox()
        Me.ButtonStammSpeichern = New System.Windows.Forms.Button()
        Me.EANTextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxTX = New System.Windows.Forms.CheckBox()
        Me.ButtonDesigner = New System.Windows.Forms.Button()
        Me.EnvironmentSettings1 = New FastReport.EnvironmentSettings()
        Me.SteuerbetragTextBox = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.VKBruttoGesamtTextBox = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LinkLabelice = New System.Windows.Forms.LinkLabel()
        Me.VKNettoGesamtTextBox1 = New System.Windows.Forms.TextBox()
        Me.AnredeTextBox = New System.Windows.Forms.TextBox()
        Me.AbbruchButton = New System.Windows.Forms.Button()
        Me.ArtOKButton = New System.Windows.Forms.Button()
        Me.Übknopf = New System.Windows.Forms.Button()
        Me.MailTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonTXBaustein = New System.Windows.Forms.Button()
        Me.HistorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HistorieTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.HistorieTableAdapter()
        Me.HistorieDataGridView = New System.Windows.Forms.DataGridView()
        Me.GroupBoxButtons = New System.Windows.Forms.GroupBox()
        Me.ButtonFirma = New System.Windows.Forms.Button()
        Me.ButtonArt = New System.Windows.Forms.Button()
        Me.ButtonKde = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinksTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter()
        Me.ButtonDruckerkonfig = New System.Windows.Forms.Button()
        Me.PrintConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintConfigTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.PrintConfigTableAdapter()
        Me.PrintConfigDataGridView = New System.Windows.Forms.DataGridView()
        Me.PC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsArtDruck = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anzahl1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckerOriginal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anzahl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckerKopie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mitVorschau = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MitVorschauCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonMail = New System.Windows.Forms.Button()
        Me.IDDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1KArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2KArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangtextKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengeneinheitKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Menge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNettoKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktorKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKBruttoKArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErtragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKSummeVorgangTextBox = New System.Windows.Forms.TextBox()
        Me.LabelEKSummeVorgang = New System.Windows.Forms.Label()
        Me.Anzahl1NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Anzahl2NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.DruckerOriginalLabel1 = New System.Windows.Forms.Label()
        Me.DruckerOriginalLabel2 = New System.Windows.Forms.Label()
        Me.DruckerKopieLabel1 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EingangOderAusgang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionsIndex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PosNummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Langtext = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mengeneinheit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengePos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNetto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RabattPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoRab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoGesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoRabGesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKBruttoGesamt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ertrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsnummerPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsartPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bildpfad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EANPos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSumme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gedruckt = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ImRABuch = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BruttoKalk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Strasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DruckDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKSumme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rabatt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatzNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VortextDGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftartVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftgrösseVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftstilFettVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftstilKursivVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnterstrichenVT = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FarbeVT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EndtextDGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftartET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftgrösseET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SchriftstilFettET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SchriftstilKursivET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UnterstrichenET = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FarbeET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorgangsart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Benutzer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HerkunftNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HerkunftArt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gebucht = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.abgeschlossen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.offizielleVorgangsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuerbetrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bruttobetrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatz = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeVorg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonBuchen = New System.Windows.Forms.Button()
        Me.BuchungenTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.BuchungenTableAdapter()
        Me.BuchungenBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuchungenDataGridView = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VorgangsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GedrucktDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DruckDatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImRABuchDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BenutzerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKSummeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKSummeRabDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BruttoKalkDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RabattDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatzNrDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RODataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.GebuchtDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AbgeschlossenDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerbetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BruttobetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZBNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgNettoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumSKto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragSkto1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TgSkto2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProzSkto2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragSkto2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FesterTagDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumFTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragFTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MahnstufeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetraggezahltDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragOffenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GewSkontiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErledigtDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ButtonAbschläge = New System.Windows.Forms.Button()
        Me.AbschlägeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AbschlägeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AbschlägeTableAdapter()
        Me.AbschlägeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxAbschläge = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung1DB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung2DB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LangtextDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MengeneinheitDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuersatzNrDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KalkFaktorDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKNettoDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKNettoDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VKBruttoDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErtragDB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BildpfadART = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OberbegriffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Anrede = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.ButtonSuchMail = New System.Windows.Forms.Button()
        Me.AnsprechpartnerKundeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AnsprechpartnerKundeTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.AnsprechpartnerKundeTableAdapter()
        Me.AnsprechpartnerKundeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailAPKunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Fragment3TextBox = New System.Windows.Forms.TextBox()
        Me.Fragment2TextBox = New System.Windows.Forms.TextBox()
        Me.FragmentArt3TextBox = New System.Windows.Forms.TextBox()
        Me.FragmentArt2TextBox = New System.Windows.Forms.TextBox()
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewKde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewZB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewStSatz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgPosTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewArtDB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgangsPositionenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewME, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewKdeArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundenartikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VorgTempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewVorg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintConfigDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anzahl1NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Anzahl2NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbschlägeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AbschlägeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnsprechpartnerKundeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnsprechpartnerKundeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuchBoxKunde.SuspendLayout()
        Me.EinstellungenBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxPos.SuspendLayout()
        Me.GroupBoxDF.SuspendLayout()
        Me.SuchBoxArtikel.SuspendLayout()
        Me.GroupBoxButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'AnsprechpartnerKundeDataGridView
        '
        Me.AnsprechpartnerKundeDataGridView.AllowUserToAddRows = False
        Me.AnsprechpartnerKundeDataGridView.AllowUserToDeleteRows = False
        Me.AnsprechpartnerKundeDataGridView.AutoGenerateColumns = False
        Me.AnsprechpartnerKundeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AnsprechpartnerKundeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.MailAPKunde, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.AnsprechpartnerKundeDataGridView.DataSource = Me.AnsprechpartnerKundeBindingSource
        Me.AnsprechpartnerKundeDataGridView.Visible = False
        Me.AnsprechpartnerKundeDataGridView.Location = New System.Drawing.Point(15, 250)
        Me.AnsprechpartnerKundeDataGridView.MultiSelect = False
        Me.AnsprechpartnerKundeDataGridView.Name = "AnsprechpartnerKundeDataGridView"
        Me.AnsprechpartnerKundeDataGridView.ReadOnly = True
        Me.AnsprechpartnerKundeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AnsprechpartnerKundeDataGridView.Size = New System.Drawing.Size(1000, 300)
        Me.AnsprechpartnerKundeDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Name1"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Name1"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Name2"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Name2"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'MailAPKunde
        '
        Me.MailAPKunde.DataPropertyName = "Mail"
        Me.MailAPKunde.HeaderText = "Mail"
        Me.MailAPKunde.Name = "MailAPKunde"
        Me.MailAPKunde.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "LKZ"
        Me.DataGridViewTextBoxColumn36.HeaderText = "LKZ"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn37.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "PLZPostfach"
        Me.DataGridViewTextBoxColumn39.HeaderText = "PLZPostfach"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Postfach"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Postfach"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Tel1"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Tel1"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Tel2"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Tel2"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Funk"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Funk"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Fax"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Fax"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "WEB"
        Me.DataGridViewTextBoxColumn46.HeaderText = "WEB"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn47.HeaderText = "GehörtZuKunde"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewKdeArt
        '
        Me.DataGridViewKdeArt.AllowUserToAddRows = False
        Me.DataGridViewKdeArt.AllowUserToDeleteRows = False
        Me.DataGridViewKdeArt.AutoGenerateColumns = False
        Me.DataGridViewKdeArt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewKdeArt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn3, Me.NrDataGridViewTextBoxColumn3, Me.OberbegriffKArt, Me.Bezeichnung1KArt, Me.Bezeichnung2KArt, Me.LangtextKArt, Me.MengeneinheitKArt, Me.Menge, Me.SteuersatzNrDataGridViewTextBoxColumn1, Me.KundeDataGridViewTextBoxColumn, Me.EKNettoKArt, Me.KalkFaktorKArt, Me.VKNettoKArt, Me.VKBruttoKArt, Me.ErtragDataGridViewTextBoxColumn})
        Me.DataGridViewKdeArt.DataSource = Me.KundenartikelBindingSource
        Me.DataGridViewKdeArt.Visible = False
        Me.DataGridViewKdeArt.Location = New System.Drawing.Point(155, 512)
        Me.DataGridViewKdeArt.MultiSelect = False
        Me.DataGridViewKdeArt.Name = "DataGridViewKdeArt"
        Me.DataGridViewKdeArt.ReadOnly = True
        Me.DataGridViewKdeArt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewKdeArt.Size = New System.Drawing.Size(1106, 200)
        Me.DataGridViewKdeArt.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn3
        '
        Me.IDDataGridViewTextBoxColumn3.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn3.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn3.Name = "IDDataGridViewTextBoxColumn3"
        Me.IDDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'NrDataGridViewTextBoxColumn3
        '
        Me.NrDataGridViewTextBoxColumn3.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn3.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn3.Name = "NrDataGridViewTextBoxColumn3"
        Me.NrDataGridViewTextBoxColumn3.ReadOnly = True
        '
        'OberbegriffKArt
        '
        Me.OberbegriffKArt.DataPropertyName = "Oberbegriff"
        Me.OberbegriffKArt.HeaderText = "Oberbegriff"
        Me.OberbegriffKArt.Name = "OberbegriffKArt"
        Me.OberbegriffKArt.ReadOnly = True
        '
        'Bezeichnung1KArt
        '
        Me.Bezeichnung1KArt.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1KArt.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1KArt.Name = "Bezeichnung1KArt"
        Me.Bezeichnung1KArt.ReadOnly = True
        '
        'Bezeichnung2KArt
        '
        Me.Bezeichnung2KArt.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2KArt.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2KArt.Name = "Bezeichnung2KArt"
        Me.Bezeichnung2KArt.ReadOnly = True
        '
        'LangtextKArt
        '
        Me.LangtextKArt.DataPropertyName = "Langtext"
        Me.LangtextKArt.HeaderText = "Langtext"
        Me.LangtextKArt.Name = "LangtextKArt"
        Me.LangtextKArt.ReadOnly = True
        '
        'MengeneinheitKArt
        '
        Me.MengeneinheitKArt.DataPropertyName = "Mengeneinheit"
        Me.MengeneinheitKArt.HeaderText = "Mengeneinheit"
        Me.MengeneinheitKArt.Name = "MengeneinheitKArt"
        Me.MengeneinheitKArt.ReadOnly = True
        '
        'Menge
        '
        Me.Menge.DataPropertyName = "Menge"
        Me.Menge.HeaderText = "Menge"
        Me.Menge.Name = "Menge"
        Me.Menge.ReadOnly = True
        '
        'SteuersatzNrDataGridViewTextBoxColumn1
        '
        Me.SteuersatzNrDataGridViewTextBoxColumn1.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn1.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn1.Name = "SteuersatzNrDataGridViewTextBoxColumn1"
        Me.SteuersatzNrDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'KundeDataGridViewTextBoxColumn
        '
        Me.KundeDataGridViewTextBoxColumn.DataPropertyName = "Kunde"
        Me.KundeDataGridViewTextBoxColumn.HeaderText = "Kunde"
        Me.KundeDataGridViewTextBoxColumn.Name = "KundeDataGridViewTextBoxColumn"
        Me.KundeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKNettoKArt
        '
        Me.EKNettoKArt.DataPropertyName = "EKNetto"
        Me.EKNettoKArt.HeaderText = "EKNetto"
        Me.EKNettoKArt.Name = "EKNettoKArt"
        Me.EKNettoKArt.ReadOnly = True
        '
        'KalkFaktorKArt
        '
        Me.KalkFaktorKArt.DataPropertyName = "KalkFaktor"
        Me.KalkFaktorKArt.HeaderText = "KalkFaktor"
        Me.KalkFaktorKArt.Name = "KalkFaktorKArt"
        Me.KalkFaktorKArt.ReadOnly = True
        '
        'VKNettoKArt
        '
        Me.VKNettoKArt.DataPropertyName = "VKNetto"
        Me.VKNettoKArt.HeaderText = "VKNetto"
        Me.VKNettoKArt.Name = "VKNettoKArt"
        Me.VKNettoKArt.ReadOnly = True
        '
        'VKBruttoKArt
        '
        Me.VKBruttoKArt.DataPropertyName = "VKBrutto"
        Me.VKBruttoKArt.HeaderText = "VKBrutto"
        Me.VKBruttoKArt.Name = "VKBruttoKArt"
        Me.VKBruttoKArt.ReadOnly = True
        '
        'ErtragDataGridViewTextBoxColumn
        '
        Me.ErtragDataGridViewTextBoxColumn.DataPropertyName = "Ertrag"
        Me.ErtragDataGridViewTextBoxColumn.HeaderText = "Ertrag"
        Me.ErtragDataGridViewTextBoxColumn.Name = "ErtragDataGridViewTextBoxColumn"
        Me.ErtragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewArtDB
        '
        Me.DataGridViewArtDB.AllowUserToAddRows = False
        Me.DataGridViewArtDB.AllowUserToDeleteRows = False
        Me.DataGridViewArtDB.AutoGenerateColumns = False
        Me.DataGridViewArtDB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewArtDB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.NrDB, Me.OberbegriffDB, Me.Bezeichnung1DB, Me.Bezeichnung2DB, Me.LangtextDB, Me.MengeneinheitDB, Me.SteuersatzNrDB, Me.KalkFaktorDB, Me.EKNettoDB, Me.VKNettoDB, Me.VKBruttoDB, Me.ErtragDB, Me.BildpfadART, Me.EAN})
        Me.DataGridViewArtDB.DataSource = Me.ArtikelBindingSource
        Me.DataGridViewArtDB.Visible = False
        Me.DataGridViewArtDB.Location = New System.Drawing.Point(155, 512)
        Me.DataGridViewArtDB.MultiSelect = False
        Me.DataGridViewArtDB.Name = "DataGridViewArtDB"
        Me.DataGridViewArtDB.ReadOnly = True
        Me.DataGridViewArtDB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewArtDB.Size = New System.Drawing.Size(1106, 200)
        Me.DataGridViewArtDB.TabIndex = 2
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'NrDB
        '
        Me.NrDB.DataPropertyName = "Nr"
        Me.NrDB.HeaderText = "Nr"
        Me.NrDB.Name = "NrDB"
        Me.NrDB.ReadOnly = True
        '
        'OberbegriffDB
        '
        Me.OberbegriffDB.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDB.HeaderText = "Oberbegriff"
        Me.OberbegriffDB.Name = "OberbegriffDB"
        Me.OberbegriffDB.ReadOnly = True
        '
        'Bezeichnung1DB
        '
        Me.Bezeichnung1DB.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1DB.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1DB.Name = "Bezeichnung1DB"
        Me.Bezeichnung1DB.ReadOnly = True
        '
        'Bezeichnung2DB
        '
        Me.Bezeichnung2DB.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2DB.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2DB.Name = "Bezeichnung2DB"
        Me.Bezeichnung2DB.ReadOnly = True
        '
        'LangtextDB
        '
        Me.LangtextDB.DataPropertyName = "Langtext"
        Me.LangtextDB.HeaderText = "Langtext"
        Me.LangtextDB.Name = "LangtextDB"
        Me.LangtextDB.ReadOnly = True
        '
        'MengeneinheitDB
        '
        Me.MengeneinheitDB.DataPropertyName = "Mengeneinheit"
        Me.MengeneinheitDB.HeaderText = "Mengeneinheit"
        Me.MengeneinheitDB.Name = "MengeneinheitDB"
        Me.MengeneinheitDB.ReadOnly = True
        '
        'SteuersatzNrDB
        '
        Me.SteuersatzNrDB.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDB.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDB.Name = "SteuersatzNrDB"
        Me.SteuersatzNrDB.ReadOnly = True
        '
        'KalkFaktorDB
        '
        Me.KalkFaktorDB.DataPropertyName = "KalkFaktor"
        Me.KalkFaktorDB.HeaderText = "KalkFaktor"
        Me.KalkFaktorDB.Name = "KalkFaktorDB"
        Me.KalkFaktorDB.ReadOnly = True
        '
        'EKNettoDB
        '
        Me.EKNettoDB.DataPropertyName = "EKNetto"
        Me.EKNettoDB.HeaderText = "EKNetto"
        Me.EKNettoDB.Name = "EKNettoDB"
        Me.EKNettoDB.ReadOnly = True
        '
        'VKNettoDB
        '
        Me.VKNettoDB.DataPropertyName = "VKNetto"
        Me.VKNettoDB.HeaderText = "VKNetto"
        Me.VKNettoDB.Name = "VKNettoDB"
        Me.VKNettoDB.ReadOnly = True
        '
        'VKBruttoDB
        '
        Me.VKBruttoDB.DataPropertyName = "VKBrutto"
        Me.VKBruttoDB.HeaderText = "VKBrutto"
        Me.VKBruttoDB.Name = "VKBruttoDB"
        Me.VKBruttoDB.ReadOnly = True
        '
        'ErtragDB
        '
        Me.ErtragDB.DataPropertyName = "Ertrag"
        Me.ErtragDB.HeaderText = "Ertrag"
        Me.ErtragDB.Name = "ErtragDB"
        Me.ErtragDB.ReadOnly = True
        '
        'BildpfadART
        '
        Me.BildpfadART.DataPropertyName = "Bildpfad"
        Me.BildpfadART.HeaderText = "Bildpfad"
        Me.BildpfadART.Name = "BildpfadART"
        Me.BildpfadART.ReadOnly = True
        '
        'EAN
        '
        Me.EAN.DataPropertyName = "EAN"
        Me.EAN.HeaderText = "EAN"
        Me.EAN.Name = "EAN"
        Me.EAN.ReadOnly = True
        '
        'SuchBoxArtikel
        '
        Me.SuchBoxArtikel.Controls.Add(Me.FragmentArt1TextBox)
        Me.SuchBoxArtikel.Controls.Add(Me.FragmentArt2TextBox)
        Me.SuchBoxArtikel.Controls.Add(Me.FragmentArt3TextBox)
        Me.SuchBoxArtikel.Controls.Add(Me.ArtOKButton)
        Me.SuchBoxArtikel.Controls.Add(Me.ArtAbbruchButton)
        Me.SuchBoxArtikel.Visible = False
        Me.SuchBoxArtikel.Location = New System.Drawing.Point(155, 436)
        Me.SuchBoxArtikel.Name = "SuchBoxArtikel"
        Me.SuchBoxArtikel.Size = New System.Drawing.Size(457, 70)
        Me.SuchBoxArtikel.TabIndex = 3
        Me.SuchBoxArtikel.TabStop = False
        Me.SuchBoxArtikel.Text = "Artikelsuche (Teile der Bezeichnung)"
        '
        'FragmentArt1TextBox
        '
        Me.FragmentArt1TextBox.Location = New System.Drawing.Point(6, 19)
        Me.FragmentArt1TextBox.Name = "FragmentArt1TextBox"
        Me.FragmentArt1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.FragmentArt1TextBox.TabIndex = 4
        '
        'FragmentArt2TextBox
        '
        Me.FragmentArt2TextBox.Enabled = False
        Me.FragmentArt2TextBox.Location = New System.Drawing.Point(112, 19)
        Me.FragmentArt2TextBox.Name = "FragmentArt2TextBox"
        Me.FragmentArt2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.FragmentArt2TextBox.TabIndex = 5
        '
        'FragmentArt3TextBox
        '
        Me.FragmentArt3TextBox.Enabled = False
        Me.FragmentArt3TextBox.Location = New System.Drawing.Point(218, 19)
        Me.FragmentArt3TextBox.Name = "FragmentArt3TextBox"
        Me.FragmentArt3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.FragmentArt3TextBox.TabIndex = 6
        '
        'ArtOKButton
        '
        Me.ArtOKButton.Location = New System.Drawing.Point(324, 17)
        Me.ArtOKButton.Name = "ArtOKButton"
        Me.ArtOKButton.Size = New System.Drawing.Size(60, 23)
        Me.ArtOKButton.TabIndex = 7
        Me.ArtOKButton.Text = "OK"
        Me.ArtOKButton.UseVisualStyleBackColor = True
        '
        'ArtAbbruchButton
        '
        Me.ArtAbbruchButton.Location = New System.Drawing.Point(390, 17)
        Me.ArtAbbruchButton.Name = "ArtAbbruchButton"
        Me.ArtAbbruchButton.Size = New System.Drawing.Size(60, 23)
        Me.ArtAbbruchButton.TabIndex = 8
        Me.ArtAbbruchButton.Text = "Abbruch"
        Me.ArtAbbruchButton.UseVisualStyleBackColor = True
        '
        'DataGridViewKde
        '
        Me.DataGridViewKde.AllowUserToAddRows = False
        Me.DataGridViewKde.AllowUserToDeleteRows = False
        Me.DataGridViewKde.AutoGenerateColumns = False
        Me.DataGridViewKde.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewKde.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KNrDataGridViewTextBoxColumn, Me.OberbegriffDataGridViewTextBoxColumn, Me.Anrede, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.LKZDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.PLZPostfachDataGridViewTextBoxColumn, Me.PostfachDataGridViewTextBoxColumn, Me.Tel1DataGridViewTextBoxColumn, Me.Tel2DataGridViewTextBoxColumn, Me.FunkDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.MailDataGridViewTextBoxColumn, Me.WebDataGridViewTextBoxColumn, Me.UstIdDataGridViewTextBoxColumn, Me.BruttoerfassungDataGridViewCheckBoxColumn, Me.StandardZBNrDataGridViewTextBoxColumn, Me.SteuersatzNrDataGridViewTextBoxColumn, Me.RabattDataGridViewTextBoxColumn})
        Me.DataGridViewKde.DataSource = Me.KundenBindingSource
        Me.DataGridViewKde.Visible = False
        Me.DataGridViewKde.Location = New System.Drawing.Point(141, 290)
        Me.DataGridViewKde.MultiSelect = False
        Me.DataGridViewKde.Name = "DataGridViewKde"
        Me.DataGridViewKde.ReadOnly = True
        Me.DataGridViewKde.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewKde.Size = New System.Drawing.Size(850, 160)
        Me.DataGridViewKde.TabIndex = 9
        '
        'KNrDataGridViewTextBoxColumn
        '
        Me.KNrDataGridViewTextBoxColumn.DataPropertyName = "KNr"
        Me.KNrDataGridViewTextBoxColumn.HeaderText = "KNr"
        Me.KNrDataGridViewTextBoxColumn.Name = "KNrDataGridViewTextBoxColumn"
        Me.KNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OberbegriffDataGridViewTextBoxColumn
        '
        Me.OberbegriffDataGridViewTextBoxColumn.DataPropertyName = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.HeaderText = "Oberbegriff"
        Me.OberbegriffDataGridViewTextBoxColumn.Name = "OberbegriffDataGridViewTextBoxColumn"
        Me.OberbegriffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Anrede
        '
        Me.Anrede.DataPropertyName = "Anrede"
        Me.Anrede.HeaderText = "Anrede"
        Me.Anrede.Name = "Anrede"
        Me.Anrede.ReadOnly = True
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "Name1"
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        Me.Name1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn.HeaderText = "Name2"
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        Me.Name2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        Me.StrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LKZDataGridViewTextBoxColumn
        '
        Me.LKZDataGridViewTextBoxColumn.DataPropertyName = "LKZ"
        Me.LKZDataGridViewTextBoxColumn.HeaderText = "LKZ"
        Me.LKZDataGridViewTextBoxColumn.Name = "LKZDataGridViewTextBoxColumn"
        Me.LKZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZDataGridViewTextBoxColumn
        '
        Me.PLZDataGridViewTextBoxColumn.DataPropertyName = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.Name = "PLZDataGridViewTextBoxColumn"
        Me.PLZDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        Me.OrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PLZPostfachDataGridViewTextBoxColumn
        '
        Me.PLZPostfachDataGridViewTextBoxColumn.DataPropertyName = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn.HeaderText = "PLZPostfach"
        Me.PLZPostfachDataGridViewTextBoxColumn.Name = "PLZPostfachDataGridViewTextBoxColumn"
        Me.PLZPostfachDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PostfachDataGridViewTextBoxColumn
        '
        Me.PostfachDataGridViewTextBoxColumn.DataPropertyName = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.HeaderText = "Postfach"
        Me.PostfachDataGridViewTextBoxColumn.Name = "PostfachDataGridViewTextBoxColumn"
        Me.PostfachDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tel1DataGridViewTextBoxColumn
        '
        Me.Tel1DataGridViewTextBoxColumn.DataPropertyName = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn.HeaderText = "Tel1"
        Me.Tel1DataGridViewTextBoxColumn.Name = "Tel1DataGridViewTextBoxColumn"
        Me.Tel1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Tel2DataGridViewTextBoxColumn
        '
        Me.Tel2DataGridViewTextBoxColumn.DataPropertyName = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn.HeaderText = "Tel2"
        Me.Tel2DataGridViewTextBoxColumn.Name = "Tel2DataGridViewTextBoxColumn"
        Me.Tel2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FunkDataGridViewTextBoxColumn
        '
        Me.FunkDataGridViewTextBoxColumn.DataPropertyName = "Funk"
        Me.FunkDataGridViewTextBoxColumn.HeaderText = "Funk"
        Me.FunkDataGridViewTextBoxColumn.Name = "FunkDataGridViewTextBoxColumn"
        Me.FunkDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MailDataGridViewTextBoxColumn
        '
        Me.MailDataGridViewTextBoxColumn.DataPropertyName = "Mail"
        Me.MailDataGridViewTextBoxColumn.HeaderText = "Mail"
        Me.MailDataGridViewTextBoxColumn.Name = "MailDataGridViewTextBoxColumn"
        Me.MailDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WebDataGridViewTextBoxColumn
        '
        Me.WebDataGridViewTextBoxColumn.DataPropertyName = "Web"
        Me.WebDataGridViewTextBoxColumn.HeaderText = "Web"
        Me.WebDataGridViewTextBoxColumn.Name = "WebDataGridViewTextBoxColumn"
        Me.WebDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UstIdDataGridViewTextBoxColumn
        '
        Me.UstIdDataGridViewTextBoxColumn.DataPropertyName = "UstId"
        Me.UstIdDataGridViewTextBoxColumn.HeaderText = "UstId"
        Me.UstIdDataGridViewTextBoxColumn.Name = "UstIdDataGridViewTextBoxColumn"
        Me.UstIdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BruttoerfassungDataGridViewCheckBoxColumn
        '
        Me.BruttoerfassungDataGridViewCheckBoxColumn.DataPropertyName = "Bruttoerfassung"
        Me.BruttoerfassungDataGridViewCheckBoxColumn.HeaderText = "Bruttoerfassung"
        Me.BruttoerfassungDataGridViewCheckBoxColumn.Name = "BruttoerfassungDataGridViewCheckBoxColumn"
        Me.BruttoerfassungDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'StandardZBNrDataGridViewTextBoxColumn
        '
        Me.StandardZBNrDataGridViewTextBoxColumn.DataPropertyName = "StandardZBNr"
        Me.StandardZBNrDataGridViewTextBoxColumn.HeaderText = "StandardZBNr"
        Me.StandardZBNrDataGridViewTextBoxColumn.Name = "StandardZBNrDataGridViewTextBoxColumn"
        Me.StandardZBNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuersatzNrDataGridViewTextBoxColumn
        '
        Me.SteuersatzNrDataGridViewTextBoxColumn.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrDataGridViewTextBoxColumn.Name = "SteuersatzNrDataGridViewTextBoxColumn"
        Me.SteuersatzNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RabattDataGridViewTextBoxColumn
        '
        Me.RabattDataGridViewTextBoxColumn.DataPropertyName = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.HeaderText = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn.Name = "RabattDataGridViewTextBoxColumn"
        Me.RabattDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SuchBoxKunde
        '
        Me.SuchBoxKunde.Controls.Add(Me.Fragment1TextBox)
        Me.SuchBoxKunde.Controls.Add(Me.Fragment2TextBox)
        Me.SuchBoxKunde.Controls.Add(Me.Fragment3TextBox)
        Me.SuchBoxKunde.Controls.Add(Me.AbbruchButton)
        Me.SuchBoxKunde.Visible = False
        Me.SuchBoxKunde.Location = New System.Drawing.Point(141, 238)
        Me.SuchBoxKunde.Name = "SuchBoxKunde"
        Me.SuchBoxKunde.Size = New System.Drawing.Size(475, 50)
        Me.SuchBoxKunde.TabIndex = 10
        Me.SuchBoxKunde.TabStop = False
        Me.SuchBoxKunde.Text = "Kundensuche (Teile von Name, Ort ...)"
        '
        'Fragment1TextBox
        '
        Me.Fragment1TextBox.Location = New System.Drawing.Point(6, 19)
        Me.Fragment1TextBox.Name = "Fragment1TextBox"
        Me.Fragment1TextBox.Size = New System.Drawing.Size(110, 20)
        Me.Fragment1TextBox.TabIndex = 11
        '
        'Fragment2TextBox
        '
        Me.Fragment2TextBox.Enabled = False
        Me.Fragment2TextBox.Location = New System.Drawing.Point(122, 19)
        Me.Fragment2TextBox.Name = "Fragment2TextBox"
        Me.Fragment2TextBox.Size = New System.Drawing.Size(110, 20)
        Me.Fragment2TextBox.TabIndex = 12
        '
        'Fragment3TextBox
        '
        Me.Fragment3TextBox.Enabled = False
        Me.Fragment3TextBox.Location = New System.Drawing.Point(238, 19)
        Me.Fragment3TextBox.Name = "Fragment3TextBox"
        Me.Fragment3TextBox.Size = New System.Drawing.Size(110, 20)
        Me.Fragment3TextBox.TabIndex = 13
        '
        'AbbruchButton
        '
        Me.AbbruchButton.Location = New System.Drawing.Point(360, 17)
        Me.AbbruchButton.Name = "AbbruchButton"
        Me.AbbruchButton.Size = New System.Drawing.Size(75, 23)
        Me.AbbruchButton.TabIndex = 14
        Me.AbbruchButton.Text = "Abbruch"
        Me.AbbruchButton.UseVisualStyleBackColor = True
        '
        'DataGridViewZB
        '
        Me.DataGridViewZB.AllowUserToAddRows = False
        Me.DataGridViewZB.AllowUserToDeleteRows = False
        Me.DataGridViewZB.AutoGenerateColumns = False
        Me.DataGridViewZB.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewZB.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.TgNettoDataGridViewTextBoxColumn, Me.TgSkto1DataGridViewTextBoxColumn, Me.TgSkto2DataGridViewTextBoxColumn, Me.FesterTagDataGridViewTextBoxColumn, Me.ProzSkto1DataGridViewTextBoxColumn, Me.ProzSkto2DataGridViewTextBoxColumn})
        Me.DataGridViewZB.DataSource = Me.ZahlungsbedingungenBindingSource
        Me.DataGridViewZB.Visible = False
        Me.DataGridViewZB.Location = New System.Drawing.Point(51, 195)
        Me.DataGridViewZB.MultiSelect = False
        Me.DataGridViewZB.Name = "DataGridViewZB"
        Me.DataGridViewZB.ReadOnly = True
        Me.DataGridViewZB.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewZB.Size = New System.Drawing.Size(843, 120)
        Me.DataGridViewZB.TabIndex = 15
        '
        'NrDataGridViewTextBoxColumn
        '
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        Me.NrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        Me.TextDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgNettoDataGridViewTextBoxColumn
        '
        Me.TgNettoDataGridViewTextBoxColumn.DataPropertyName = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.HeaderText = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn.Name = "TgNettoDataGridViewTextBoxColumn"
        Me.TgNettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto1DataGridViewTextBoxColumn
        '
        Me.TgSkto1DataGridViewTextBoxColumn.DataPropertyName = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.HeaderText = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn.Name = "TgSkto1DataGridViewTextBoxColumn"
        Me.TgSkto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto2DataGridViewTextBoxColumn
        '
        Me.TgSkto2DataGridViewTextBoxColumn.DataPropertyName = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.HeaderText = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn.Name = "TgSkto2DataGridViewTextBoxColumn"
        Me.TgSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FesterTagDataGridViewTextBoxColumn
        '
        Me.FesterTagDataGridViewTextBoxColumn.DataPropertyName = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.HeaderText = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn.Name = "FesterTagDataGridViewTextBoxColumn"
        Me.FesterTagDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto1DataGridViewTextBoxColumn
        '
        Me.ProzSkto1DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.HeaderText = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn.Name = "ProzSkto1DataGridViewTextBoxColumn"
        Me.ProzSkto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto2DataGridViewTextBoxColumn
        '
        Me.ProzSkto2DataGridViewTextBoxColumn.DataPropertyName = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.HeaderText = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn.Name = "ProzSkto2DataGridViewTextBoxColumn"
        Me.ProzSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'DataGridViewVorg
        '
        Me.DataGridViewVorg.AllowUserToAddRows = False
        Me.DataGridViewVorg.AllowUserToDeleteRows = False
        Me.DataGridViewVorg.AutoGenerateColumns = False
        Me.DataGridViewVorg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewVorg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDGV, Me.Vorgangsnummer, Me.KundenNr, Me.VorgangsDatum, Me.Name1, Me.Name2, Me.Oberbegriff, Me.VKSumme, Me.VKSummeRab, Me.Gedruckt, Me.RO, Me.ImRABuch, Me.BruttoKalk, Me.Strasse, Me.PLZ, Me.Ort, Me.DruckDatum, Me.Status, Me.ZBNr, Me.EKSumme, Me.Rabatt, Me.SteuerSatzNr, Me.VortextDGV, Me.SchriftartVT, Me.SchriftgrösseVT, Me.SchriftstilFettVT, Me.SchriftstilKursivVT, Me.UnterstrichenVT, Me.FarbeVT, Me.EndtextDGV, Me.SchriftartET, Me.SchriftgrösseET, Me.SchriftstilFettET, Me.SchriftstilKursivET, Me.UnterstrichenET, Me.FarbeET, Me.Vorgangsart, Me.Benutzer, Me.HerkunftNr, Me.HerkunftArt, Me.Gebucht, Me.abgeschlossen, Me.offizielleVorgangsnummer, Me.Steuerbetrag, Me.Bruttobetrag, Me.SteuerSatz, Me.AnredeVorg, Me.Mail})
        Me.DataGridViewVorg.DataSource = Me.VorgaengeBindingSource
        Me.DataGridViewVorg.Visible = False
        Me.DataGridViewVorg.Location = New System.Drawing.Point(0, 591)
        Me.DataGridViewVorg.MultiSelect = False
        Me.DataGridViewVorg.Name = "DataGridViewVorg"
        Me.DataGridViewVorg.ReadOnly = True
        Me.DataGridViewVorg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewVorg.Size = New System.Drawing.Size(300, 100)
        Me.DataGridViewVorg.TabIndex = 16
        '
        'IDDGV
        '
        Me.IDDGV.DataPropertyName = "ID"
        Me.IDDGV.HeaderText = "ID"
        Me.IDDGV.Name = "IDDGV"
        Me.IDDGV.ReadOnly = True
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
        'VorgangsDatum
        '
        Me.VorgangsDatum.DataPropertyName = "VorgangsDatum"
        Me.VorgangsDatum.HeaderText = "VorgangsDatum"
        Me.VorgangsDatum.Name = "VorgangsDatum"
        Me.VorgangsDatum.ReadOnly = True
        '
        'Name1
        '
        Me.Name1.DataPropertyName = "Name1"
        Me.Name1.HeaderText = "Name1"
        Me.Name1.Name = "Name1"
        Me.Name1.ReadOnly = True
        '
        'Name2
        '
        Me.Name2.DataPropertyName = "Name2"
        Me.Name2.HeaderText = "Name2"
        Me.Name2.Name = "Name2"
        Me.Name2.ReadOnly = True
        '
        'Oberbegriff
        '
        Me.Oberbegriff.DataPropertyName = "Oberbegriff"
        Me.Oberbegriff.HeaderText = "Oberbegriff"
        Me.Oberbegriff.Name = "Oberbegriff"
        Me.Oberbegriff.ReadOnly = True
        '
        'VKSumme
        '
        Me.VKSumme.DataPropertyName = "VKSumme"
        Me.VKSumme.HeaderText = "VKSumme"
        Me.VKSumme.Name = "VKSumme"
        Me.VKSumme.ReadOnly = True
        '
        'VKSummeRab
        '
        Me.VKSummeRab.DataPropertyName = "VKSummeRab"
        Me.VKSummeRab.HeaderText = "VKSummeRab"
        Me.VKSummeRab.Name = "VKSummeRab"
        Me.VKSummeRab.ReadOnly = True
        '
        'Gedruckt
        '
        Me.Gedruckt.DataPropertyName = "gedruckt"
        Me.Gedruckt.HeaderText = "gedruckt"
        Me.Gedruckt.Name = "Gedruckt"
        Me.Gedruckt.ReadOnly = True
        '
        'RO
        '
        Me.RO.DataPropertyName = "RO"
        Me.RO.HeaderText = "RO"
        Me.RO.Name = "RO"
        Me.RO.ReadOnly = True
        '
        'ImRABuch
        '
        Me.ImRABuch.DataPropertyName = "imRABuch"
        Me.ImRABuch.HeaderText = "imRABuch"
        Me.ImRABuch.Name = "ImRABuch"
        Me.ImRABuch.ReadOnly = True
        '
        'BruttoKalk
        '
        Me.BruttoKalk.DataPropertyName = "BruttoKalk"
        Me.BruttoKalk.HeaderText = "BruttoKalk"
        Me.BruttoKalk.Name = "BruttoKalk"
        Me.BruttoKalk.ReadOnly = True
        '
        'Strasse
        '
        Me.Strasse.DataPropertyName = "Strasse"
        Me.Strasse.HeaderText = "Strasse"
        Me.Strasse.Name = "Strasse"
        Me.Strasse.ReadOnly = True
        '
        'PLZ
        '
        Me.PLZ.DataPropertyName = "PLZ"
        Me.PLZ.HeaderText = "PLZ"
        Me.PLZ.Name = "PLZ"
        Me.PLZ.ReadOnly = True
        '
        'Ort
        '
        Me.Ort.DataPropertyName = "Ort"
        Me.Ort.HeaderText = "Ort"
        Me.Ort.Name = "Ort"
        Me.Ort.ReadOnly = True
        '
        'DruckDatum
        '
        Me.DruckDatum.DataPropertyName = "DruckDatum"
        Me.DruckDatum.HeaderText = "DruckDatum"
        Me.DruckDatum.Name = "DruckDatum"
        Me.DruckDatum.ReadOnly = True
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'ZBNr
        '
        Me.ZBNr.DataPropertyName = "ZBNr"
        Me.ZBNr.HeaderText = "ZBNr"
        Me.ZBNr.Name = "ZBNr"
        Me.ZBNr.ReadOnly = True
        '
        'EKSumme
        '
        Me.EKSumme.DataPropertyName = "EKSumme"
        Me.EKSumme.HeaderText = "EKSumme"
        Me.EKSumme.Name = "EKSumme"
        Me.EKSumme.ReadOnly = True
        '
        'Rabatt
        '
        Me.Rabatt.DataPropertyName = "Rabatt"
        Me.Rabatt.HeaderText = "Rabatt"
        Me.Rabatt.Name = "Rabatt"
        Me.Rabatt.ReadOnly = True
        '
        'SteuerSatzNr
        '
        Me.SteuerSatzNr.DataPropertyName = "SteuerSatzNr"
        Me.SteuerSatzNr.HeaderText = "SteuerSatzNr"
        Me.SteuerSatzNr.Name = "SteuerSatzNr"
        Me.SteuerSatzNr.ReadOnly = True
        '
        'VortextDGV
        '
        Me.VortextDGV.DataPropertyName = "Vortext"
        Me.VortextDGV.HeaderText = "Vortext"
        Me.VortextDGV.Name = "VortextDGV"
        Me.VortextDGV.ReadOnly = True
        '
        'SchriftartVT
        '
        Me.SchriftartVT.DataPropertyName = "SchriftartVT"
        Me.SchriftartVT.HeaderText = "SchriftartVT"
        Me.SchriftartVT.Name = "SchriftartVT"
        Me.SchriftartVT.ReadOnly = True
        '
        'SchriftgrösseVT
        '
        Me.SchriftgrösseVT.DataPropertyName = "SchriftgrösseVT"
        Me.SchriftgrösseVT.HeaderText = "SchriftgrösseVT"
        Me.SchriftgrösseVT.Name = "SchriftgrösseVT"
        Me.SchriftgrösseVT.ReadOnly = True
        '
        'SchriftstilFettVT
        '
        Me.SchriftstilFettVT.DataPropertyName = "SchriftstilFettVT"
        Me.SchriftstilFettVT.HeaderText = "SchriftstilFettVT"
        Me.SchriftstilFettVT.Name = "SchriftstilFettVT"
        Me.SchriftstilFettVT.ReadOnly = True
        '
        'SchriftstilKursivVT
        '
        Me.SchriftstilKursivVT.DataPropertyName = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.HeaderText = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.Name = "SchriftstilKursivVT"
        Me.SchriftstilKursivVT.ReadOnly = True
        '
        'UnterstrichenVT
        '
        Me.UnterstrichenVT.DataPropertyName = "UnterstrichenVT"
        Me.UnterstrichenVT.HeaderText = "UnterstrichenVT"
        Me.UnterstrichenVT.Name = "UnterstrichenVT"
        Me.UnterstrichenVT.ReadOnly = True
        '
        'FarbeVT
        '
        Me.FarbeVT.DataPropertyName = "FarbeVT"
        Me.FarbeVT.HeaderText = "FarbeVT"
        Me.FarbeVT.Name = "FarbeVT"
        Me.FarbeVT.ReadOnly = True
        '
        'EndtextDGV
        '
        Me.EndtextDGV.DataPropertyName = "Endtext"
        Me.EndtextDGV.HeaderText = "Endtext"
        Me.EndtextDGV.Name = "EndtextDGV"
        Me.EndtextDGV.ReadOnly = True
        '
        'SchriftartET
        '
        Me.SchriftartET.DataPropertyName = "SchriftartET"
        Me.SchriftartET.HeaderText = "SchriftartET"
        Me.SchriftartET.Name = "SchriftartET"
        Me.SchriftartET.ReadOnly = True
        '
        'SchriftgrösseET
        '
        Me.SchriftgrösseET.DataPropertyName = "SchriftgrösseET"
        Me.SchriftgrösseET.HeaderText = "SchriftgrösseET"
        Me.SchriftgrösseET.Name = "SchriftgrösseET"
        Me.SchriftgrösseET.ReadOnly = True
        '
        'SchriftstilFettET
        '
        Me.SchriftstilFettET.DataPropertyName = "SchriftstilFettET"
        Me.SchriftstilFettET.HeaderText = "SchriftstilFettET"
        Me.SchriftstilFettET.Name = "SchriftstilFettET"
        Me.SchriftstilFettET.ReadOnly = True
        '
        'SchriftstilKursivET
        '
        Me.SchriftstilKursivET.DataPropertyName = "SchriftstilKursivET"
        Me.SchriftstilKursivET.HeaderText = "SchriftstilKursivET"
        Me.SchriftstilKursivET.Name = "SchriftstilKursivET"
        Me.SchriftstilKursivET.ReadOnly = True
        '
        'UnterstrichenET
        '
        Me.UnterstrichenET.DataPropertyName = "UnterstrichenET"
        Me.UnterstrichenET.HeaderText = "UnterstrichenET"
        Me.UnterstrichenET.Name = "UnterstrichenET"
        Me.UnterstrichenET.ReadOnly = True
        '
        'FarbeET
        '
        Me.FarbeET.DataPropertyName = "FarbeET"
        Me.FarbeET.HeaderText = "FarbeET"
        Me.FarbeET.Name = "FarbeET"
        Me.FarbeET.ReadOnly = True
        '
        'Vorgangsart
        '
        Me.Vorgangsart.DataPropertyName = "Vorgangsart"
        Me.Vorgangsart.HeaderText = "Vorgangsart"
        Me.Vorgangsart.Name = "Vorgangsart"
        Me.Vorgangsart.ReadOnly = True
        '
        'Benutzer
        '
        Me.Benutzer.DataPropertyName = "Benutzer"
        Me.Benutzer.HeaderText = "Benutzer"
        Me.Benutzer.Name = "Benutzer"
        Me.Benutzer.ReadOnly = True
        '
        'HerkunftNr
        '
        Me.HerkunftNr.DataPropertyName = "HerkunftNr"
        Me.HerkunftNr.HeaderText = "HerkunftNr"
        Me.HerkunftNr.Name = "HerkunftNr"
        Me.HerkunftNr.ReadOnly = True
        '
        'HerkunftArt
        '
        Me.HerkunftArt.DataPropertyName = "HerkunftArt"
        Me.HerkunftArt.HeaderText = "HerkunftArt"
        Me.HerkunftArt.Name = "HerkunftArt"
        Me.HerkunftArt.ReadOnly = True
        '
        'Gebucht
        '
        Me.Gebucht.DataPropertyName = "Gebucht"
        Me.Gebucht.HeaderText = "Gebucht"
        Me.Gebucht.Name = "Gebucht"
        Me.Gebucht.ReadOnly = True
        '
        'abgeschlossen
        '
        Me.abgeschlossen.DataPropertyName = "abgeschlossen"
        Me.abgeschlossen.HeaderText = "abgeschlossen"
        Me.abgeschlossen.Name = "abgeschlossen"
        Me.abgeschlossen.ReadOnly = True
        '
        'offizielleVorgangsnummer
        '
        Me.offizielleVorgangsnummer.DataPropertyName = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.HeaderText = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.Name = "offizielleVorgangsnummer"
        Me.offizielleVorgangsnummer.ReadOnly = True
        '
        'Steuerbetrag
        '
        Me.Steuerbetrag.DataPropertyName = "Steuerbetrag"
        Me.Steuerbetrag.HeaderText = "Steuerbetrag"
        Me.Steuerbetrag.Name = "Steuerbetrag"
        Me.Steuerbetrag.ReadOnly = True
        '
        'Bruttobetrag
        '
        Me.Bruttobetrag.DataPropertyName = "Bruttobetrag"
        Me.Bruttobetrag.HeaderText = "Bruttobetrag"
        Me.Bruttobetrag.Name = "Bruttobetrag"
        Me.Bruttobetrag.ReadOnly = True
        '
        'SteuerSatz
        '
        Me.SteuerSatz.DataPropertyName = "SteuerSatz"
        Me.SteuerSatz.HeaderText = "SteuerSatz"
        Me.SteuerSatz.Name = "SteuerSatz"
        Me.SteuerSatz.ReadOnly = True
        '
        'AnredeVorg
        '
        Me.AnredeVorg.DataPropertyName = "Anrede"
        Me.AnredeVorg.HeaderText = "Anrede"
        Me.AnredeVorg.Name = "AnredeVorg"
        Me.AnredeVorg.ReadOnly = True
        '
        'Mail
        '
        Me.Mail.DataPropertyName = "Mail"
        Me.Mail.HeaderText = "Mail"
        Me.Mail.Name = "Mail"
        Me.Mail.ReadOnly = True
        '
        'HistorieDataGridView
        '
        Me.HistorieDataGridView.AllowUserToAddRows = False
        Me.HistorieDataGridView.AllowUserToDeleteRows = False
        Me.HistorieDataGridView.AutoGenerateColumns = False
        Me.HistorieDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HistorieDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.EingangOderAusgang, Me.Datum, Me.PositionsIndex})
        Me.HistorieDataGridView.DataSource = Me.HistorieBindingSource
        Me.HistorieDataGridView.Visible = False
        Me.HistorieDataGridView.Location = New System.Drawing.Point(0, 591)
        Me.HistorieDataGridView.MultiSelect = False
        Me.HistorieDataGridView.Name = "HistorieDataGridView"
        Me.HistorieDataGridView.ReadOnly = True
        Me.HistorieDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HistorieDataGridView.Size = New System.Drawing.Size(300, 100)
        Me.HistorieDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PosNummer"
        Me.DataGridViewTextBoxColumn10.HeaderText = "PosNummer"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ArtikelNr"
        Me.DataGridViewTextBoxColumn11.HeaderText = "ArtikelNr"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Oberbegriff"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Oberbegriff"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Bezeichnung1"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Bezeichnung2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Langtext"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Langtext"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Mengeneinheit"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Menge"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Menge"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn18.HeaderText = "SteuersatzNr"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "EKNetto"
        Me.DataGridViewTextBoxColumn19.HeaderText = "EKNetto"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "KalkFaktor"
        Me.DataGridViewTextBoxColumn20.HeaderText = "KalkFaktor"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "VKNetto"
        Me.DataGridViewTextBoxColumn21.HeaderText = "VKNetto"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Rabatt"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Rabatt"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "VKNettoRab"
        Me.DataGridViewTextBoxColumn22.HeaderText = "VKNettoRab"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn23.HeaderText = "VKNettoGesamt"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn24.HeaderText = "VKNettoRabGesamt"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn25.HeaderText = "VKBruttoGesamt"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Ertrag"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Ertrag"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Status"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Vorgangsart"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Vorgangsart"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Kunde"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Kunde"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Bildpfad"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Bildpfad"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "EAN"
        Me.DataGridViewTextBoxColumn31.HeaderText = "EAN"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'EingangOderAusgang
        '
        Me.EingangOderAusgang.DataPropertyName = "EingangOderAusgang"
        Me.EingangOderAusgang.HeaderText = "EingangOderAusgang"
        Me.EingangOderAusgang.Name = "EingangOderAusgang"
        Me.EingangOderAusgang.ReadOnly = True
        '
        'Datum
        '
        Me.Datum.DataPropertyName = "Datum"
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        '
        'PositionsIndex
        '
        Me.PositionsIndex.DataPropertyName = "PositionsIndex"
        Me.PositionsIndex.HeaderText = "PositionsIndex"
        Me.PositionsIndex.Name = "PositionsIndex"
        Me.PositionsIndex.ReadOnly = True
        '
        'BuchungenDataGridView
        '
        Me.BuchungenDataGridView.AllowUserToAddRows = False
        Me.BuchungenDataGridView.AllowUserToDeleteRows = False
        Me.BuchungenDataGridView.AutoGenerateColumns = False
        Me.BuchungenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuchungenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.VorgangsartDataGridViewTextBoxColumn, Me.VorgangsnummerDataGridViewTextBoxColumn, Me.KundenNrDataGridViewTextBoxColumn, Me.GedrucktDataGridViewCheckBoxColumn, Me.DruckDatumDataGridViewTextBoxColumn, Me.ImRABuchDataGridViewCheckBoxColumn, Me.StatusDataGridViewTextBoxColumn, Me.BenutzerDataGridViewTextBoxColumn, Me.EKSummeDataGridViewTextBoxColumn, Me.VKSummeDataGridViewTextBoxColumn, Me.VKSummeRabDataGridViewTextBoxColumn, Me.BruttoKalkDataGridViewCheckBoxColumn, Me.RabattDataGridViewTextBoxColumn1, Me.SteuerSatzNrDataGridViewTextBoxColumn2, Me.RODataGridViewCheckBoxColumn, Me.GebuchtDataGridViewCheckBoxColumn, Me.AbgeschlossenDataGridViewCheckBoxColumn, Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn, Me.SteuerbetragDataGridViewTextBoxColumn, Me.BruttobetragDataGridViewTextBoxColumn, Me.SteuerSatzDataGridViewTextBoxColumn, Me.MailDataGridViewTextBoxColumn1, Me.ZBNrDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn2, Me.TgNettoDataGridViewTextBoxColumn1, Me.DatumNettoDataGridViewTextBoxColumn, Me.BetragNettoDataGridViewTextBoxColumn, Me.TgSkto1DataGridViewTextBoxColumn1, Me.DatumSKto1DataGridViewTextBoxColumn, Me.ProzSkto1DataGridViewTextBoxColumn1, Me.BetragSkto1DataGridViewTextBoxColumn, Me.TgSkto2DataGridViewTextBoxColumn1, Me.DatumSkto2DataGridViewTextBoxColumn, Me.ProzSkto2DataGridViewTextBoxColumn1, Me.BetragSkto2DataGridViewTextBoxColumn, Me.FesterTagDataGridViewTextBoxColumn1, Me.DatumFTDataGridViewTextBoxColumn, Me.BetragFTDataGridViewTextBoxColumn, Me.MahnstufeDataGridViewTextBoxColumn, Me.BetraggezahltDataGridViewTextBoxColumn, Me.BetragOffenDataGridViewTextBoxColumn, Me.GewSkontiDataGridViewTextBoxColumn, Me.ErledigtDataGridViewCheckBoxColumn})
        Me.BuchungenDataGridView.DataSource = Me.BuchungenBindingSource1
        Me.BuchungenDataGridView.Visible = False
        Me.BuchungenDataGridView.Location = New System.Drawing.Point(0, 591)
        Me.BuchungenDataGridView.MultiSelect = False
        Me.BuchungenDataGridView.Name = "BuchungenDataGridView"
        Me.BuchungenDataGridView.ReadOnly = True
        Me.BuchungenDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BuchungenDataGridView.Size = New System.Drawing.Size(300, 100)
        Me.BuchungenDataGridView.TabIndex = 18
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgangsartDataGridViewTextBoxColumn
        '
        Me.VorgangsartDataGridViewTextBoxColumn.DataPropertyName = "Vorgangsart"
        Me.VorgangsartDataGridViewTextBoxColumn.HeaderText = "Vorgangsart"
        Me.VorgangsartDataGridViewTextBoxColumn.Name = "VorgangsartDataGridViewTextBoxColumn"
        Me.VorgangsartDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VorgangsnummerDataGridViewTextBoxColumn
        '
        Me.VorgangsnummerDataGridViewTextBoxColumn.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerDataGridViewTextBoxColumn.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerDataGridViewTextBoxColumn.Name = "VorgangsnummerDataGridViewTextBoxColumn"
        Me.VorgangsnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KundenNrDataGridViewTextBoxColumn
        '
        Me.KundenNrDataGridViewTextBoxColumn.DataPropertyName = "KundenNr"
        Me.KundenNrDataGridViewTextBoxColumn.HeaderText = "KundenNr"
        Me.KundenNrDataGridViewTextBoxColumn.Name = "KundenNrDataGridViewTextBoxColumn"
        Me.KundenNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GedrucktDataGridViewCheckBoxColumn
        '
        Me.GedrucktDataGridViewCheckBoxColumn.DataPropertyName = "gedruckt"
        Me.GedrucktDataGridViewCheckBoxColumn.HeaderText = "gedruckt"
        Me.GedrucktDataGridViewCheckBoxColumn.Name = "GedrucktDataGridViewCheckBoxColumn"
        Me.GedrucktDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'DruckDatumDataGridViewTextBoxColumn
        '
        Me.DruckDatumDataGridViewTextBoxColumn.DataPropertyName = "DruckDatum"
        Me.DruckDatumDataGridViewTextBoxColumn.HeaderText = "DruckDatum"
        Me.DruckDatumDataGridViewTextBoxColumn.Name = "DruckDatumDataGridViewTextBoxColumn"
        Me.DruckDatumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ImRABuchDataGridViewCheckBoxColumn
        '
        Me.ImRABuchDataGridViewCheckBoxColumn.DataPropertyName = "imRABuch"
        Me.ImRABuchDataGridViewCheckBoxColumn.HeaderText = "imRABuch"
        Me.ImRABuchDataGridViewCheckBoxColumn.Name = "ImRABuchDataGridViewCheckBoxColumn"
        Me.ImRABuchDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'StatusDataGridViewTextBoxColumn
        '
        Me.StatusDataGridViewTextBoxColumn.DataPropertyName = "Status"
        Me.StatusDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusDataGridViewTextBoxColumn.Name = "StatusDataGridViewTextBoxColumn"
        Me.StatusDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BenutzerDataGridViewTextBoxColumn
        '
        Me.BenutzerDataGridViewTextBoxColumn.DataPropertyName = "Benutzer"
        Me.BenutzerDataGridViewTextBoxColumn.HeaderText = "Benutzer"
        Me.BenutzerDataGridViewTextBoxColumn.Name = "BenutzerDataGridViewTextBoxColumn"
        Me.BenutzerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EKSummeDataGridViewTextBoxColumn
        '
        Me.EKSummeDataGridViewTextBoxColumn.DataPropertyName = "EKSumme"
        Me.EKSummeDataGridViewTextBoxColumn.HeaderText = "EKSumme"
        Me.EKSummeDataGridViewTextBoxColumn.Name = "EKSummeDataGridViewTextBoxColumn"
        Me.EKSummeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VKSummeDataGridViewTextBoxColumn
        '
        Me.VKSummeDataGridViewTextBoxColumn.DataPropertyName = "VKSumme"
        Me.VKSummeDataGridViewTextBoxColumn.HeaderText = "VKSumme"
        Me.VKSummeDataGridViewTextBoxColumn.Name = "VKSummeDataGridViewTextBoxColumn"
        Me.VKSummeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VKSummeRabDataGridViewTextBoxColumn
        '
        Me.VKSummeRabDataGridViewTextBoxColumn.DataPropertyName = "VKSummeRab"
        Me.VKSummeRabDataGridViewTextBoxColumn.HeaderText = "VKSummeRab"
        Me.VKSummeRabDataGridViewTextBoxColumn.Name = "VKSummeRabDataGridViewTextBoxColumn"
        Me.VKSummeRabDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BruttoKalkDataGridViewCheckBoxColumn
        '
        Me.BruttoKalkDataGridViewCheckBoxColumn.DataPropertyName = "BruttoKalk"
        Me.BruttoKalkDataGridViewCheckBoxColumn.HeaderText = "BruttoKalk"
        Me.BruttoKalkDataGridViewCheckBoxColumn.Name = "BruttoKalkDataGridViewCheckBoxColumn"
        Me.BruttoKalkDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'RabattDataGridViewTextBoxColumn1
        '
        Me.RabattDataGridViewTextBoxColumn1.DataPropertyName = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn1.HeaderText = "Rabatt"
        Me.RabattDataGridViewTextBoxColumn1.Name = "RabattDataGridViewTextBoxColumn1"
        Me.RabattDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SteuerSatzNrDataGridViewTextBoxColumn2
        '
        Me.SteuerSatzNrDataGridViewTextBoxColumn2.DataPropertyName = "SteuerSatzNr"
        Me.SteuerSatzNrDataGridViewTextBoxColumn2.HeaderText = "SteuerSatzNr"
        Me.SteuerSatzNrDataGridViewTextBoxColumn2.Name = "SteuerSatzNrDataGridViewTextBoxColumn2"
        Me.SteuerSatzNrDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'RODataGridViewCheckBoxColumn
        '
        Me.RODataGridViewCheckBoxColumn.DataPropertyName = "RO"
        Me.RODataGridViewCheckBoxColumn.HeaderText = "RO"
        Me.RODataGridViewCheckBoxColumn.Name = "RODataGridViewCheckBoxColumn"
        Me.RODataGridViewCheckBoxColumn.ReadOnly = True
        '
        'GebuchtDataGridViewCheckBoxColumn
        '
        Me.GebuchtDataGridViewCheckBoxColumn.DataPropertyName = "Gebucht"
        Me.GebuchtDataGridViewCheckBoxColumn.HeaderText = "Gebucht"
        Me.GebuchtDataGridViewCheckBoxColumn.Name = "GebuchtDataGridViewCheckBoxColumn"
        Me.GebuchtDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'AbgeschlossenDataGridViewCheckBoxColumn
        '
        Me.AbgeschlossenDataGridViewCheckBoxColumn.DataPropertyName = "abgeschlossen"
        Me.AbgeschlossenDataGridViewCheckBoxColumn.HeaderText = "abgeschlossen"
        Me.AbgeschlossenDataGridViewCheckBoxColumn.Name = "AbgeschlossenDataGridViewCheckBoxColumn"
        Me.AbgeschlossenDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'OffizielleVorgangsnummerDataGridViewTextBoxColumn
        '
        Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn.DataPropertyName = "offizielleVorgangsnummer"
        Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn.HeaderText = "offizielleVorgangsnummer"
        Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn.Name = "OffizielleVorgangsnummerDataGridViewTextBoxColumn"
        Me.OffizielleVorgangsnummerDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuerbetragDataGridViewTextBoxColumn
        '
        Me.SteuerbetragDataGridViewTextBoxColumn.DataPropertyName = "Steuerbetrag"
        Me.SteuerbetragDataGridViewTextBoxColumn.HeaderText = "Steuerbetrag"
        Me.SteuerbetragDataGridViewTextBoxColumn.Name = "SteuerbetragDataGridViewTextBoxColumn"
        Me.SteuerbetragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BruttobetragDataGridViewTextBoxColumn
        '
        Me.BruttobetragDataGridViewTextBoxColumn.DataPropertyName = "Bruttobetrag"
        Me.BruttobetragDataGridViewTextBoxColumn.HeaderText = "Bruttobetrag"
        Me.BruttobetragDataGridViewTextBoxColumn.Name = "BruttobetragDataGridViewTextBoxColumn"
        Me.BruttobetragDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuerSatzDataGridViewTextBoxColumn
        '
        Me.SteuerSatzDataGridViewTextBoxColumn.DataPropertyName = "SteuerSatz"
        Me.SteuerSatzDataGridViewTextBoxColumn.HeaderText = "SteuerSatz"
        Me.SteuerSatzDataGridViewTextBoxColumn.Name = "SteuerSatzDataGridViewTextBoxColumn"
        Me.SteuerSatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MailDataGridViewTextBoxColumn1
        '
        Me.MailDataGridViewTextBoxColumn1.DataPropertyName = "Mail"
        Me.MailDataGridViewTextBoxColumn1.HeaderText = "Mail"
        Me.MailDataGridViewTextBoxColumn1.Name = "MailDataGridViewTextBoxColumn1"
        Me.MailDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ZBNrDataGridViewTextBoxColumn
        '
        Me.ZBNrDataGridViewTextBoxColumn.DataPropertyName = "ZBNr"
        Me.ZBNrDataGridViewTextBoxColumn.HeaderText = "ZBNr"
        Me.ZBNrDataGridViewTextBoxColumn.Name = "ZBNrDataGridViewTextBoxColumn"
        Me.ZBNrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn2
        '
        Me.TextDataGridViewTextBoxColumn2.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn2.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn2.Name = "TextDataGridViewTextBoxColumn2"
        Me.TextDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TgNettoDataGridViewTextBoxColumn1
        '
        Me.TgNettoDataGridViewTextBoxColumn1.DataPropertyName = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn1.HeaderText = "TgNetto"
        Me.TgNettoDataGridViewTextBoxColumn1.Name = "TgNettoDataGridViewTextBoxColumn1"
        Me.TgNettoDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DatumNettoDataGridViewTextBoxColumn
        '
        Me.DatumNettoDataGridViewTextBoxColumn.DataPropertyName = "DatumNetto"
        Me.DatumNettoDataGridViewTextBoxColumn.HeaderText = "DatumNetto"
        Me.DatumNettoDataGridViewTextBoxColumn.Name = "DatumNettoDataGridViewTextBoxColumn"
        Me.DatumNettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BetragNettoDataGridViewTextBoxColumn
        '
        Me.BetragNettoDataGridViewTextBoxColumn.DataPropertyName = "BetragNetto"
        Me.BetragNettoDataGridViewTextBoxColumn.HeaderText = "BetragNetto"
        Me.BetragNettoDataGridViewTextBoxColumn.Name = "BetragNettoDataGridViewTextBoxColumn"
        Me.BetragNettoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto1DataGridViewTextBoxColumn1
        '
        Me.TgSkto1DataGridViewTextBoxColumn1.DataPropertyName = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn1.HeaderText = "TgSkto1"
        Me.TgSkto1DataGridViewTextBoxColumn1.Name = "TgSkto1DataGridViewTextBoxColumn1"
        Me.TgSkto1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DatumSKto1DataGridViewTextBoxColumn
        '
        Me.DatumSKto1DataGridViewTextBoxColumn.DataPropertyName = "DatumSKto1"
        Me.DatumSKto1DataGridViewTextBoxColumn.HeaderText = "DatumSKto1"
        Me.DatumSKto1DataGridViewTextBoxColumn.Name = "DatumSKto1DataGridViewTextBoxColumn"
        Me.DatumSKto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto1DataGridViewTextBoxColumn1
        '
        Me.ProzSkto1DataGridViewTextBoxColumn1.DataPropertyName = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn1.HeaderText = "ProzSkto1"
        Me.ProzSkto1DataGridViewTextBoxColumn1.Name = "ProzSkto1DataGridViewTextBoxColumn1"
        Me.ProzSkto1DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BetragSkto1DataGridViewTextBoxColumn
        '
        Me.BetragSkto1DataGridViewTextBoxColumn.DataPropertyName = "BetragSkto1"
        Me.BetragSkto1DataGridViewTextBoxColumn.HeaderText = "BetragSkto1"
        Me.BetragSkto1DataGridViewTextBoxColumn.Name = "BetragSkto1DataGridViewTextBoxColumn"
        Me.BetragSkto1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'TgSkto2DataGridViewTextBoxColumn1
        '
        Me.TgSkto2DataGridViewTextBoxColumn1.DataPropertyName = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn1.HeaderText = "TgSkto2"
        Me.TgSkto2DataGridViewTextBoxColumn1.Name = "TgSkto2DataGridViewTextBoxColumn1"
        Me.TgSkto2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DatumSkto2DataGridViewTextBoxColumn
        '
        Me.DatumSkto2DataGridViewTextBoxColumn.DataPropertyName = "DatumSkto2"
        Me.DatumSkto2DataGridViewTextBoxColumn.HeaderText = "DatumSkto2"
        Me.DatumSkto2DataGridViewTextBoxColumn.Name = "DatumSkto2DataGridViewTextBoxColumn"
        Me.DatumSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProzSkto2DataGridViewTextBoxColumn1
        '
        Me.ProzSkto2DataGridViewTextBoxColumn1.DataPropertyName = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn1.HeaderText = "ProzSkto2"
        Me.ProzSkto2DataGridViewTextBoxColumn1.Name = "ProzSkto2DataGridViewTextBoxColumn1"
        Me.ProzSkto2DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'BetragSkto2DataGridViewTextBoxColumn
        '
        Me.BetragSkto2DataGridViewTextBoxColumn.DataPropertyName = "BetragSkto2"
        Me.BetragSkto2DataGridViewTextBoxColumn.HeaderText = "BetragSkto2"
        Me.BetragSkto2DataGridViewTextBoxColumn.Name = "BetragSkto2DataGridViewTextBoxColumn"
        Me.BetragSkto2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'FesterTagDataGridViewTextBoxColumn1
        '
        Me.FesterTagDataGridViewTextBoxColumn1.DataPropertyName = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn1.HeaderText = "FesterTag"
        Me.FesterTagDataGridViewTextBoxColumn1.Name = "FesterTagDataGridViewTextBoxColumn1"
        Me.FesterTagDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DatumFTDataGridViewTextBoxColumn
        '
        Me.DatumFTDataGridViewTextBoxColumn.DataPropertyName = "DatumFT"
        Me.DatumFTDataGridViewTextBoxColumn.HeaderText = "DatumFT"
        Me.DatumFTDataGridViewTextBoxColumn.Name = "DatumFTDataGridViewTextBoxColumn"
        Me.DatumFTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BetragFTDataGridViewTextBoxColumn
        '
        Me.BetragFTDataGridViewTextBoxColumn.DataPropertyName = "BetragFT"
        Me.BetragFTDataGridViewTextBoxColumn.HeaderText = "BetragFT"
        Me.BetragFTDataGridViewTextBoxColumn.Name = "BetragFTDataGridViewTextBoxColumn"
        Me.BetragFTDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MahnstufeDataGridViewTextBoxColumn
        '
        Me.MahnstufeDataGridViewTextBoxColumn.DataPropertyName = "Mahnstufe"
        Me.MahnstufeDataGridViewTextBoxColumn.HeaderText = "Mahnstufe"
        Me.MahnstufeDataGridViewTextBoxColumn.Name = "MahnstufeDataGridViewTextBoxColumn"
        Me.MahnstufeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BetraggezahltDataGridViewTextBoxColumn
        '
        Me.BetraggezahltDataGridViewTextBoxColumn.DataPropertyName = "Betraggezahlt"
        Me.BetraggezahltDataGridViewTextBoxColumn.HeaderText = "Betraggezahlt"
        Me.BetraggezahltDataGridViewTextBoxColumn.Name = "BetraggezahltDataGridViewTextBoxColumn"
        Me.BetraggezahltDataGridViewTextBoxColumn.ReadOnly = True
        '
        'BetragOffenDataGridViewTextBoxColumn
        '
        Me.BetragOffenDataGridViewTextBoxColumn.DataPropertyName = "BetragOffen"
        Me.BetragOffenDataGridViewTextBoxColumn.HeaderText = "BetragOffen"
        Me.BetragOffenDataGridViewTextBoxColumn.Name = "BetragOffenDataGridViewTextBoxColumn"
        Me.BetragOffenDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GewSkontiDataGridViewTextBoxColumn
        '
        Me.GewSkontiDataGridViewTextBoxColumn.DataPropertyName = "gewSkonti"
        Me.GewSkontiDataGridViewTextBoxColumn.HeaderText = "gewSkonti"
        Me.GewSkontiDataGridViewTextBoxColumn.Name = "GewSkontiDataGridViewTextBoxColumn"
        Me.GewSkontiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ErledigtDataGridViewCheckBoxColumn
        '
        Me.ErledigtDataGridViewCheckBoxColumn.DataPropertyName = "erledigt"
        Me.ErledigtDataGridViewCheckBoxColumn.HeaderText = "erledigt"
        Me.ErledigtDataGridViewCheckBoxColumn.Name = "ErledigtDataGridViewCheckBoxColumn"
        Me.ErledigtDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'PrintConfigDataGridView
        '
        Me.PrintConfigDataGridView.AllowUserToAddRows = False
        Me.PrintConfigDataGridView.AllowUserToDeleteRows = False
        Me.PrintConfigDataGridView.AutoGenerateColumns = False
        Me.PrintConfigDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrintConfigDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PC, Me.VorgangsArtDruck, Me.Anzahl1, Me.DruckerOriginal, Me.Anzahl2, Me.DruckerKopie, Me.mitVorschau})
        Me.PrintConfigDataGridView.DataSource = Me.PrintConfigBindingSource
        Me.PrintConfigDataGridView.Visible = False
        Me.PrintConfigDataGridView.Location = New System.Drawing.Point(0, 591)
        Me.PrintConfigDataGridView.MultiSelect = False
        Me.PrintConfigDataGridView.Name = "PrintConfigDataGridView"
        Me.PrintConfigDataGridView.ReadOnly = True
        Me.PrintConfigDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PrintConfigDataGridView.Size = New System.Drawing.Size(300, 100)
        Me.PrintConfigDataGridView.TabIndex = 19
        '
        'PC
        '
        Me.PC.DataPropertyName = "PC"
        Me.PC.HeaderText = "PC"
        Me.PC.Name = "PC"
        Me.PC.ReadOnly = True
        '
        'VorgangsArtDruck
        '
        Me.VorgangsArtDruck.DataPropertyName = "VorgangsArt"
        Me.VorgangsArtDruck.HeaderText = "VorgangsArt"
        Me.VorgangsArtDruck.Name = "VorgangsArtDruck"
        Me.VorgangsArtDruck.ReadOnly = True
        '
        'Anzahl1
        '
        Me.Anzahl1.DataPropertyName = "Anzahl1"
        Me.Anzahl1.HeaderText = "Anzahl1"
        Me.Anzahl1.Name = "Anzahl1"
        Me.Anzahl1.ReadOnly = True
        '
        'DruckerOriginal
        '
        Me.DruckerOriginal.DataPropertyName = "DruckerOriginal"
        Me.DruckerOriginal.HeaderText = "DruckerOriginal"
        Me.DruckerOriginal.Name = "DruckerOriginal"
        Me.DruckerOriginal.ReadOnly = True
        '
        'Anzahl2
        '
        Me.Anzahl2.DataPropertyName = "Anzahl2"
        Me.Anzahl2.HeaderText = "Anzahl2"
        Me.Anzahl2.Name = "Anzahl2"
        Me.Anzahl2.ReadOnly = True
        '
        'DruckerKopie
        '
        Me.DruckerKopie.DataPropertyName = "DruckerKopie"
        Me.DruckerKopie.HeaderText = "DruckerKopie"
        Me.DruckerKopie.Name = "DruckerKopie"
        Me.DruckerKopie.ReadOnly = True
        '
        'mitVorschau
        '
        Me.mitVorschau.DataPropertyName = "mitVorschau"
        Me.mitVorschau.HeaderText = "mitVorschau"
        Me.mitVorschau.Name = "mitVorschau"
        Me.mitVorschau.ReadOnly = True
        '
        'AbschlägeDataGridView
        '
        Me.AbschlägeDataGridView.AllowUserToAddRows = False
        Me.AbschlägeDataGridView.AllowUserToDeleteRows = False
        Me.AbschlägeDataGridView.AutoGenerateColumns = False
        Me.AbschlägeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AbschlägeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.AbschlägeDataGridView.DataSource = Me.AbschlägeBindingSource
        Me.AbschlägeDataGridView.Visible = False
        Me.AbschlägeDataGridView.Location = New System.Drawing.Point(0, 591)
        Me.AbschlägeDataGridView.MultiSelect = False
        Me.AbschlägeDataGridView.Name = "AbschlägeDataGridView"
        Me.AbschlägeDataGridView.ReadOnly = True
        Me.AbschlägeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AbschlägeDataGridView.Size = New System.Drawing.Size(300, 100)
        Me.AbschlägeDataGridView.TabIndex = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "KundenNr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "KundenNr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vorgangsnummer"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "VKSummeRab"
        Me.DataGridViewTextBoxColumn5.HeaderText = "VKSummeRab"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn6.HeaderText = "offizielleVorgangsnummer"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.KNrTextBox)
        Me.GroupBox1.Controls.Add(Me.KdeSuchButton)
        Me.GroupBox1.Controls.Add(Me.ButtonKde)
        Me.GroupBox1.Controls.Add(Me.KNrStammTextBox)
        Me.GroupBox1.Controls.Add(Me.BruttoKalkStammCheckBox)
        Me.GroupBox1.Controls.Add(Me.SteuersatzNrStammTextBox)
        Me.GroupBox1.Controls.Add(Me.ZBNrStammTextBox)
        Me.GroupBox1.Controls.Add(Me.RabattStammTextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.AnredeTextBox)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.OberbegriffTextBox)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Name1TextBox)
        Me.GroupBox1.Controls.Add(Me.Name2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.StrasseTextBox)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.PLZTextBox)
        Me.GroupBox1.Controls.Add(Me.OrtTextBox)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Tel1TextBox)
        Me.GroupBox1.Controls.Add(Me.Tel2TextBox)
        Me.GroupBox1.Controls.Add(Me.FunkTextBox)
        Me.GroupBox1.Controls.Add(Me.FaxTextBox)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.MailTextBox)
        Me.GroupBox1.Controls.Add(Me.ButtonSuchMail)
        Me.GroupBox1.Controls.Add(Me.ButtonFirma)
        Me.GroupBox1.Controls.Add(Me.ButtonArt)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 230)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kunde"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Kd.-Nr."
        '
        'KNrTextBox
        '
        Me.KNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "KundenNr", True))
        Me.KNrTextBox.Location = New System.Drawing.Point(70, 16)
        Me.KNrTextBox.Name = "KNrTextBox"
        Me.KNrTextBox.Size = New System.Drawing.Size(70, 20)
        Me.KNrTextBox.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.KNrTextBox, "Kundennummer")
        '
        'KdeSuchButton
        '
        Me.KdeSuchButton.Location = New System.Drawing.Point(145, 14)
        Me.KdeSuchButton.Name = "KdeSuchButton"
        Me.KdeSuchButton.Size = New System.Drawing.Size(75, 23)
        Me.KdeSuchButton.TabIndex = 24
        Me.KdeSuchButton.Text = "Suchen"
        Me.KdeSuchButton.UseVisualStyleBackColor = True
        '
        'ButtonKde
        '
        Me.ButtonKde.Location = New System.Drawing.Point(225, 14)
        Me.ButtonKde.Name = "ButtonKde"
        Me.ButtonKde.Size = New System.Drawing.Size(100, 23)
        Me.ButtonKde.TabIndex = 25
        Me.ButtonKde.Text = "Kundenstamm"
        Me.ButtonKde.UseVisualStyleBackColor = True
        '
        'KNrStammTextBox
        '
        Me.KNrStammTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "KNr", True))
        Me.KNrStammTextBox.Visible = False
        Me.KNrStammTextBox.Location = New System.Drawing.Point(330, 16)
        Me.KNrStammTextBox.Name = "KNrStammTextBox"
        Me.KNrStammTextBox.Size = New System.Drawing.Size(50, 20)
        Me.KNrStammTextBox.TabIndex = 26
        '
        'BruttoKalkStammCheckBox
        '
        Me.BruttoKalkStammCheckBox.AutoSize = True
        Me.BruttoKalkStammCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.KundenBindingSource, "Bruttoerfassung", True))
        Me.BruttoKalkStammCheckBox.Visible = False
        Me.BruttoKalkStammCheckBox.Location = New System.Drawing.Point(385, 18)
        Me.BruttoKalkStammCheckBox.Name = "BruttoKalkStammCheckBox"
        Me.BruttoKalkStammCheckBox.Size = New System.Drawing.Size(20, 17)
        Me.BruttoKalkStammCheckBox.TabIndex = 27
        '
        'SteuersatzNrStammTextBox
        '
        Me.SteuersatzNrStammTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "SteuersatzNr", True))
        Me.SteuersatzNrStammTextBox.Visible = False
        Me.SteuersatzNrStammTextBox.Location = New System.Drawing.Point(410, 16)
        Me.SteuersatzNrStammTextBox.Name = "SteuersatzNrStammTextBox"
        Me.SteuersatzNrStammTextBox.Size = New System.Drawing.Size(40, 20)
        Me.SteuersatzNrStammTextBox.TabIndex = 28
        '
        'ZBNrStammTextBox
        '
        Me.ZBNrStammTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "StandardZBNr", True))
        Me.ZBNrStammTextBox.Visible = False
        Me.ZBNrStammTextBox.Location = New System.Drawing.Point(455, 16)
        Me.ZBNrStammTextBox.Name = "ZBNrStammTextBox"
        Me.ZBNrStammTextBox.Size = New System.Drawing.Size(40, 20)
        Me.ZBNrStammTextBox.TabIndex = 29
        '
        'RabattStammTextBox
        '
        Me.RabattStammTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Rabatt", True))
        Me.RabattStammTextBox.Visible = False
        Me.RabattStammTextBox.Location = New System.Drawing.Point(500, 16)
        Me.RabattStammTextBox.Name = "RabattStammTextBox"
        Me.RabattStammTextBox.Size = New System.Drawing.Size(40, 20)
        Me.RabattStammTextBox.TabIndex = 30
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Anrede"
        '
        'AnredeTextBox
        '
        Me.AnredeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Anrede", True))
        Me.AnredeTextBox.Location = New System.Drawing.Point(70, 42)
        Me.AnredeTextBox.Name = "AnredeTextBox"
        Me.AnredeTextBox.Size = New System.Drawing.Size(120, 20)
        Me.AnredeTextBox.TabIndex = 32
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(200, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Oberbegriff"
        '
        'OberbegriffTextBox
        '
        Me.OberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Oberbegriff", True))
        Me.OberbegriffTextBox.Location = New System.Drawing.Point(270, 42)
        Me.OberbegriffTextBox.Name = "OberbegriffTextBox"
        Me.OberbegriffTextBox.Size = New System.Drawing.Size(320, 20)
        Me.OberbegriffTextBox.TabIndex = 34
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Name"
        '
        'Name1TextBox
        '
        Me.Name1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Name1", True))
        Me.Name1TextBox.Location = New System.Drawing.Point(70, 68)
        Me.Name1TextBox.Name = "Name1TextBox"
        Me.Name1TextBox.Size = New System.Drawing.Size(255, 20)
        Me.Name1TextBox.TabIndex = 36
        '
        'Name2TextBox
        '
        Me.Name2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Name2", True))
        Me.Name2TextBox.Location = New System.Drawing.Point(330, 68)
        Me.Name2TextBox.Name = "Name2TextBox"
        Me.Name2TextBox.Size = New System.Drawing.Size(260, 20)
        Me.Name2TextBox.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Straße"
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(70, 94)
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(255, 20)
        Me.StrasseTextBox.TabIndex = 39
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "PLZ / Ort"
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(70, 120)
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PLZTextBox.TabIndex = 41
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(135, 120)
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(190, 20)
        Me.OrtTextBox.TabIndex = 42
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Tel. / Fax"
        '
        'Tel1TextBox
        '
        Me.Tel1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel1", True))
        Me.Tel1TextBox.Location = New System.Drawing.Point(70, 146)
        Me.Tel1TextBox.Name = "Tel1TextBox"
        Me.Tel1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tel1TextBox.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.Tel1TextBox, "Telefon 1")
        '
        'Tel2TextBox
        '
        Me.Tel2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Tel2", True))
        Me.Tel2TextBox.Location = New System.Drawing.Point(175, 146)
        Me.Tel2TextBox.Name = "Tel2TextBox"
        Me.Tel2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tel2TextBox.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.Tel2TextBox, "Telefon 2")
        '
        'FunkTextBox
        '
        Me.FunkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Funk", True))
        Me.FunkTextBox.Location = New System.Drawing.Point(280, 146)
        Me.FunkTextBox.Name = "FunkTextBox"
        Me.FunkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FunkTextBox.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.FunkTextBox, "Funk")
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundenBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(385, 146)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FaxTextBox.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.FaxTextBox, "Fax")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 175)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Mail"
        '
        'MailTextBox
        '
        Me.MailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Mail", True))
        Me.MailTextBox.Location = New System.Drawing.Point(70, 172)
        Me.MailTextBox.Name = "MailTextBox"
        Me.MailTextBox.Size = New System.Drawing.Size(155, 20)
        Me.MailTextBox.TabIndex = 49
        '
        'ButtonSuchMail
        '
        Me.ButtonSuchMail.Location = New System.Drawing.Point(230, 170)
        Me.ButtonSuchMail.Name = "ButtonSuchMail"
        Me.ButtonSuchMail.Size = New System.Drawing.Size(110, 23)
        Me.ButtonSuchMail.TabIndex = 50
        Me.ButtonSuchMail.Text = "Ansprechpartner"
        Me.ButtonSuchMail.UseVisualStyleBackColor = True
        '
        'ButtonFirma
        '
        Me.ButtonFirma.Location = New System.Drawing.Point(6, 200)
        Me.ButtonFirma.Name = "ButtonFirma"
        Me.ButtonFirma.Size = New System.Drawing.Size(80, 23)
        Me.ButtonFirma.TabIndex = 51
        Me.ButtonFirma.Text = "Firma"
        Me.ButtonFirma.UseVisualStyleBackColor = True
        '
        'ButtonArt
        '
        Me.ButtonArt.Location = New System.Drawing.Point(91, 200)
        Me.ButtonArt.Name = "ButtonArt"
        Me.ButtonArt.Size = New System.Drawing.Size(80, 23)
        Me.ButtonArt.TabIndex = 52
        Me.ButtonArt.Text = "Artikel"
        Me.ButtonArt.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.DataSource = Me.LinksBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.ValueMember = "Link"
        Me.ComboBox1.Location = New System.Drawing.Point(176, 201)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Links")
        '
        'EinstellungenBox
        '
        Me.EinstellungenBox.Controls.Add(Me.DataGridViewStSatz)
        Me.EinstellungenBox.Controls.Add(Me.Label10)
        Me.EinstellungenBox.Controls.Add(Me.VorgangsartTextBox)
        Me.EinstellungenBox.Controls.Add(Me.VorgangsnummerTextBox)
        Me.EinstellungenBox.Controls.Add(Me.Label11)
        Me.EinstellungenBox.Controls.Add(Me.VorgangsDatumDateTimePicker)
        Me.EinstellungenBox.Controls.Add(Me.BruttoKalkCheckBox)
        Me.EinstellungenBox.Controls.Add(Me.GedrucktCheckBox)
        Me.EinstellungenBox.Controls.Add(Me.DruckDatumDateTimePicker)
        Me.EinstellungenBox.Controls.Add(Me.Label14)
        Me.EinstellungenBox.Controls.Add(Me.RabattTextBox)
        Me.EinstellungenBox.Controls.Add(Me.ButtonReset)
        Me.EinstellungenBox.Controls.Add(Me.Label19)
        Me.EinstellungenBox.Controls.Add(Me.ZBNrTextBox)
        Me.EinstellungenBox.Controls.Add(Me.ZBSuchButton)
        Me.EinstellungenBox.Controls.Add(Me.ZBTextBox)
        Me.EinstellungenBox.Controls.Add(Me.Label22)
        Me.EinstellungenBox.Controls.Add(Me.SteuerSatzNrTextBox)
        Me.EinstellungenBox.Controls.Add(Me.STSuchButton)
        Me.EinstellungenBox.Controls.Add(Me.StSatzTextBox)
        Me.EinstellungenBox.Controls.Add(Me.SteuerTextBox)
        Me.EinstellungenBox.Controls.Add(Me.TexteButton)
        Me.EinstellungenBox.Controls.Add(Me.VortextTextBox)
        Me.EinstellungenBox.Controls.Add(Me.EndtextTextBox)
        Me.EinstellungenBox.Location = New System.Drawing.Point(606, 3)
        Me.EinstellungenBox.Name = "EinstellungenBox"
        Me.EinstellungenBox.Size = New System.Drawing.Size(400, 230)
        Me.EinstellungenBox.TabIndex = 54
        Me.EinstellungenBox.TabStop = False
        Me.EinstellungenBox.Text = "Vorgang"
        '
        'DataGridViewStSatz
        '
        Me.DataGridViewStSatz.AllowUserToAddRows = False
        Me.DataGridViewStSatz.AllowUserToDeleteRows = False
        Me.DataGridViewStSatz.AutoGenerateColumns = False
        Me.DataGridViewStSatz.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewStSatz.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn1, Me.TextDataGridViewTextBoxColumn1, Me.StSatzDataGridViewTextBoxColumn})
        Me.DataGridViewStSatz.DataSource = Me.SteuerSaetzeBindingSource
        Me.DataGridViewStSatz.Visible = False
        Me.DataGridViewStSatz.Location = New System.Drawing.Point(6, 12)
        Me.DataGridViewStSatz.MultiSelect = False
        Me.DataGridViewStSatz.Name = "DataGridViewStSatz"
        Me.DataGridViewStSatz.ReadOnly = True
        Me.DataGridViewStSatz.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewStSatz.Size = New System.Drawing.Size(348, 103)
        Me.DataGridViewStSatz.TabIndex = 55
        '
        'NrDataGridViewTextBoxColumn1
        '
        Me.NrDataGridViewTextBoxColumn1.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn1.Name = "NrDataGridViewTextBoxColumn1"
        Me.NrDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'TextDataGridViewTextBoxColumn1
        '
        Me.TextDataGridViewTextBoxColumn1.DataPropertyName = "Text"
        Me.TextDataGridViewTextBoxColumn1.HeaderText = "Text"
        Me.TextDataGridViewTextBoxColumn1.Name = "TextDataGridViewTextBoxColumn1"
        Me.TextDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StSatzDataGridViewTextBoxColumn
        '
        Me.StSatzDataGridViewTextBoxColumn.DataPropertyName = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.HeaderText = "StSatz"
        Me.StSatzDataGridViewTextBoxColumn.Name = "StSatzDataGridViewTextBoxColumn"
        Me.StSatzDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 13)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Art / Nummer"
        '
        'VorgangsartTextBox
        '
        Me.VorgangsartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vorgangsart", True))
        Me.VorgangsartTextBox.ReadOnly = True
        Me.VorgangsartTextBox.Location = New System.Drawing.Point(90, 16)
        Me.VorgangsartTextBox.Name = "VorgangsartTextBox"
        Me.VorgangsartTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VorgangsartTextBox.TabIndex = 57
        '
        'VorgangsnummerTextBox
        '
        Me.VorgangsnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vorgangsnummer", True))
        Me.VorgangsnummerTextBox.ReadOnly = True
        Me.VorgangsnummerTextBox.Location = New System.Drawing.Point(195, 16)
        Me.VorgangsnummerTextBox.Name = "VorgangsnummerTextBox"
        Me.VorgangsnummerTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VorgangsnummerTextBox.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 13)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Datum"
        '
        'VorgangsDatumDateTimePicker
        '
        Me.VorgangsDatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.VorgangsDatumDateTimePicker.Location = New System.Drawing.Point(90, 42)
        Me.VorgangsDatumDateTimePicker.Name = "VorgangsDatumDateTimePicker"
        Me.VorgangsDatumDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.VorgangsDatumDateTimePicker.TabIndex = 60
        '
        'BruttoKalkCheckBox
        '
        Me.BruttoKalkCheckBox.AutoSize = True
        Me.BruttoKalkCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VorgaengeBindingSource, "BruttoKalk", True))
        Me.BruttoKalkCheckBox.Location = New System.Drawing.Point(220, 44)
        Me.BruttoKalkCheckBox.Name = "BruttoKalkCheckBox"
        Me.BruttoKalkCheckBox.Size = New System.Drawing.Size(130, 17)
        Me.BruttoKalkCheckBox.TabIndex = 61
        Me.BruttoKalkCheckBox.Text = "Bruttokalkulation"
        '
        'GedrucktCheckBox
        '
        Me.GedrucktCheckBox.AutoSize = True
        Me.GedrucktCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VorgaengeBindingSource, "gedruckt", True))
        Me.GedrucktCheckBox.Enabled = False
        Me.GedrucktCheckBox.Location = New System.Drawing.Point(6, 70)
        Me.GedrucktCheckBox.Name = "GedrucktCheckBox"
        Me.GedrucktCheckBox.Size = New System.Drawing.Size(80, 17)
        Me.GedrucktCheckBox.TabIndex = 62
        Me.GedrucktCheckBox.Text = "gedruckt"
        '
        'DruckDatumDateTimePicker
        '
        Me.DruckDatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DruckDatumDateTimePicker.Location = New System.Drawing.Point(90, 68)
        Me.DruckDatumDateTimePicker.Name = "DruckDatumDateTimePicker"
        Me.DruckDatumDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.DruckDatumDateTimePicker.TabIndex = 63
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Rabatt %"
        '
        'RabattTextBox
        '
        Me.RabattTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Rabatt", True))
        Me.RabattTextBox.Location = New System.Drawing.Point(90, 94)
        Me.RabattTextBox.Name = "RabattTextBox"
        Me.RabattTextBox.Size = New System.Drawing.Size(60, 20)
        Me.RabattTextBox.TabIndex = 65
        '
        'ButtonReset
        '
        Me.ButtonReset.Visible = False
        Me.ButtonReset.Location = New System.Drawing.Point(160, 92)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(75, 23)
        Me.ButtonReset.TabIndex = 66
        Me.ButtonReset.Text = "Reset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 13)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "Zahlungsbed."
        '
        'ZBNrTextBox
        '
        Me.ZBNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "ZBNr", True))
        Me.ZBNrTextBox.Location = New System.Drawing.Point(90, 120)
        Me.ZBNrTextBox.Name = "ZBNrTextBox"
        Me.ZBNrTextBox.Size = New System.Drawing.Size(40, 20)
        Me.ZBNrTextBox.TabIndex = 68
        '
        'ZBSuchButton
        '
        Me.ZBSuchButton.Location = New System.Drawing.Point(135, 118)
        Me.ZBSuchButton.Name = "ZBSuchButton"
        Me.ZBSuchButton.Size = New System.Drawing.Size(25, 23)
        Me.ZBSuchButton.TabIndex = 69
        Me.ZBSuchButton.Text = "..."
        Me.ZBSuchButton.UseVisualStyleBackColor = True
        '
        'ZBTextBox
        '
        Me.ZBTextBox.ReadOnly = True
        Me.ZBTextBox.Location = New System.Drawing.Point(165, 120)
        Me.ZBTextBox.Name = "ZBTextBox"
        Me.ZBTextBox.Size = New System.Drawing.Size(225, 20)
        Me.ZBTextBox.TabIndex = 70
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 149)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 13)
        Me.Label22.TabIndex = 71
        Me.Label22.Text = "Steuer"
        '
        'SteuerSatzNrTextBox
        '
        Me.SteuerSatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "SteuerSatzNr", True))
        Me.SteuerSatzNrTextBox.Location = New System.Drawing.Point(90, 146)
        Me.SteuerSatzNrTextBox.Name = "SteuerSatzNrTextBox"
        Me.SteuerSatzNrTextBox.Size = New System.Drawing.Size(40, 20)
        Me.SteuerSatzNrTextBox.TabIndex = 72
        '
        'STSuchButton
        '
        Me.STSuchButton.Location = New System.Drawing.Point(135, 144)
        Me.STSuchButton.Name = "STSuchButton"
        Me.STSuchButton.Size = New System.Drawing.Size(25, 23)
        Me.STSuchButton.TabIndex = 73
        Me.STSuchButton.Text = "..."
        Me.STSuchButton.UseVisualStyleBackColor = True
        '
        'StSatzTextBox
        '
        Me.StSatzTextBox.ReadOnly = True
        Me.StSatzTextBox.Location = New System.Drawing.Point(165, 146)
        Me.StSatzTextBox.Name = "StSatzTextBox"
        Me.StSatzTextBox.Size = New System.Drawing.Size(50, 20)
        Me.StSatzTextBox.TabIndex = 74
        '
        'SteuerTextBox
        '
        Me.SteuerTextBox.ReadOnly = True
        Me.SteuerTextBox.Location = New System.Drawing.Point(220, 146)
        Me.SteuerTextBox.Name = "SteuerTextBox"
        Me.SteuerTextBox.Size = New System.Drawing.Size(170, 20)
        Me.SteuerTextBox.TabIndex = 75
        '
        'TexteButton
        '
        Me.TexteButton.Location = New System.Drawing.Point(6, 174)
        Me.TexteButton.Name = "TexteButton"
        Me.TexteButton.Size = New System.Drawing.Size(120, 23)
        Me.TexteButton.TabIndex = 76
        Me.TexteButton.Text = "Vor- / Endtext"
        Me.TexteButton.UseVisualStyleBackColor = True
        '
        'VortextTextBox
        '
        Me.VortextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Vortext", True))
        Me.VortextTextBox.Visible = False
        Me.VortextTextBox.Location = New System.Drawing.Point(135, 176)
        Me.VortextTextBox.Name = "VortextTextBox"
        Me.VortextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.VortextTextBox.TabIndex = 77
        '
        'EndtextTextBox
        '
        Me.EndtextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Endtext", True))
        Me.EndtextTextBox.Visible = False
        Me.EndtextTextBox.Location = New System.Drawing.Point(260, 176)
        Me.EndtextTextBox.Name = "EndtextTextBox"
        Me.EndtextTextBox.Size = New System.Drawing.Size(120, 20)
        Me.EndtextTextBox.TabIndex = 78
        '
        'ListBoxFormulare
        '
        Me.ListBoxFormulare.Location = New System.Drawing.Point(1010, 6)
        Me.ListBoxFormulare.Name = "ListBoxFormulare"
        Me.ListBoxFormulare.Size = New System.Drawing.Size(254, 82)
        Me.ListBoxFormulare.TabIndex = 79
        '
        'DruckvorschauButton
        '
        Me.DruckvorschauButton.Location = New System.Drawing.Point(1010, 92)
        Me.DruckvorschauButton.Name = "DruckvorschauButton"
        Me.DruckvorschauButton.Size = New System.Drawing.Size(82, 23)
        Me.DruckvorschauButton.TabIndex = 80
        Me.DruckvorschauButton.Text = "Vorschau"
        Me.DruckvorschauButton.UseVisualStyleBackColor = True
        '
        'DruckButton
        '
        Me.DruckButton.Location = New System.Drawing.Point(1096, 92)
        Me.DruckButton.Name = "DruckButton"
        Me.DruckButton.Size = New System.Drawing.Size(82, 23)
        Me.DruckButton.TabIndex = 81
        Me.DruckButton.Text = "Drucken"
        Me.DruckButton.UseVisualStyleBackColor = True
        '
        'ButtonMail
        '
        Me.ButtonMail.Location = New System.Drawing.Point(1182, 92)
        Me.ButtonMail.Name = "ButtonMail"
        Me.ButtonMail.Size = New System.Drawing.Size(82, 23)
        Me.ButtonMail.TabIndex = 82
        Me.ButtonMail.Text = "Mail"
        Me.ButtonMail.UseVisualStyleBackColor = True
        '
        'MitVorschauCheckBox
        '
        Me.MitVorschauCheckBox.AutoSize = True
        Me.MitVorschauCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PrintConfigBindingSource, "mitVorschau", True))
        Me.MitVorschauCheckBox.Location = New System.Drawing.Point(1010, 121)
        Me.MitVorschauCheckBox.Name = "MitVorschauCheckBox"
        Me.MitVorschauCheckBox.Size = New System.Drawing.Size(110, 17)
        Me.MitVorschauCheckBox.TabIndex = 83
        Me.MitVorschauCheckBox.Text = "mit Vorschau"
        '
        'ButtonDesigner
        '
        Me.ButtonDesigner.Location = New System.Drawing.Point(1125, 118)
        Me.ButtonDesigner.Name = "ButtonDesigner"
        Me.ButtonDesigner.Size = New System.Drawing.Size(139, 23)
        Me.ButtonDesigner.TabIndex = 84
        Me.ButtonDesigner.Text = "Formular bearbeiten"
        Me.ButtonDesigner.UseVisualStyleBackColor = True
        '
        'DruckerOriginalLabel1
        '
        Me.DruckerOriginalLabel1.AutoSize = True
        Me.DruckerOriginalLabel1.Location = New System.Drawing.Point(1010, 147)
        Me.DruckerOriginalLabel1.Name = "DruckerOriginalLabel1"
        Me.DruckerOriginalLabel1.Size = New System.Drawing.Size(50, 13)
        Me.DruckerOriginalLabel1.TabIndex = 85
        Me.DruckerOriginalLabel1.Text = "Drucker:"
        '
        'Anzahl1NumericUpDown
        '
        Me.Anzahl1NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PrintConfigBindingSource, "Anzahl1", True))
        Me.Anzahl1NumericUpDown.Location = New System.Drawing.Point(1062, 144)
        Me.Anzahl1NumericUpDown.Name = "Anzahl1NumericUpDown"
        Me.Anzahl1NumericUpDown.Size = New System.Drawing.Size(40, 20)
        Me.Anzahl1NumericUpDown.TabIndex = 86
        Me.ToolTip1.SetToolTip(Me.Anzahl1NumericUpDown, "Anzahl Originale")
        '
        'DruckerOriginalLabel2
        '
        Me.DruckerOriginalLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintConfigBindingSource, "DruckerOriginal", True))
        Me.DruckerOriginalLabel2.Location = New System.Drawing.Point(1106, 147)
        Me.DruckerOriginalLabel2.Name = "DruckerOriginalLabel2"
        Me.DruckerOriginalLabel2.Size = New System.Drawing.Size(158, 13)
        Me.DruckerOriginalLabel2.TabIndex = 87
        Me.DruckerOriginalLabel2.Text = ""
        '
        'Anzahl2NumericUpDown
        '
        Me.Anzahl2NumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PrintConfigBindingSource, "Anzahl2", True))
        Me.Anzahl2NumericUpDown.Location = New System.Drawing.Point(1062, 168)
        Me.Anzahl2NumericUpDown.Name = "Anzahl2NumericUpDown"
        Me.Anzahl2NumericUpDown.Size = New System.Drawing.Size(40, 20)
        Me.Anzahl2NumericUpDown.TabIndex = 88
        Me.ToolTip1.SetToolTip(Me.Anzahl2NumericUpDown, "Anzahl Kopien")
        '
        'DruckerKopieLabel1
        '
        Me.DruckerKopieLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintConfigBindingSource, "DruckerKopie", True))
        Me.DruckerKopieLabel1.Location = New System.Drawing.Point(1106, 171)
        Me.DruckerKopieLabel1.Name = "DruckerKopieLabel1"
        Me.DruckerKopieLabel1.Size = New System.Drawing.Size(158, 13)
        Me.DruckerKopieLabel1.TabIndex = 89
        Me.DruckerKopieLabel1.Text = ""
        '
        'ButtonDruckerkonfig
        '
        Me.ButtonDruckerkonfig.Location = New System.Drawing.Point(1010, 192)
        Me.ButtonDruckerkonfig.Name = "ButtonDruckerkonfig"
        Me.ButtonDruckerkonfig.Size = New System.Drawing.Size(120, 23)
        Me.ButtonDruckerkonfig.TabIndex = 90
        Me.ButtonDruckerkonfig.Text = "Druckerkonfig."
        Me.ButtonDruckerkonfig.UseVisualStyleBackColor = True
        '
        'ButtonBuchen
        '
        Me.ButtonBuchen.Visible = False
        Me.ButtonBuchen.Location = New System.Drawing.Point(1135, 192)
        Me.ButtonBuchen.Name = "ButtonBuchen"
        Me.ButtonBuchen.Size = New System.Drawing.Size(129, 23)
        Me.ButtonBuchen.TabIndex = 91
        Me.ButtonBuchen.Text = "Buchen"
        Me.ButtonBuchen.UseVisualStyleBackColor = True
        '
        'ButtonAbschläge
        '
        Me.ButtonAbschläge.Location = New System.Drawing.Point(1010, 218)
        Me.ButtonAbschläge.Name = "ButtonAbschläge"
        Me.ButtonAbschläge.Size = New System.Drawing.Size(120, 23)
        Me.ButtonAbschläge.TabIndex = 92
        Me.ButtonAbschläge.Text = "Abschläge"
        Me.ButtonAbschläge.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(1135, 223)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(1010, 246)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 13)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = ""
        '
        'TextBoxAbschläge
        '
        Me.TextBoxAbschläge.ReadOnly = True
        Me.TextBoxAbschläge.Location = New System.Drawing.Point(1135, 243)
        Me.TextBoxAbschläge.Name = "TextBoxAbschläge"
        Me.TextBoxAbschläge.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxAbschläge.TabIndex = 95
        '
        'ButtonSpeichern
        '
        Me.ButtonSpeichern.Location = New System.Drawing.Point(1010, 266)
        Me.ButtonSpeichern.Name = "ButtonSpeichern"
        Me.ButtonSpeichern.Size = New System.Drawing.Size(120, 23)
        Me.ButtonSpeichern.TabIndex = 96
        Me.ButtonSpeichern.Text = "Speichern"
        Me.ButtonSpeichern.UseVisualStyleBackColor = True
        '
        'ButtonEnde
        '
        Me.ButtonEnde.Location = New System.Drawing.Point(1135, 266)
        Me.ButtonEnde.Name = "ButtonEnde"
        Me.ButtonEnde.Size = New System.Drawing.Size(129, 23)
        Me.ButtonEnde.TabIndex = 97
        Me.ButtonEnde.Text = "Ende"
        Me.ButtonEnde.UseVisualStyleBackColor = True
        '
        'GroupBoxButtons
        '
        Me.GroupBoxButtons.Controls.Add(Me.PosNeuButton)
        Me.GroupBoxButtons.Controls.Add(Me.PosNeuManButton)
        Me.GroupBoxButtons.Controls.Add(Me.PosNeuInsButton)
        Me.GroupBoxButtons.Controls.Add(Me.PosNeuInsManButton)
        Me.GroupBoxButtons.Controls.Add(Me.PosLoeschButton)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonPOS1)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonUP)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonDown)
        Me.GroupBoxButtons.Controls.Add(Me.ButtonEND)
        Me.GroupBoxButtons.Controls.Add(Me.NumButton)
        Me.GroupBoxButtons.Controls.Add(Me.Übknopf)
        Me.GroupBoxButtons.Location = New System.Drawing.Point(3, 729)
        Me.GroupBoxButtons.Name = "GroupBoxButtons"
        Me.GroupBoxButtons.Size = New System.Drawing.Size(600, 55)
        Me.GroupBoxButtons.TabIndex = 98
        Me.GroupBoxButtons.TabStop = False
        Me.GroupBoxButtons.Text = "Positionen"
        '
        'PosNeuButton
        '
        Me.PosNeuButton.Location = New System.Drawing.Point(6, 20)
        Me.PosNeuButton.Name = "PosNeuButton"
        Me.PosNeuButton.Size = New System.Drawing.Size(70, 25)
        Me.PosNeuButton.TabIndex = 99
        Me.PosNeuButton.Text = "Artikel"
        Me.PosNeuButton.UseVisualStyleBackColor = True
        '
        'PosNeuManButton
        '
        Me.PosNeuManButton.Location = New System.Drawing.Point(79, 20)
        Me.PosNeuManButton.Name = "PosNeuManButton"
        Me.PosNeuManButton.Size = New System.Drawing.Size(70, 25)
        Me.PosNeuManButton.TabIndex = 100
        Me.PosNeuManButton.Text = "Manuell"
        Me.PosNeuManButton.UseVisualStyleBackColor = True
        '
        'PosNeuInsButton
        '
        Me.PosNeuInsButton.Location = New System.Drawing.Point(152, 20)
        Me.PosNeuInsButton.Name = "PosNeuInsButton"
        Me.PosNeuInsButton.Size = New System.Drawing.Size(70, 25)
        Me.PosNeuInsButton.TabIndex = 101
        Me.PosNeuInsButton.Text = "Einf. Art."
        Me.PosNeuInsButton.UseVisualStyleBackColor = True
        '
        'PosNeuInsManButton
        '
        Me.PosNeuInsManButton.Location = New System.Drawing.Point(225, 20)
        Me.PosNeuInsManButton.Name = "PosNeuInsManButton"
        Me.PosNeuInsManButton.Size = New System.Drawing.Size(70, 25)
        Me.PosNeuInsManButton.TabIndex = 102
        Me.PosNeuInsManButton.Text = "Einf. man."
        Me.PosNeuInsManButton.UseVisualStyleBackColor = True
        '
        'PosLoeschButton
        '
        Me.PosLoeschButton.Location = New System.Drawing.Point(298, 20)
        Me.PosLoeschButton.Name = "PosLoeschButton"
        Me.PosLoeschButton.Size = New System.Drawing.Size(60, 25)
        Me.PosLoeschButton.TabIndex = 103
        Me.PosLoeschButton.Text = "Löschen"
        Me.PosLoeschButton.UseVisualStyleBackColor = True
        '
        'ButtonPOS1
        '
        Me.ButtonPOS1.Location = New System.Drawing.Point(361, 20)
        Me.ButtonPOS1.Name = "ButtonPOS1"
        Me.ButtonPOS1.Size = New System.Drawing.Size(35, 25)
        Me.ButtonPOS1.TabIndex = 104
        Me.ButtonPOS1.Text = "|<"
        Me.ButtonPOS1.UseVisualStyleBackColor = True
        '
        'ButtonUP
        '
        Me.ButtonUP.Location = New System.Drawing.Point(399, 20)
        Me.ButtonUP.Name = "ButtonUP"
        Me.ButtonUP.Size = New System.Drawing.Size(35, 25)
        Me.ButtonUP.TabIndex = 105
        Me.ButtonUP.Text = "<"
        Me.ButtonUP.UseVisualStyleBackColor = True
        '
        'ButtonDown
        '
        Me.ButtonDown.Location = New System.Drawing.Point(437, 20)
        Me.ButtonDown.Name = "ButtonDown"
        Me.ButtonDown.Size = New System.Drawing.Size(35, 25)
        Me.ButtonDown.TabIndex = 106
        Me.ButtonDown.Text = ">"
        Me.ButtonDown.UseVisualStyleBackColor = True
        '
        'ButtonEND
        '
        Me.ButtonEND.Location = New System.Drawing.Point(475, 20)
        Me.ButtonEND.Name = "ButtonEND"
        Me.ButtonEND.Size = New System.Drawing.Size(35, 25)
        Me.ButtonEND.TabIndex = 107
        Me.ButtonEND.Text = ">|"
        Me.ButtonEND.UseVisualStyleBackColor = True
        '
        'NumButton
        '
        Me.NumButton.Location = New System.Drawing.Point(513, 20)
        Me.NumButton.Name = "NumButton"
        Me.NumButton.Size = New System.Drawing.Size(40, 25)
        Me.NumButton.TabIndex = 108
        Me.NumButton.Text = "Nr."
        Me.NumButton.UseVisualStyleBackColor = True
        '
        'Übknopf
        '
        Me.Übknopf.Visible = False
        Me.Übknopf.Location = New System.Drawing.Point(556, 20)
        Me.Übknopf.Name = "Übknopf"
        Me.Übknopf.Size = New System.Drawing.Size(20, 25)
        Me.Übknopf.TabIndex = 109
        Me.Übknopf.Text = ""
        Me.Übknopf.UseVisualStyleBackColor = True
        '
        'LabelVorgangswerte
        '
        Me.LabelVorgangswerte.AutoSize = True
        Me.LabelVorgangswerte.Location = New System.Drawing.Point(618, 241)
        Me.LabelVorgangswerte.Name = "LabelVorgangswerte"
        Me.LabelVorgangswerte.Size = New System.Drawing.Size(90, 13)
        Me.LabelVorgangswerte.TabIndex = 110
        Me.LabelVorgangswerte.Text = "Vorgangswerte"
        '
        'VKSummeTextBox
        '
        Me.VKSummeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "VKSumme", True))
        Me.VKSummeTextBox.ReadOnly = True
        Me.VKSummeTextBox.Location = New System.Drawing.Point(712, 238)
        Me.VKSummeTextBox.Name = "VKSummeTextBox"
        Me.VKSummeTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VKSummeTextBox.TabIndex = 111
        Me.ToolTip1.SetToolTip(Me.VKSummeTextBox, "Summe netto")
        '
        'VKSummeRabTextBox
        '
        Me.VKSummeRabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "VKSummeRab", True))
        Me.VKSummeRabTextBox.ReadOnly = True
        Me.VKSummeRabTextBox.Location = New System.Drawing.Point(785, 238)
        Me.VKSummeRabTextBox.Name = "VKSummeRabTextBox"
        Me.VKSummeRabTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VKSummeRabTextBox.TabIndex = 112
        Me.ToolTip1.SetToolTip(Me.VKSummeRabTextBox, "Summe netto rabattiert")
        '
        'VKSummeBruttoTextBox
        '
        Me.VKSummeBruttoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Bruttobetrag", True))
        Me.VKSummeBruttoTextBox.ReadOnly = True
        Me.VKSummeBruttoTextBox.Location = New System.Drawing.Point(858, 238)
        Me.VKSummeBruttoTextBox.Name = "VKSummeBruttoTextBox"
        Me.VKSummeBruttoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VKSummeBruttoTextBox.TabIndex = 113
        Me.ToolTip1.SetToolTip(Me.VKSummeBruttoTextBox, "Summe brutto")
        '
        'SteuerbetragTextBox
        '
        Me.SteuerbetragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "Steuerbetrag", True))
        Me.SteuerbetragTextBox.ReadOnly = True
        Me.SteuerbetragTextBox.Location = New System.Drawing.Point(931, 238)
        Me.SteuerbetragTextBox.Name = "SteuerbetragTextBox"
        Me.SteuerbetragTextBox.Size = New System.Drawing.Size(70, 20)
        Me.SteuerbetragTextBox.TabIndex = 114
        Me.ToolTip1.SetToolTip(Me.SteuerbetragTextBox, "Steuerbetrag")
        '
        'LabelEKSummeVorgang
        '
        Me.LabelEKSummeVorgang.AutoSize = True
        Me.LabelEKSummeVorgang.Location = New System.Drawing.Point(618, 267)
        Me.LabelEKSummeVorgang.Name = "LabelEKSummeVorgang"
        Me.LabelEKSummeVorgang.Size = New System.Drawing.Size(22, 13)
        Me.LabelEKSummeVorgang.TabIndex = 115
        Me.LabelEKSummeVorgang.Text = "EK"
        '
        'EKSummeVorgangTextBox
        '
        Me.EKSummeVorgangTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgaengeBindingSource, "EKSumme", True))
        Me.EKSummeVorgangTextBox.ReadOnly = True
        Me.EKSummeVorgangTextBox.Location = New System.Drawing.Point(642, 264)
        Me.EKSummeVorgangTextBox.Name = "EKSummeVorgangTextBox"
        Me.EKSummeVorgangTextBox.Size = New System.Drawing.Size(65, 20)
        Me.EKSummeVorgangTextBox.TabIndex = 116
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(712, 267)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 13)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "KF"
        '
        'KFVorgangTextBox
        '
        Me.KFVorgangTextBox.ReadOnly = True
        Me.KFVorgangTextBox.Location = New System.Drawing.Point(734, 264)
        Me.KFVorgangTextBox.Name = "KFVorgangTextBox"
        Me.KFVorgangTextBox.Size = New System.Drawing.Size(50, 20)
        Me.KFVorgangTextBox.TabIndex = 118
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(789, 267)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 119
        Me.Label30.Text = "Ertrag"
        '
        'ErtragVorgangTextBox
        '
        Me.ErtragVorgangTextBox.ReadOnly = True
        Me.ErtragVorgangTextBox.Location = New System.Drawing.Point(827, 264)
        Me.ErtragVorgangTextBox.Name = "ErtragVorgangTextBox"
        Me.ErtragVorgangTextBox.Size = New System.Drawing.Size(65, 20)
        Me.ErtragVorgangTextBox.TabIndex = 120
        '
        'VorgangswerteButton
        '
        Me.VorgangswerteButton.Location = New System.Drawing.Point(897, 262)
        Me.VorgangswerteButton.Name = "VorgangswerteButton"
        Me.VorgangswerteButton.Size = New System.Drawing.Size(60, 23)
        Me.VorgangswerteButton.TabIndex = 121
        Me.VorgangswerteButton.Text = "Summe"
        Me.VorgangswerteButton.UseVisualStyleBackColor = True
        '
        'AusblendButton
        '
        Me.AusblendButton.Location = New System.Drawing.Point(960, 262)
        Me.AusblendButton.Name = "AusblendButton"
        Me.AusblendButton.Size = New System.Drawing.Size(25, 23)
        Me.AusblendButton.TabIndex = 122
        Me.AusblendButton.Text = "X"
        Me.AusblendButton.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.AusblendButton, "EK Ein-/Ausblenden")
        '
        'GroupBoxPos
        '
        Me.GroupBoxPos.Controls.Add(Me.DataGridViewME)
        Me.GroupBoxPos.Controls.Add(Me.PosNummerTextBox)
        Me.GroupBoxPos.Controls.Add(Me.MengeTextBox)
        Me.GroupBoxPos.Controls.Add(Me.MengeneinheitTextBox)
        Me.GroupBoxPos.Controls.Add(Me.MESuchButton)
        Me.GroupBoxPos.Controls.Add(Me.Bezeichnung1TextBox)
        Me.GroupBoxPos.Controls.Add(Me.Bezeichnung2TextBox)
        Me.GroupBoxPos.Controls.Add(Me.LangtextTextBox)
        Me.GroupBoxPos.Controls.Add(Me.ButtonTXBaustein)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoLabel)
        Me.GroupBoxPos.Controls.Add(Me.VKNRabNettoLabel)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoGesamtLabel)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoTextBox)
        Me.GroupBoxPos.Controls.Add(Me.RabattTextBox1)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoRabTextBox)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoGesamtTextBox)
        Me.GroupBoxPos.Controls.Add(Me.VKNettoGesamtTextBox1)
        Me.GroupBoxPos.Controls.Add(Me.VKBruttoGesamtTextBox)
        Me.GroupBoxPos.Controls.Add(Me.EKSummeTextBox)
        Me.GroupBoxPos.Controls.Add(Me.TextBoxPosStatus)
        Me.GroupBoxPos.Controls.Add(Me.CheckBoxNO)
        Me.GroupBoxPos.Controls.Add(Me.CheckBoxAL)
        Me.GroupBoxPos.Controls.Add(Me.CheckBoxEV)
        Me.GroupBoxPos.Controls.Add(Me.CheckBoxZI)
        Me.GroupBoxPos.Controls.Add(Me.CheckBoxTX)
        Me.GroupBoxPos.Controls.Add(Me.PictureBox1)
        Me.GroupBoxPos.Controls.Add(Me.ButtonBildLaden)
        Me.GroupBoxPos.Controls.Add(Me.Button1)
        Me.GroupBoxPos.Controls.Add(Me.BildpfadTextBox)
        Me.GroupBoxPos.Controls.Add(Me.ButtonDFZu)
        Me.GroupBoxPos.Controls.Add(Me.ButtonDFAuf)
        Me.GroupBoxPos.Controls.Add(Me.GroupBoxDF)
        Me.GroupBoxPos.Location = New System.Drawing.Point(0, 295)
        Me.GroupBoxPos.Name = "GroupBoxPos"
        Me.GroupBoxPos.Size = New System.Drawing.Size(1264, 296)
        Me.GroupBoxPos.TabIndex = 123
        Me.GroupBoxPos.TabStop = False
        Me.GroupBoxPos.Text = "Position"
        '
        'DataGridViewME
        '
        Me.DataGridViewME.AllowUserToAddRows = False
        Me.DataGridViewME.AllowUserToDeleteRows = False
        Me.DataGridViewME.AutoGenerateColumns = False
        Me.DataGridViewME.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewME.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn2, Me.TextME, Me.IDDataGridViewTextBoxColumn2})
        Me.DataGridViewME.DataSource = Me.MEinheitenBindingSource
        Me.DataGridViewME.Visible = False
        Me.DataGridViewME.Location = New System.Drawing.Point(114, 44)
        Me.DataGridViewME.MultiSelect = False
        Me.DataGridViewME.Name = "DataGridViewME"
        Me.DataGridViewME.ReadOnly = True
        Me.DataGridViewME.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewME.Size = New System.Drawing.Size(250, 120)
        Me.DataGridViewME.TabIndex = 124
        '
        'NrDataGridViewTextBoxColumn2
        '
        Me.NrDataGridViewTextBoxColumn2.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn2.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn2.Name = "NrDataGridViewTextBoxColumn2"
        Me.NrDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'TextME
        '
        Me.TextME.DataPropertyName = "Text"
        Me.TextME.HeaderText = "Text"
        Me.TextME.Name = "TextME"
        Me.TextME.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'PosNummerTextBox
        '
        Me.PosNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "PosNummer", True))
        Me.PosNummerTextBox.Location = New System.Drawing.Point(6, 20)
        Me.PosNummerTextBox.Name = "PosNummerTextBox"
        Me.PosNummerTextBox.Size = New System.Drawing.Size(40, 20)
        Me.PosNummerTextBox.TabIndex = 125
        Me.ToolTip1.SetToolTip(Me.PosNummerTextBox, "Positionsnummer")
        '
        'MengeTextBox
        '
        Me.MengeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Menge", True))
        Me.MengeTextBox.Location = New System.Drawing.Point(50, 20)
        Me.MengeTextBox.Name = "MengeTextBox"
        Me.MengeTextBox.Size = New System.Drawing.Size(60, 20)
        Me.MengeTextBox.TabIndex = 126
        Me.ToolTip1.SetToolTip(Me.MengeTextBox, "Menge")
        '
        'MengeneinheitTextBox
        '
        Me.MengeneinheitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Mengeneinheit", True))
        Me.MengeneinheitTextBox.Location = New System.Drawing.Point(114, 20)
        Me.MengeneinheitTextBox.Name = "MengeneinheitTextBox"
        Me.MengeneinheitTextBox.Size = New System.Drawing.Size(70, 20)
        Me.MengeneinheitTextBox.TabIndex = 127
        Me.ToolTip1.SetToolTip(Me.MengeneinheitTextBox, "Mengeneinheit")
        '
        'MESuchButton
        '
        Me.MESuchButton.Location = New System.Drawing.Point(187, 18)
        Me.MESuchButton.Name = "MESuchButton"
        Me.MESuchButton.Size = New System.Drawing.Size(25, 23)
        Me.MESuchButton.TabIndex = 128
        Me.MESuchButton.Text = "..."
        Me.MESuchButton.UseVisualStyleBackColor = True
        '
        'Bezeichnung1TextBox
        '
        Me.Bezeichnung1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Bezeichnung1", True))
        Me.Bezeichnung1TextBox.Location = New System.Drawing.Point(220, 20)
        Me.Bezeichnung1TextBox.Name = "Bezeichnung1TextBox"
        Me.Bezeichnung1TextBox.Size = New System.Drawing.Size(350, 20)
        Me.Bezeichnung1TextBox.TabIndex = 129
        Me.ToolTip1.SetToolTip(Me.Bezeichnung1TextBox, "Bezeichnung 1")
        '
        'Bezeichnung2TextBox
        '
        Me.Bezeichnung2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Bezeichnung2", True))
        Me.Bezeichnung2TextBox.Location = New System.Drawing.Point(575, 20)
        Me.Bezeichnung2TextBox.Name = "Bezeichnung2TextBox"
        Me.Bezeichnung2TextBox.Size = New System.Drawing.Size(350, 20)
        Me.Bezeichnung2TextBox.TabIndex = 130
        Me.ToolTip1.SetToolTip(Me.Bezeichnung2TextBox, "Bezeichnung 2")
        '
        'LangtextTextBox
        '
        Me.LangtextTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Langtext", True))
        Me.LangtextTextBox.Multiline = True
        Me.LangtextTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LangtextTextBox.Location = New System.Drawing.Point(6, 48)
        Me.LangtextTextBox.Name = "LangtextTextBox"
        Me.LangtextTextBox.Size = New System.Drawing.Size(919, 70)
        Me.LangtextTextBox.TabIndex = 131
        Me.ToolTip1.SetToolTip(Me.LangtextTextBox, "Langtext")
        '
        'ButtonTXBaustein
        '
        Me.ButtonTXBaustein.Location = New System.Drawing.Point(930, 46)
        Me.ButtonTXBaustein.Name = "ButtonTXBaustein"
        Me.ButtonTXBaustein.Size = New System.Drawing.Size(100, 23)
        Me.ButtonTXBaustein.TabIndex = 132
        Me.ButtonTXBaustein.Text = "Textbausteine"
        Me.ButtonTXBaustein.UseVisualStyleBackColor = True
        '
        'VKNettoLabel
        '
        Me.VKNettoLabel.AutoSize = True
        Me.VKNettoLabel.Location = New System.Drawing.Point(6, 126)
        Me.VKNettoLabel.Name = "VKNettoLabel"
        Me.VKNettoLabel.Size = New System.Drawing.Size(70, 13)
        Me.VKNettoLabel.TabIndex = 133
        Me.VKNettoLabel.Text = "VK netto"
        '
        'VKNRabNettoLabel
        '
        Me.VKNRabNettoLabel.AutoSize = True
        Me.VKNRabNettoLabel.Location = New System.Drawing.Point(150, 126)
        Me.VKNRabNettoLabel.Name = "VKNRabNettoLabel"
        Me.VKNRabNettoLabel.Size = New System.Drawing.Size(85, 13)
        Me.VKNRabNettoLabel.TabIndex = 134
        Me.VKNRabNettoLabel.Text = "VK netto rab."
        '
        'VKNettoGesamtLabel
        '
        Me.VKNettoGesamtLabel.AutoSize = True
        Me.VKNettoGesamtLabel.Location = New System.Drawing.Point(240, 126)
        Me.VKNettoGesamtLabel.Name = "VKNettoGesamtLabel"
        Me.VKNettoGesamtLabel.Size = New System.Drawing.Size(250, 13)
        Me.VKNettoGesamtLabel.TabIndex = 135
        Me.VKNettoGesamtLabel.Text = "Gesamt netto / netto / brutto"
        '
        'VKNettoTextBox
        '
        Me.VKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKNetto", True))
        Me.VKNettoTextBox.Location = New System.Drawing.Point(6, 142)
        Me.VKNettoTextBox.Name = "VKNettoTextBox"
        Me.VKNettoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VKNettoTextBox.TabIndex = 136
        '
        'RabattTextBox1
        '
        Me.RabattTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Rabatt", True))
        Me.RabattTextBox1.Location = New System.Drawing.Point(80, 142)
        Me.RabattTextBox1.Name = "RabattTextBox1"
        Me.RabattTextBox1.Size = New System.Drawing.Size(50, 20)
        Me.RabattTextBox1.TabIndex = 137
        Me.ToolTip1.SetToolTip(Me.RabattTextBox1, "Rabatt % der Position")
        '
        'VKNettoRabTextBox
        '
        Me.VKNettoRabTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKNettoRab", True))
        Me.VKNettoRabTextBox.ReadOnly = True
        Me.VKNettoRabTextBox.Location = New System.Drawing.Point(150, 142)
        Me.VKNettoRabTextBox.Name = "VKNettoRabTextBox"
        Me.VKNettoRabTextBox.Size = New System.Drawing.Size(70, 20)
        Me.VKNettoRabTextBox.TabIndex = 138
        '
        'VKNettoGesamtTextBox
        '
        Me.VKNettoGesamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKNettoGesamt", True))
        Me.VKNettoGesamtTextBox.Location = New System.Drawing.Point(240, 142)
        Me.VKNettoGesamtTextBox.Name = "VKNettoGesamtTextBox"
        Me.VKNettoGesamtTextBox.Size = New System.Drawing.Size(80, 20)
        Me.VKNettoGesamtTextBox.TabIndex = 139
        '
        'VKNettoGesamtTextBox1
        '
        Me.VKNettoGesamtTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKNettoGesamt", True))
        Me.VKNettoGesamtTextBox1.ReadOnly = True
        Me.VKNettoGesamtTextBox1.Location = New System.Drawing.Point(324, 142)
        Me.VKNettoGesamtTextBox1.Name = "VKNettoGesamtTextBox1"
        Me.VKNettoGesamtTextBox1.Size = New System.Drawing.Size(80, 20)
        Me.VKNettoGesamtTextBox1.TabIndex = 140
        '
        'VKBruttoGesamtTextBox
        '
        Me.VKBruttoGesamtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKBruttoGesamt", True))
        Me.VKBruttoGesamtTextBox.Location = New System.Drawing.Point(408, 142)
        Me.VKBruttoGesamtTextBox.Name = "VKBruttoGesamtTextBox"
        Me.VKBruttoGesamtTextBox.Size = New System.Drawing.Size(80, 20)
        Me.VKBruttoGesamtTextBox.TabIndex = 141
        '
        'EKSummeTextBox
        '
        Me.EKSummeTextBox.ReadOnly = True
        Me.EKSummeTextBox.Location = New System.Drawing.Point(492, 142)
        Me.EKSummeTextBox.Name = "EKSummeTextBox"
        Me.EKSummeTextBox.Size = New System.Drawing.Size(80, 20)
        Me.EKSummeTextBox.TabIndex = 142
        Me.ToolTip1.SetToolTip(Me.EKSummeTextBox, "EK-Summe der Position")
        '
        'TextBoxPosStatus
        '
        Me.TextBoxPosStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Status", True))
        Me.TextBoxPosStatus.ReadOnly = True
        Me.TextBoxPosStatus.Location = New System.Drawing.Point(6, 172)
        Me.TextBoxPosStatus.Name = "TextBoxPosStatus"
        Me.TextBoxPosStatus.Size = New System.Drawing.Size(80, 20)
        Me.TextBoxPosStatus.TabIndex = 143
        Me.ToolTip1.SetToolTip(Me.TextBoxPosStatus, "Status der Position")
        '
        'CheckBoxNO
        '
        Me.CheckBoxNO.AutoSize = True
        Me.CheckBoxNO.Location = New System.Drawing.Point(92, 174)
        Me.CheckBoxNO.Name = "CheckBoxNO"
        Me.CheckBoxNO.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxNO.TabIndex = 144
        Me.CheckBoxNO.Text = "normal"
        '
        'CheckBoxAL
        '
        Me.CheckBoxAL.AutoSize = True
        Me.CheckBoxAL.Location = New System.Drawing.Point(174, 174)
        Me.CheckBoxAL.Name = "CheckBoxAL"
        Me.CheckBoxAL.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxAL.TabIndex = 145
        Me.CheckBoxAL.Text = "alternativ"
        '
        'CheckBoxEV
        '
        Me.CheckBoxEV.AutoSize = True
        Me.CheckBoxEV.Location = New System.Drawing.Point(256, 174)
        Me.CheckBoxEV.Name = "CheckBoxEV"
        Me.CheckBoxEV.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxEV.TabIndex = 146
        Me.CheckBoxEV.Text = "eventual"
        '
        'CheckBoxZI
        '
        Me.CheckBoxZI.AutoSize = True
        Me.CheckBoxZI.Location = New System.Drawing.Point(338, 174)
        Me.CheckBoxZI.Name = "CheckBoxZI"
        Me.CheckBoxZI.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxZI.TabIndex = 147
        Me.CheckBoxZI.Text = "zur Info"
        '
        'CheckBoxTX
        '
        Me.CheckBoxTX.AutoSize = True
        Me.CheckBoxTX.Location = New System.Drawing.Point(420, 174)
        Me.CheckBoxTX.Name = "CheckBoxTX"
        Me.CheckBoxTX.Size = New System.Drawing.Size(80, 17)
        Me.CheckBoxTX.TabIndex = 148
        Me.CheckBoxTX.Text = "Text"
        '
        'PictureBox1
        '
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(1040, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(215, 150)
        Me.PictureBox1.TabIndex = 149
        '
        'ButtonBildLaden
        '
        Me.ButtonBildLaden.Location = New System.Drawing.Point(1040, 170)
        Me.ButtonBildLaden.Name = "ButtonBildLaden"
        Me.ButtonBildLaden.Size = New System.Drawing.Size(105, 23)
        Me.ButtonBildLaden.TabIndex = 150
        Me.ButtonBildLaden.Text = "Bild laden"
        Me.ButtonBildLaden.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1150, 170)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(105, 23)
        Me.Button1.TabIndex = 151
        Me.Button1.Text = "Bild entfernen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BildpfadTextBox
        '
        Me.BildpfadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Bildpfad", True))
        Me.BildpfadTextBox.Visible = False
        Me.BildpfadTextBox.Location = New System.Drawing.Point(930, 80)
        Me.BildpfadTextBox.Name = "BildpfadTextBox"
        Me.BildpfadTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BildpfadTextBox.TabIndex = 152
        '
        'ButtonDFZu
        '
        Me.ButtonDFZu.Visible = False
        Me.ButtonDFZu.Location = New System.Drawing.Point(3, 214)
        Me.ButtonDFZu.Name = "ButtonDFZu"
        Me.ButtonDFZu.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDFZu.TabIndex = 153
        Me.ButtonDFZu.Text = "Details -"
        Me.ButtonDFZu.UseVisualStyleBackColor = True
        '
        'ButtonDFAuf
        '
        Me.ButtonDFAuf.Location = New System.Drawing.Point(85, 214)
        Me.ButtonDFAuf.Name = "ButtonDFAuf"
        Me.ButtonDFAuf.Size = New System.Drawing.Size(75, 23)
        Me.ButtonDFAuf.TabIndex = 154
        Me.ButtonDFAuf.Text = "Details +"
        Me.ButtonDFAuf.UseVisualStyleBackColor = True
        '
        'GroupBoxDF
        '
        Me.GroupBoxDF.Controls.Add(Me.DFArtikelNrTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFOberbegriffTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFSteuersatzNrTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFEKNettoTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFKalkFaktorTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFVKNettoTextBox)
        Me.GroupBoxDF.Controls.Add(Me.DFErtragTextBox)
        Me.GroupBoxDF.Controls.Add(Me.EANTextBox)
        Me.GroupBoxDF.Controls.Add(Me.LinkLabelice)
        Me.GroupBoxDF.Controls.Add(Me.ButtonStamm)
        Me.GroupBoxDF.Controls.Add(Me.ButtonArtAktual)
        Me.GroupBoxDF.Controls.Add(Me.ButtonStammSpeichern)
        Me.GroupBoxDF.Location = New System.Drawing.Point(170, 195)
        Me.GroupBoxDF.Name = "GroupBoxDF"
        Me.GroupBoxDF.Size = New System.Drawing.Size(1085, 15)
        Me.GroupBoxDF.TabIndex = 155
        Me.GroupBoxDF.TabStop = False
        Me.GroupBoxDF.Text = "Artikeldetails"
        '
        'DFArtikelNrTextBox
        '
        Me.DFArtikelNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "ArtikelNr", True))
        Me.DFArtikelNrTextBox.Location = New System.Drawing.Point(6, 20)
        Me.DFArtikelNrTextBox.Name = "DFArtikelNrTextBox"
        Me.DFArtikelNrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DFArtikelNrTextBox.TabIndex = 156
        Me.ToolTip1.SetToolTip(Me.DFArtikelNrTextBox, "Artikelnummer")
        '
        'DFOberbegriffTextBox
        '
        Me.DFOberbegriffTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Oberbegriff", True))
        Me.DFOberbegriffTextBox.Location = New System.Drawing.Point(110, 20)
        Me.DFOberbegriffTextBox.Name = "DFOberbegriffTextBox"
        Me.DFOberbegriffTextBox.Size = New System.Drawing.Size(150, 20)
        Me.DFOberbegriffTextBox.TabIndex = 157
        Me.ToolTip1.SetToolTip(Me.DFOberbegriffTextBox, "Oberbegriff")
        '
        'DFSteuersatzNrTextBox
        '
        Me.DFSteuersatzNrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "SteuersatzNr", True))
        Me.DFSteuersatzNrTextBox.Location = New System.Drawing.Point(264, 20)
        Me.DFSteuersatzNrTextBox.Name = "DFSteuersatzNrTextBox"
        Me.DFSteuersatzNrTextBox.Size = New System.Drawing.Size(40, 20)
        Me.DFSteuersatzNrTextBox.TabIndex = 158
        Me.ToolTip1.SetToolTip(Me.DFSteuersatzNrTextBox, "Steuersatz-Nr.")
        '
        'DFEKNettoTextBox
        '
        Me.DFEKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "EKNetto", True))
        Me.DFEKNettoTextBox.Location = New System.Drawing.Point(308, 20)
        Me.DFEKNettoTextBox.Name = "DFEKNettoTextBox"
        Me.DFEKNettoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DFEKNettoTextBox.TabIndex = 159
        Me.ToolTip1.SetToolTip(Me.DFEKNettoTextBox, "EK netto")
        '
        'DFKalkFaktorTextBox
        '
        Me.DFKalkFaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "KalkFaktor", True))
        Me.DFKalkFaktorTextBox.Location = New System.Drawing.Point(382, 20)
        Me.DFKalkFaktorTextBox.Name = "DFKalkFaktorTextBox"
        Me.DFKalkFaktorTextBox.Size = New System.Drawing.Size(60, 20)
        Me.DFKalkFaktorTextBox.TabIndex = 160
        Me.ToolTip1.SetToolTip(Me.DFKalkFaktorTextBox, "Kalkulationsfaktor")
        '
        'DFVKNettoTextBox
        '
        Me.DFVKNettoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "VKNetto", True))
        Me.DFVKNettoTextBox.Location = New System.Drawing.Point(446, 20)
        Me.DFVKNettoTextBox.Name = "DFVKNettoTextBox"
        Me.DFVKNettoTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DFVKNettoTextBox.TabIndex = 161
        Me.ToolTip1.SetToolTip(Me.DFVKNettoTextBox, "VK netto")
        '
        'DFErtragTextBox
        '
        Me.DFErtragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "Ertrag", True))
        Me.DFErtragTextBox.ReadOnly = True
        Me.DFErtragTextBox.Location = New System.Drawing.Point(520, 20)
        Me.DFErtragTextBox.Name = "DFErtragTextBox"
        Me.DFErtragTextBox.Size = New System.Drawing.Size(70, 20)
        Me.DFErtragTextBox.TabIndex = 162
        Me.ToolTip1.SetToolTip(Me.DFErtragTextBox, "Ertrag")
        '
        'EANTextBox
        '
        Me.EANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangsPositionenBindingSource, "EAN", True))
        Me.EANTextBox.Location = New System.Drawing.Point(594, 20)
        Me.EANTextBox.Name = "EANTextBox"
        Me.EANTextBox.Size = New System.Drawing.Size(110, 20)
        Me.EANTextBox.TabIndex = 163
        Me.ToolTip1.SetToolTip(Me.EANTextBox, "EAN")
        '
        'LinkLabelice
        '
        Me.LinkLabelice.AutoSize = True
        Me.LinkLabelice.Location = New System.Drawing.Point(708, 23)
        Me.LinkLabelice.Name = "LinkLabelice"
        Me.LinkLabelice.Size = New System.Drawing.Size(50, 13)
        Me.LinkLabelice.TabIndex = 164
        Me.LinkLabelice.Text = "icecat"
        '
        'ButtonStamm
        '
        Me.ButtonStamm.Location = New System.Drawing.Point(6, 48)
        Me.ButtonStamm.Name = "ButtonStamm"
        Me.ButtonStamm.Size = New System.Drawing.Size(100, 23)
        Me.ButtonStamm.TabIndex = 165
        Me.ButtonStamm.Text = "Artikelstamm"
        Me.ButtonStamm.UseVisualStyleBackColor = True
        '
        'ButtonArtAktual
        '
        Me.ButtonArtAktual.Location = New System.Drawing.Point(110, 48)
        Me.ButtonArtAktual.Name = "ButtonArtAktual"
        Me.ButtonArtAktual.Size = New System.Drawing.Size(130, 23)
        Me.ButtonArtAktual.TabIndex = 166
        Me.ButtonArtAktual.Text = "aus Stamm aktualisieren"
        Me.ButtonArtAktual.UseVisualStyleBackColor = True
        '
        'ButtonStammSpeichern
        '
        Me.ButtonStammSpeichern.Location = New System.Drawing.Point(244, 48)
        Me.ButtonStammSpeichern.Name = "ButtonStammSpeichern"
        Me.ButtonStammSpeichern.Size = New System.Drawing.Size(130, 23)
        Me.ButtonStammSpeichern.TabIndex = 167
        Me.ButtonStammSpeichern.Text = "in Stamm speichern"
        Me.ButtonStammSpeichern.UseVisualStyleBackColor = True
        '
        'DataGridViewPos
        '
        Me.DataGridViewPos.AllowUserToAddRows = False
        Me.DataGridViewPos.AllowUserToDeleteRows = False
        Me.DataGridViewPos.AutoGenerateColumns = False
        Me.DataGridViewPos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewPos.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.PosNummer, Me.ArtikelNr, Me.OberbegriffPos, Me.Bezeichnung1, Me.Bezeichnung2, Me.Langtext, Me.Mengeneinheit, Me.MengePos, Me.SteuersatzNrPos, Me.EKNetto, Me.KalkFaktor, Me.VKNetto, Me.RabattPos, Me.VKNettoRab, Me.VKNettoGesamt, Me.VKNettoRabGesamt, Me.VKBruttoGesamt, Me.Ertrag, Me.StatusPos, Me.VorgangsnummerPos, Me.VorgangsartPos, Me.Kunde, Me.Bildpfad, Me.EANPos})
        Me.DataGridViewPos.DataSource = Me.VorgangsPositionenBindingSource
        Me.DataGridViewPos.Location = New System.Drawing.Point(0, 591)
        Me.DataGridViewPos.MultiSelect = False
        Me.DataGridViewPos.Name = "DataGridViewPos"
        Me.DataGridViewPos.ReadOnly = True
        Me.DataGridViewPos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewPos.Size = New System.Drawing.Size(1264, 135)
        Me.DataGridViewPos.TabIndex = 168
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'PosNummer
        '
        Me.PosNummer.DataPropertyName = "PosNummer"
        Me.PosNummer.HeaderText = "PosNummer"
        Me.PosNummer.Name = "PosNummer"
        Me.PosNummer.ReadOnly = True
        '
        'ArtikelNr
        '
        Me.ArtikelNr.DataPropertyName = "ArtikelNr"
        Me.ArtikelNr.HeaderText = "ArtikelNr"
        Me.ArtikelNr.Name = "ArtikelNr"
        Me.ArtikelNr.ReadOnly = True
        '
        'OberbegriffPos
        '
        Me.OberbegriffPos.DataPropertyName = "Oberbegriff"
        Me.OberbegriffPos.HeaderText = "Oberbegriff"
        Me.OberbegriffPos.Name = "OberbegriffPos"
        Me.OberbegriffPos.ReadOnly = True
        '
        'Bezeichnung1
        '
        Me.Bezeichnung1.DataPropertyName = "Bezeichnung1"
        Me.Bezeichnung1.HeaderText = "Bezeichnung1"
        Me.Bezeichnung1.Name = "Bezeichnung1"
        Me.Bezeichnung1.ReadOnly = True
        '
        'Bezeichnung2
        '
        Me.Bezeichnung2.DataPropertyName = "Bezeichnung2"
        Me.Bezeichnung2.HeaderText = "Bezeichnung2"
        Me.Bezeichnung2.Name = "Bezeichnung2"
        Me.Bezeichnung2.ReadOnly = True
        '
        'Langtext
        '
        Me.Langtext.DataPropertyName = "Langtext"
        Me.Langtext.HeaderText = "Langtext"
        Me.Langtext.Name = "Langtext"
        Me.Langtext.ReadOnly = True
        '
        'Mengeneinheit
        '
        Me.Mengeneinheit.DataPropertyName = "Mengeneinheit"
        Me.Mengeneinheit.HeaderText = "Mengeneinheit"
        Me.Mengeneinheit.Name = "Mengeneinheit"
        Me.Mengeneinheit.ReadOnly = True
        '
        'MengePos
        '
        Me.MengePos.DataPropertyName = "Menge"
        Me.MengePos.HeaderText = "Menge"
        Me.MengePos.Name = "MengePos"
        Me.MengePos.ReadOnly = True
        '
        'SteuersatzNrPos
        '
        Me.SteuersatzNrPos.DataPropertyName = "SteuersatzNr"
        Me.SteuersatzNrPos.HeaderText = "SteuersatzNr"
        Me.SteuersatzNrPos.Name = "SteuersatzNrPos"
        Me.SteuersatzNrPos.ReadOnly = True
        '
        'EKNetto
        '
        Me.EKNetto.DataPropertyName = "EKNetto"
        Me.EKNetto.HeaderText = "EKNetto"
        Me.EKNetto.Name = "EKNetto"
        Me.EKNetto.ReadOnly = True
        '
        'KalkFaktor
        '
        Me.KalkFaktor.DataPropertyName = "KalkFaktor"
        Me.KalkFaktor.HeaderText = "KalkFaktor"
        Me.KalkFaktor.Name = "KalkFaktor"
        Me.KalkFaktor.ReadOnly = True
        '
        'VKNetto
        '
        Me.VKNetto.DataPropertyName = "VKNetto"
        Me.VKNetto.HeaderText = "VKNetto"
        Me.VKNetto.Name = "VKNetto"
        Me.VKNetto.ReadOnly = True
        '
        'RabattPos
        '
        Me.RabattPos.DataPropertyName = "Rabatt"
        Me.RabattPos.HeaderText = "Rabatt"
        Me.RabattPos.Name = "RabattPos"
        Me.RabattPos.ReadOnly = True
        '
        'VKNettoRab
        '
        Me.VKNettoRab.DataPropertyName = "VKNettoRab"
        Me.VKNettoRab.HeaderText = "VKNettoRab"
        Me.VKNettoRab.Name = "VKNettoRab"
        Me.VKNettoRab.ReadOnly = True
        '
        'VKNettoGesamt
        '
        Me.VKNettoGesamt.DataPropertyName = "VKNettoGesamt"
        Me.VKNettoGesamt.HeaderText = "VKNettoGesamt"
        Me.VKNettoGesamt.Name = "VKNettoGesamt"
        Me.VKNettoGesamt.ReadOnly = True
        '
        'VKNettoRabGesamt
        '
        Me.VKNettoRabGesamt.DataPropertyName = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.HeaderText = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.Name = "VKNettoRabGesamt"
        Me.VKNettoRabGesamt.ReadOnly = True
        '
        'VKBruttoGesamt
        '
        Me.VKBruttoGesamt.DataPropertyName = "VKBruttoGesamt"
        Me.VKBruttoGesamt.HeaderText = "VKBruttoGesamt"
        Me.VKBruttoGesamt.Name = "VKBruttoGesamt"
        Me.VKBruttoGesamt.ReadOnly = True
        '
        'Ertrag
        '
        Me.Ertrag.DataPropertyName = "Ertrag"
        Me.Ertrag.HeaderText = "Ertrag"
        Me.Ertrag.Name = "Ertrag"
        Me.Ertrag.ReadOnly = True
        '
        'StatusPos
        '
        Me.StatusPos.DataPropertyName = "Status"
        Me.StatusPos.HeaderText = "Status"
        Me.StatusPos.Name = "StatusPos"
        Me.StatusPos.ReadOnly = True
        '
        'VorgangsnummerPos
        '
        Me.VorgangsnummerPos.DataPropertyName = "Vorgangsnummer"
        Me.VorgangsnummerPos.HeaderText = "Vorgangsnummer"
        Me.VorgangsnummerPos.Name = "VorgangsnummerPos"
        Me.VorgangsnummerPos.ReadOnly = True
        '
        'VorgangsartPos
        '
        Me.VorgangsartPos.DataPropertyName = "Vorgangsart"
        Me.VorgangsartPos.HeaderText = "Vorgangsart"
        Me.VorgangsartPos.Name = "VorgangsartPos"
        Me.VorgangsartPos.ReadOnly = True
        '
        'Kunde
        '
        Me.Kunde.DataPropertyName = "Kunde"
        Me.Kunde.HeaderText = "Kunde"
        Me.Kunde.Name = "Kunde"
        Me.Kunde.ReadOnly = True
        '
        'Bildpfad
        '
        Me.Bildpfad.DataPropertyName = "Bildpfad"
        Me.Bildpfad.HeaderText = "Bildpfad"
        Me.Bildpfad.Name = "Bildpfad"
        Me.Bildpfad.ReadOnly = True
        '
        'EANPos
        '
        Me.EANPos.DataPropertyName = "EAN"
        Me.EANPos.HeaderText = "EAN"
        Me.EANPos.Name = "EANPos"
        Me.EANPos.ReadOnly = True
        '
        'KundenBindingSource
        '
        Me.KundenBindingSource.DataMember = "Kunden"
        Me.KundenBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgaengeBindingSource
        '
        Me.VorgaengeBindingSource.DataMember = "Vorgaenge"
        Me.VorgaengeBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgangsPositionenBindingSource
        '
        Me.VorgangsPositionenBindingSource.DataMember = "VorgangsPositionen"
        Me.VorgangsPositionenBindingSource.DataSource = Me.SFDataDataSet
        '
        'ZahlungsbedingungenBindingSource
        '
        Me.ZahlungsbedingungenBindingSource.DataMember = "Zahlungsbedingungen"
        Me.ZahlungsbedingungenBindingSource.DataSource = Me.SFDataDataSet
        '
        'SteuerSaetzeBindingSource
        '
        Me.SteuerSaetzeBindingSource.DataMember = "SteuerSaetze"
        Me.SteuerSaetzeBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgPosTempBindingSource
        '
        Me.VorgPosTempBindingSource.DataMember = "VorgPosTemp"
        Me.VorgPosTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "Artikel"
        Me.ArtikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'MEinheitenBindingSource
        '
        Me.MEinheitenBindingSource.DataMember = "MEinheiten"
        Me.MEinheitenBindingSource.DataSource = Me.SFDataDataSet
        '
        'KundenartikelBindingSource
        '
        Me.KundenartikelBindingSource.DataMember = "Kundenartikel"
        Me.KundenartikelBindingSource.DataSource = Me.SFDataDataSet
        '
        'VorgTempBindingSource
        '
        Me.VorgTempBindingSource.DataMember = "VorgTemp"
        Me.VorgTempBindingSource.DataSource = Me.SFDataDataSet
        '
        'HistorieBindingSource
        '
        Me.HistorieBindingSource.DataMember = "Historie"
        Me.HistorieBindingSource.DataSource = Me.SFDataDataSet
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.SFDataDataSet
        '
        'PrintConfigBindingSource
        '
        Me.PrintConfigBindingSource.DataMember = "PrintConfig"
        Me.PrintConfigBindingSource.DataSource = Me.SFDataDataSet
        '
        'BuchungenBindingSource1
        '
        Me.BuchungenBindingSource1.DataMember = "Buchungen"
        Me.BuchungenBindingSource1.DataSource = Me.SFDataDataSet
        '
        'AbschlägeBindingSource
        '
        Me.AbschlägeBindingSource.DataMember = "Abschläge"
        Me.AbschlägeBindingSource.DataSource = Me.SFDataDataSet
        '
        'AnsprechpartnerKundeBindingSource
        '
        Me.AnsprechpartnerKundeBindingSource.DataMember = "AnsprechpartnerKunde"
        Me.AnsprechpartnerKundeBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'VorgaengeTableAdapter
        '
        Me.VorgaengeTableAdapter.ClearBeforeFill = True
        '
        'VorgangsPositionenTableAdapter
        '
        Me.VorgangsPositionenTableAdapter.ClearBeforeFill = True
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'ZahlungsbedingungenTableAdapter
        '
        Me.ZahlungsbedingungenTableAdapter.ClearBeforeFill = True
        '
        'SteuerSaetzeTableAdapter
        '
        Me.SteuerSaetzeTableAdapter.ClearBeforeFill = True
        '
        'VorgPosTempTableAdapter
        '
        Me.VorgPosTempTableAdapter.ClearBeforeFill = True
        '
        'ArtikelTableAdapter
        '
        Me.ArtikelTableAdapter.ClearBeforeFill = True
        '
        'MEinheitenTableAdapter
        '
        Me.MEinheitenTableAdapter.ClearBeforeFill = True
        '
        'KundenartikelTableAdapter
        '
        Me.KundenartikelTableAdapter.ClearBeforeFill = True
        '
        'VorgTempTableAdapter
        '
        Me.VorgTempTableAdapter.ClearBeforeFill = True
        '
        'HistorieTableAdapter
        '
        Me.HistorieTableAdapter.ClearBeforeFill = True
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'PrintConfigTableAdapter
        '
        Me.PrintConfigTableAdapter.ClearBeforeFill = True
        '
        'BuchungenTableAdapter
        '
        Me.BuchungenTableAdapter.ClearBeforeFill = True
        '
        'AbschlägeTableAdapter
        '
        Me.AbschlägeTableAdapter.ClearBeforeFill = True
        '
        'AnsprechpartnerKundeTableAdapter
        '
        Me.AnsprechpartnerKundeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.AbschlägeTableAdapter = Me.AbschlägeTableAdapter
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Me.AnsprechpartnerKundeTableAdapter
        Me.TableAdapterManager.ArtikelTableAdapter = Me.ArtikelTableAdapter
        Me.TableAdapterManager.BuchungenTableAdapter = Me.BuchungenTableAdapter
        Me.TableAdapterManager.FirmaTableAdapter = Me.FirmaTableAdapter
        Me.TableAdapterManager.HistorieTableAdapter = Me.HistorieTableAdapter
        Me.TableAdapterManager.KundenartikelTableAdapter = Me.KundenartikelTableAdapter
        Me.TableAdapterManager.KundenTableAdapter = Me.KundenTableAdapter
        Me.TableAdapterManager.LinksTableAdapter = Me.LinksTableAdapter
        Me.TableAdapterManager.MEinheitenTableAdapter = Me.MEinheitenTableAdapter
        Me.TableAdapterManager.PrintConfigTableAdapter = Me.PrintConfigTableAdapter
        Me.TableAdapterManager.SteuerSaetzeTableAdapter = Me.SteuerSaetzeTableAdapter
        Me.TableAdapterManager.VorgaengeTableAdapter = Me.VorgaengeTableAdapter
        Me.TableAdapterManager.VorgangsPositionenTableAdapter = Me.VorgangsPositionenTableAdapter
        Me.TableAdapterManager.VorgPosTempTableAdapter = Me.VorgPosTempTableAdapter
        Me.TableAdapterManager.VorgTempTableAdapter = Me.VorgTempTableAdapter
        Me.TableAdapterManager.ZahlungsbedingungenTableAdapter = Me.ZahlungsbedingungenTableAdapter
        Me.TableAdapterManager.UpdateOrder = SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Report1
        '
        Me.Report1.ReportResourceString = ""
        Me.Report1.StoreInResources = False
        Me.Report1.RegisterData(Me.SFDataDataSet, "SFDataDataSet")
        '
        'EnvironmentSettings1
        '
        DesignerSettings1.Text = "Reporteditor - "
        Me.EnvironmentSettings1.DesignerSettings = DesignerSettings1
        PreviewSettings1.Text = ""
        Me.EnvironmentSettings1.PreviewSettings = PreviewSettings1
        '
        'Positionserfassung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.CancelButton = Me.ButtonEnde
        Me.ClientSize = New System.Drawing.Size(1268, 787)
        Me.Controls.Add(Me.AnsprechpartnerKundeDataGridView)
        Me.Controls.Add(Me.DataGridViewKdeArt)
        Me.Controls.Add(Me.DataGridViewArtDB)
        Me.Controls.Add(Me.SuchBoxArtikel)
        Me.Controls.Add(Me.DataGridViewKde)
        Me.Controls.Add(Me.SuchBoxKunde)
        Me.Controls.Add(Me.DataGridViewZB)
        Me.Controls.Add(Me.DataGridViewVorg)
        Me.Controls.Add(Me.HistorieDataGridView)
        Me.Controls.Add(Me.BuchungenDataGridView)
        Me.Controls.Add(Me.PrintConfigDataGridView)
        Me.Controls.Add(Me.AbschlägeDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.EinstellungenBox)
        Me.Controls.Add(Me.ListBoxFormulare)
        Me.Controls.Add(Me.DruckvorschauButton)
        Me.Controls.Add(Me.DruckButton)
        Me.Controls.Add(Me.ButtonMail)
        Me.Controls.Add(Me.MitVorschauCheckBox)
        Me.Controls.Add(Me.ButtonDesigner)
        Me.Controls.Add(Me.DruckerOriginalLabel1)
        Me.Controls.Add(Me.Anzahl1NumericUpDown)
        Me.Controls.Add(Me.DruckerOriginalLabel2)
        Me.Controls.Add(Me.Anzahl2NumericUpDown)
        Me.Controls.Add(Me.DruckerKopieLabel1)
        Me.Controls.Add(Me.ButtonDruckerkonfig)
        Me.Controls.Add(Me.ButtonBuchen)
        Me.Controls.Add(Me.ButtonAbschläge)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TextBoxAbschläge)
        Me.Controls.Add(Me.ButtonSpeichern)
        Me.Controls.Add(Me.ButtonEnde)
        Me.Controls.Add(Me.GroupBoxButtons)
        Me.Controls.Add(Me.LabelVorgangswerte)
        Me.Controls.Add(Me.VKSummeTextBox)
        Me.Controls.Add(Me.VKSummeRabTextBox)
        Me.Controls.Add(Me.VKSummeBruttoTextBox)
        Me.Controls.Add(Me.SteuerbetragTextBox)
        Me.Controls.Add(Me.LabelEKSummeVorgang)
        Me.Controls.Add(Me.EKSummeVorgangTextBox)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.KFVorgangTextBox)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ErtragVorgangTextBox)
        Me.Controls.Add(Me.VorgangswerteButton)
        Me.Controls.Add(Me.AusblendButton)
        Me.Controls.Add(Me.GroupBoxPos)
        Me.Controls.Add(Me.DataGridViewPos)
        Me.Name = "Positionserfassung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Positionserfassung"
        CType(Me.SFDataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewKde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgaengeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewZB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewStSatz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZahlungsbedingungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SteuerSaetzeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgPosTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewArtDB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgangsPositionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewME, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewKdeArt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundenartikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VorgTempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewVorg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HistorieDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintConfigDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anzahl1NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Anzahl2NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbschlägeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AbschlägeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnsprechpartnerKundeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnsprechpartnerKundeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuchBoxKunde.ResumeLayout(False)
        Me.SuchBoxKunde.PerformLayout()
        Me.EinstellungenBox.ResumeLayout(False)
        Me.EinstellungenBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBoxPos.ResumeLayout(False)
        Me.GroupBoxPos.PerformLayout()
        Me.GroupBoxDF.ResumeLayout(False)
        Me.GroupBoxDF.PerformLayout()
        Me.SuchBoxArtikel.ResumeLayout(False)
        Me.SuchBoxArtikel.PerformLayout()
        Me.GroupBoxButtons.ResumeLayout(False)
        Me.GroupBoxButtons.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
