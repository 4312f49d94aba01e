<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mailer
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
        Dim VersandadresseLabel As System.Windows.Forms.Label
        Dim SignaturLabel As System.Windows.Forms.Label
        Dim SMTP__Server_AdresseLabel As System.Windows.Forms.Label
        Dim PortLabel As System.Windows.Forms.Label
        Dim SSLLabel As System.Windows.Forms.Label
        Dim E_MailBenutzerLabel As System.Windows.Forms.Label
        Dim E_MailPasswortLabel As System.Windows.Forms.Label
        Dim MailProviderLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mailer))
        Me.ButtonSendMail = New System.Windows.Forms.Button()
        Me.TextBoxAbsender = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxEmpfänger = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxBetreff = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxText = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxAnlage = New System.Windows.Forms.TextBox()
        Me.MailDataGridView = New System.Windows.Forms.DataGridView()
        Me.ServerAdresse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxMailVersand = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VersandadresseTextBox = New System.Windows.Forms.TextBox()
        Me.SignaturTextBox = New System.Windows.Forms.TextBox()
        Me.SMTP__Server_AdresseTextBox = New System.Windows.Forms.TextBox()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.SSLCheckBox = New System.Windows.Forms.CheckBox()
        Me.E_MailBenutzerTextBox = New System.Windows.Forms.TextBox()
        Me.E_MailPasswortTextBox = New System.Windows.Forms.TextBox()
        Me.MailProviderTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonAbbruch = New System.Windows.Forms.Button()
        Me.MailJournalDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Oberbegriff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sendeadresse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Zieladresse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetreffMJ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnlageMJ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SFDataDataSet = New SFDataDataSet()
        Me.MailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Versandadresse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Signatur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Port = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SSL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MailBenutzer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailPasswort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MailTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MailTableAdapter()
        Me.TableAdapterManager = New SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager()
        Me.MailJournalTableAdapter = New SimpleFakt.SFDataDataSetTableAdapters.MailJournalTableAdapter()
        VersandadresseLabel = New System.Windows.Forms.Label()
        SignaturLabel = New System.Windows.Forms.Label()
        SMTP__Server_AdresseLabel = New System.Windows.Forms.Label()
        PortLabel = New System.Windows.Forms.Label()
        SSLLabel = New System.Windows.Forms.Label()
        E_MailBenutzerLabel = New System.Windows.Forms.Label()
        E_MailPasswortLabel = New System.Windows.Forms.Label()
        MailProviderLabel = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailDataGridView,System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailJournalDataGridView,System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailJournalBindingSource,System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SFDataDataSet,System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MailBindingSource,System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout
        '
        'VersandadresseLabel
        '
        VersandadresseLabel.AutoSize = true
        VersandadresseLabel.Location = New System.Drawing.Point(219, 406)
        VersandadresseLabel.Name = "VersandadresseLabel"
        VersandadresseLabel.Size = New System.Drawing.Size(86, 13)
        VersandadresseLabel.TabIndex = 17
        VersandadresseLabel.Text = "Versandadresse:"
        '
        'SignaturLabel
        '
        SignaturLabel.AutoSize = true
        SignaturLabel.Location = New System.Drawing.Point(219, 432)
        SignaturLabel.Name = "SignaturLabel"
        SignaturLabel.Size = New System.Drawing.Size(49, 13)
        SignaturLabel.TabIndex = 19
        SignaturLabel.Text = "Signatur:"
        '
        'SMTP__Server_AdresseLabel
        '
        SMTP__Server_AdresseLabel.AutoSize = true
        SMTP__Server_AdresseLabel.Enabled = false
        SMTP__Server_AdresseLabel.Location = New System.Drawing.Point(219, 458)
        SMTP__Server_AdresseLabel.Name = "SMTP__Server_AdresseLabel"
        SMTP__Server_AdresseLabel.Size = New System.Drawing.Size(118, 13)
        SMTP__Server_AdresseLabel.TabIndex = 21
        SMTP__Server_AdresseLabel.Text = "SMTP- Server-Adresse:"
        '
        'PortLabel
        '
        PortLabel.AutoSize = true
        PortLabel.Location = New System.Drawing.Point(219, 484)
        PortLabel.Name = "PortLabel"
        PortLabel.Size = New System.Drawing.Size(29, 13)
        PortLabel.TabIndex = 23
        PortLabel.Text = "Port:"
        '
        'SSLLabel
        '
        SSLLabel.AutoSize = true
        SSLLabel.Location = New System.Drawing.Point(219, 512)
        SSLLabel.Name = "SSLLabel"
        SSLLabel.Size = New System.Drawing.Size(30, 13)
        SSLLabel.TabIndex = 25
        SSLLabel.Text = "SSL:"
        '
        'E_MailBenutzerLabel
        '
        E_MailBenutzerLabel.AutoSize = true
        E_MailBenutzerLabel.Location = New System.Drawing.Point(506, 432)
        E_MailBenutzerLabel.Name = "E_MailBenutzerLabel"
        E_MailBenutzerLabel.Size = New System.Drawing.Size(84, 13)
        E_MailBenutzerLabel.TabIndex = 27
        E_MailBenutzerLabel.Text = "E-Mail Benutzer:"
        '
        'E_MailPasswortLabel
        '
        E_MailPasswortLabel.AutoSize = true
        E_MailPasswortLabel.Location = New System.Drawing.Point(506, 458)
        E_MailPasswortLabel.Name = "E_MailPasswortLabel"
        E_MailPasswortLabel.Size = New System.Drawing.Size(85, 13)
        E_MailPasswortLabel.TabIndex = 29
        E_MailPasswortLabel.Text = "E-Mail Passwort:"
        '
        'MailProviderLabel
        '
        MailProviderLabel.AutoSize = true
        MailProviderLabel.Location = New System.Drawing.Point(506, 406)
        MailProviderLabel.Name = "MailProviderLabel"
        MailProviderLabel.Size = New System.Drawing.Size(71, 13)
        MailProviderLabel.TabIndex = 31
        MailProviderLabel.Text = "Mail Provider:"
        '
        'ButtonSendMail
        '
        Me.ButtonSendMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSendMail.Location = New System.Drawing.Point(853, 320)
        Me.ButtonSendMail.Name = "ButtonSendMail"
        Me.ButtonSendMail.Size = New System.Drawing.Size(164, 23)
        Me.ButtonSendMail.TabIndex = 1
        Me.ButtonSendMail.Text = "Mail abschicken"
        Me.ButtonSendMail.UseVisualStyleBackColor = true
        '
        'TextBoxAbsender
        '
        Me.TextBoxAbsender.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Versandadresse", true))
        Me.TextBoxAbsender.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAbsender.Location = New System.Drawing.Point(140, 12)
        Me.TextBoxAbsender.Name = "TextBoxAbsender"
        Me.TextBoxAbsender.Size = New System.Drawing.Size(688, 22)
        Me.TextBoxAbsender.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Absender :"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Empfänger :"
        '
        'TextBoxEmpfänger
        '
        Me.TextBoxEmpfänger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEmpfänger.Location = New System.Drawing.Point(140, 40)
        Me.TextBoxEmpfänger.Name = "TextBoxEmpfänger"
        Me.TextBoxEmpfänger.Size = New System.Drawing.Size(688, 22)
        Me.TextBoxEmpfänger.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(54, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Betreff :"
        '
        'TextBoxBetreff
        '
        Me.TextBoxBetreff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBetreff.Location = New System.Drawing.Point(140, 68)
        Me.TextBoxBetreff.Name = "TextBoxBetreff"
        Me.TextBoxBetreff.Size = New System.Drawing.Size(688, 22)
        Me.TextBoxBetreff.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Text :"
        '
        'TextBoxText
        '
        Me.TextBoxText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Signatur", true))
        Me.TextBoxText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxText.Location = New System.Drawing.Point(140, 96)
        Me.TextBoxText.Multiline = true
        Me.TextBoxText.Name = "TextBoxText"
        Me.TextBoxText.Size = New System.Drawing.Size(688, 222)
        Me.TextBoxText.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.SimpleFakt.My.Resources.Resources.Mail
        Me.PictureBox1.Location = New System.Drawing.Point(853, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 151)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = false
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(54, 327)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Anlage :"
        '
        'TextBoxAnlage
        '
        Me.TextBoxAnlage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnlage.Location = New System.Drawing.Point(140, 324)
        Me.TextBoxAnlage.Name = "TextBoxAnlage"
        Me.TextBoxAnlage.Size = New System.Drawing.Size(688, 22)
        Me.TextBoxAnlage.TabIndex = 11
        '
        'MailDataGridView
        '
        Me.MailDataGridView.AutoGenerateColumns = false
        Me.MailDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Versandadresse, Me.Signatur, Me.ServerAdresse, Me.Port, Me.SSL, Me.MailBenutzer, Me.MailPasswort})
        Me.MailDataGridView.DataSource = Me.MailBindingSource
        Me.MailDataGridView.Location = New System.Drawing.Point(57, 127)
        Me.MailDataGridView.Name = "MailDataGridView"
        Me.MailDataGridView.Size = New System.Drawing.Size(60, 61)
        Me.MailDataGridView.TabIndex = 13
        Me.MailDataGridView.Visible = false
        '
        'ServerAdresse
        '
        Me.ServerAdresse.DataPropertyName = "SMTP- Server-Adresse"
        Me.ServerAdresse.HeaderText = "SMTP- Server-Adresse"
        Me.ServerAdresse.Name = "ServerAdresse"
        '
        'TextBoxMailVersand
        '
        Me.TextBoxMailVersand.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBoxMailVersand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxMailVersand.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMailVersand.ForeColor = System.Drawing.Color.White
        Me.TextBoxMailVersand.Location = New System.Drawing.Point(853, 190)
        Me.TextBoxMailVersand.Multiline = true
        Me.TextBoxMailVersand.Name = "TextBoxMailVersand"
        Me.TextBoxMailVersand.Size = New System.Drawing.Size(164, 124)
        Me.TextBoxMailVersand.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 403)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Maileinstellungen :"
        '
        'VersandadresseTextBox
        '
        Me.VersandadresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Versandadresse", true))
        Me.VersandadresseTextBox.Enabled = false
        Me.VersandadresseTextBox.Location = New System.Drawing.Point(343, 403)
        Me.VersandadresseTextBox.Name = "VersandadresseTextBox"
        Me.VersandadresseTextBox.Size = New System.Drawing.Size(157, 20)
        Me.VersandadresseTextBox.TabIndex = 18
        '
        'SignaturTextBox
        '
        Me.SignaturTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Signatur", true))
        Me.SignaturTextBox.Enabled = false
        Me.SignaturTextBox.Location = New System.Drawing.Point(343, 429)
        Me.SignaturTextBox.Name = "SignaturTextBox"
        Me.SignaturTextBox.Size = New System.Drawing.Size(157, 20)
        Me.SignaturTextBox.TabIndex = 20
        '
        'SMTP__Server_AdresseTextBox
        '
        Me.SMTP__Server_AdresseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "SMTP- Server-Adresse", true))
        Me.SMTP__Server_AdresseTextBox.Enabled = false
        Me.SMTP__Server_AdresseTextBox.Location = New System.Drawing.Point(343, 455)
        Me.SMTP__Server_AdresseTextBox.Name = "SMTP__Server_AdresseTextBox"
        Me.SMTP__Server_AdresseTextBox.Size = New System.Drawing.Size(157, 20)
        Me.SMTP__Server_AdresseTextBox.TabIndex = 22
        '
        'PortTextBox
        '
        Me.PortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "Port", true))
        Me.PortTextBox.Enabled = false
        Me.PortTextBox.Location = New System.Drawing.Point(343, 481)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(157, 20)
        Me.PortTextBox.TabIndex = 24
        '
        'SSLCheckBox
        '
        Me.SSLCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MailBindingSource, "SSL", true))
        Me.SSLCheckBox.Enabled = false
        Me.SSLCheckBox.Location = New System.Drawing.Point(343, 507)
        Me.SSLCheckBox.Name = "SSLCheckBox"
        Me.SSLCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.SSLCheckBox.TabIndex = 26
        Me.SSLCheckBox.UseVisualStyleBackColor = true
        '
        'E_MailBenutzerTextBox
        '
        Me.E_MailBenutzerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "E-MailBenutzer", true))
        Me.E_MailBenutzerTextBox.Enabled = false
        Me.E_MailBenutzerTextBox.Location = New System.Drawing.Point(630, 429)
        Me.E_MailBenutzerTextBox.Name = "E_MailBenutzerTextBox"
        Me.E_MailBenutzerTextBox.Size = New System.Drawing.Size(198, 20)
        Me.E_MailBenutzerTextBox.TabIndex = 28
        '
        'E_MailPasswortTextBox
        '
        Me.E_MailPasswortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "E-MailPasswort", true))
        Me.E_MailPasswortTextBox.Enabled = false
        Me.E_MailPasswortTextBox.Location = New System.Drawing.Point(630, 455)
        Me.E_MailPasswortTextBox.Name = "E_MailPasswortTextBox"
        Me.E_MailPasswortTextBox.Size = New System.Drawing.Size(198, 20)
        Me.E_MailPasswortTextBox.TabIndex = 30
        Me.E_MailPasswortTextBox.UseSystemPasswordChar = true
        '
        'MailProviderTextBox
        '
        Me.MailProviderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MailBindingSource, "MailProvider", true))
        Me.MailProviderTextBox.Enabled = false
        Me.MailProviderTextBox.Location = New System.Drawing.Point(630, 403)
        Me.MailProviderTextBox.Name = "MailProviderTextBox"
        Me.MailProviderTextBox.Size = New System.Drawing.Size(198, 20)
        Me.MailProviderTextBox.TabIndex = 32
        '
        'ButtonAbbruch
        '
        Me.ButtonAbbruch.Location = New System.Drawing.Point(853, 520)
        Me.ButtonAbbruch.Name = "ButtonAbbruch"
        Me.ButtonAbbruch.Size = New System.Drawing.Size(164, 23)
        Me.ButtonAbbruch.TabIndex = 33
        Me.ButtonAbbruch.Text = "Abbruch / Ende"
        Me.ButtonAbbruch.UseVisualStyleBackColor = true
        '
        'MailJournalDataGridView
        '
        Me.MailJournalDataGridView.AutoGenerateColumns = false
        Me.MailJournalDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MailJournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.KNr, Me.Oberbegriff, Me.Datum, Me.Sendeadresse, Me.Zieladresse, Me.BetreffMJ, Me.MailText, Me.AnlageMJ})
        Me.MailJournalDataGridView.DataSource = Me.MailJournalBindingSource
        Me.MailJournalDataGridView.Location = New System.Drawing.Point(57, 194)
        Me.MailJournalDataGridView.Name = "MailJournalDataGridView"
        Me.MailJournalDataGridView.Size = New System.Drawing.Size(60, 69)
        Me.MailJournalDataGridView.TabIndex = 33
        Me.MailJournalDataGridView.Visible = false
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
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
        'Datum
        '
        Me.Datum.DataPropertyName = "Datum"
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        '
        'Sendeadresse
        '
        Me.Sendeadresse.DataPropertyName = "Sendeadresse"
        Me.Sendeadresse.HeaderText = "Sendeadresse"
        Me.Sendeadresse.Name = "Sendeadresse"
        '
        'Zieladresse
        '
        Me.Zieladresse.DataPropertyName = "Zieladresse"
        Me.Zieladresse.HeaderText = "Zieladresse"
        Me.Zieladresse.Name = "Zieladresse"
        '
        'BetreffMJ
        '
        Me.BetreffMJ.DataPropertyName = "Betreff"
        Me.BetreffMJ.HeaderText = "Betreff"
        Me.BetreffMJ.Name = "BetreffMJ"
        '
        'MailText
        '
        Me.MailText.DataPropertyName = "Text"
        Me.MailText.HeaderText = "Text"
        Me.MailText.Name = "MailText"
        '
        'AnlageMJ
        '
        Me.AnlageMJ.DataPropertyName = "Anlage"
        Me.AnlageMJ.HeaderText = "Anlage"
        Me.AnlageMJ.Name = "AnlageMJ"
        '
        'MailJournalBindingSource
        '
        Me.MailJournalBindingSource.DataMember = "MailJournal"
        Me.MailJournalBindingSource.DataSource = Me.SFDataDataSet
        '
        'SFDataDataSet
        '
        Me.SFDataDataSet.DataSetName = "SFDataDataSet"
        Me.SFDataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MailBindingSource
        '
        Me.MailBindingSource.DataMember = "Mail"
        Me.MailBindingSource.DataSource = Me.SFDataDataSet
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Versandadresse
        '
        Me.Versandadresse.DataPropertyName = "Versandadresse"
        Me.Versandadresse.HeaderText = "Versandadresse"
        Me.Versandadresse.Name = "Versandadresse"
        '
        'Signatur
        '
        Me.Signatur.DataPropertyName = "Signatur"
        Me.Signatur.HeaderText = "Signatur"
        Me.Signatur.Name = "Signatur"
        '
        'Port
        '
        Me.Port.DataPropertyName = "Port"
        Me.Port.HeaderText = "Port"
        Me.Port.Name = "Port"
        '
        'SSL
        '
        Me.SSL.DataPropertyName = "SSL"
        Me.SSL.HeaderText = "SSL"
        Me.SSL.Name = "SSL"
        '
        'MailBenutzer
        '
        Me.MailBenutzer.DataPropertyName = "E-MailBenutzer"
        Me.MailBenutzer.HeaderText = "E-MailBenutzer"
        Me.MailBenutzer.Name = "MailBenutzer"
        '
        'MailPasswort
        '
        Me.MailPasswort.DataPropertyName = "E-MailPasswort"
        Me.MailPasswort.HeaderText = "E-MailPasswort"
        Me.MailPasswort.Name = "MailPasswort"
        '
        'MailTableAdapter
        '
        Me.MailTableAdapter.ClearBeforeFill = true
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AbschlägeTableAdapter = Nothing
        Me.TableAdapterManager.ActiveUserTableAdapter = Nothing
        Me.TableAdapterManager.AnsprechpartnerKundeTableAdapter = Nothing
        Me.TableAdapterManager.ArtikelTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = false
        Me.TableAdapterManager.BackupsTableAdapter = Nothing
        Me.TableAdapterManager.BankenTableAdapter = Nothing
        Me.TableAdapterManager.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager.BuchungenTableAdapter = Nothing
        Me.TableAdapterManager.DokArchivTableAdapter = Nothing
        Me.TableAdapterManager.DokArtenTableAdapter = Nothing
        Me.TableAdapterManager.FirmaTableAdapter = Nothing
        Me.TableAdapterManager.HistorieTableAdapter = Nothing
        Me.TableAdapterManager.KundenartikelTableAdapter = Nothing
        Me.TableAdapterManager.KundenTableAdapter = Nothing
        Me.TableAdapterManager.LinksTableAdapter = Nothing
        Me.TableAdapterManager.MailJournalTableAdapter = Nothing
        Me.TableAdapterManager.MailTableAdapter = Me.MailTableAdapter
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
        'MailJournalTableAdapter
        '
        Me.MailJournalTableAdapter.ClearBeforeFill = true
        '
        'Mailer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 563)
        Me.Controls.Add(Me.MailJournalDataGridView)
        Me.Controls.Add(Me.ButtonAbbruch)
        Me.Controls.Add(VersandadresseLabel)
        Me.Controls.Add(Me.VersandadresseTextBox)
        Me.Controls.Add(SignaturLabel)
        Me.Controls.Add(Me.SignaturTextBox)
        Me.Controls.Add(SMTP__Server_AdresseLabel)
        Me.Controls.Add(Me.SMTP__Server_AdresseTextBox)
        Me.Controls.Add(PortLabel)
        Me.Controls.Add(Me.PortTextBox)
        Me.Controls.Add(SSLLabel)
        Me.Controls.Add(Me.SSLCheckBox)
        Me.Controls.Add(E_MailBenutzerLabel)
        Me.Controls.Add(Me.E_MailBenutzerTextBox)
        Me.Controls.Add(E_MailPasswortLabel)
        Me.Controls.Add(Me.E_MailPasswortTextBox)
        Me.Controls.Add(MailProviderLabel)
        Me.Controls.Add(Me.MailProviderTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBoxMailVersand)
        Me.Controls.Add(Me.MailDataGridView)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxAnlage)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxBetreff)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxEmpfänger)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxAbsender)
        Me.Controls.Add(Me.ButtonSendMail)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "Mailer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mailer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailDataGridView,System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailJournalDataGridView,System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailJournalBindingSource,System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SFDataDataSet,System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MailBindingSource,System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonSendMail As System.Windows.Forms.Button
    Friend WithEvents TextBoxAbsender As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxEmpfänger As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBetreff As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxText As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAnlage As System.Windows.Forms.TextBox
    Friend WithEvents SFDataDataSet As SFDataDataSet
    Friend WithEvents MailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MailTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SMTPServer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Versandadresse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Signatur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServerAdresse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Port As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SSL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MailBenutzer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MailPasswort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBoxMailVersand As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VersandadresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SignaturTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SMTP__Server_AdresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSLCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents E_MailBenutzerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents E_MailPasswortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailProviderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAbbruch As System.Windows.Forms.Button
    Friend WithEvents MailJournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailJournalTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MailJournalTableAdapter
    Friend WithEvents MailJournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Oberbegriff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sendeadresse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zieladresse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BetreffMJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MailText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnlageMJ As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
