<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Stammdaten
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these controls directly. WithEvents ties
    ''' every procedure in this class whose Handles clause names a field to the object that field
    ''' currently holds. Assigning a new object to the field moves those handlers from the old
    ''' object to the new one, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents VorgangsArchivpfadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebLinks As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A BindingSource sits between a table in a DataSet and the controls bound to it. A
    ''' TableAdapter moves rows between that table and the database: Fill loads them and Update
    ''' writes changed rows back. An edit in a bound control reaches the table only after EndEdit on
    ''' the BindingSource, and reaches the database only when Update runs.
    ''' </summary>
    Friend WithEvents LinksBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The SFData adapter types are written without a namespace prefix and resolve through the
    ''' project's namespace, while the KDB and Liz adapters further down spell out SimpleFakt.
    ''' </summary>
    Friend WithEvents LinksTableAdapter As SFDataDataSetTableAdapters.LinksTableAdapter
    ''' <summary>
    ''' Visual Basic identifiers may contain letters such as ö and Ü, so names like
    ''' ButtonLinkLöschen and ButtonLizÜbernahme compile as written, and Handles clauses and other
    ''' references must use those same letters.
    ''' </summary>
    Friend WithEvents ButtonLinkLöschen As System.Windows.Forms.Button
    Friend WithEvents ButtonLinkNeu As System.Windows.Forms.Button
    Friend WithEvents ButtonLinkSpeichern As System.Windows.Forms.Button
    Friend WithEvents LinkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A grid column is its own object that also sits in the grid's Columns collection. Changing a
    ''' property through a column field such as DataGridViewTextBoxColumn17 therefore changes what
    ''' that grid shows.
    ''' </summary>
    Friend WithEvents LinksDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' AddNew on a BindingSource creates a row that becomes part of the table only when EndEdit
    ''' runs, and CancelEdit before that discards it. A new entry therefore needs EndEdit before the
    ''' adapter's Update can write it.
    ''' </summary>
    Friend WithEvents ZahlartenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZahlartenTableAdapter As SFDataDataSetTableAdapters.ZahlartenTableAdapter
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ZahlartenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZANeuButton As System.Windows.Forms.Button
    Friend WithEvents ZASpeichernButton As System.Windows.Forms.Button
    Friend WithEvents NrDataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kuerzel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A DataGridViewCheckBoxColumn shows a bound Boolean value as a check box. A click changes the
    ''' cell while it is being edited, and the new value reaches the bound row only once that cell
    ''' edit is committed.
    ''' </summary>
    Friend WithEvents AdminDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonSuchBackuppfad As System.Windows.Forms.Button
    ''' <summary>
    ''' A DateTimePicker always holds a date between MinDate and MaxDate and has no empty state. A
    ''' missing last-backup date therefore cannot be shown as blank by this control alone.
    ''' </summary>
    Friend WithEvents LetztesBackupDateTimePicker As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' A TextBox holds only text, so a reminder value or a backup count typed here reaches numeric
    ''' code only after parsing. Letters or an empty box make Integer.Parse throw, whereas
    ''' Integer.TryParse returns False instead.
    ''' </summary>
    Friend WithEvents BackupErinnerungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BackuppfadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AnzahlBackupsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSuchDokArchPfad As System.Windows.Forms.Button
    Friend WithEvents DokumentenArchivpfadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Maileinstellungen As System.Windows.Forms.TabPage
    Friend WithEvents MailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailTableAdapter As SFDataDataSetTableAdapters.MailTableAdapter
    Friend WithEvents VersandadresseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SignaturTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SMTP_Server_AdresseTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The port is likewise text, and a TCP port must lie between 0 and 65535. A value such as
    ''' 70000 parses as an Integer yet is out of range for a connection.
    ''' </summary>
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SSLCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents E_MailBenutzerTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text on a TextBox returns the typed characters in full, whether or not the box masks them on
    ''' screen with PasswordChar or UseSystemPasswordChar.
    ''' </summary>
    Friend WithEvents E_MailPasswortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSpeichernMail As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every control inside it. Setting it back to
    ''' True re-enables only those children whose own Enabled is still True.
    ''' </summary>
    Friend WithEvents GroupBoxMail As System.Windows.Forms.GroupBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MailProviderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SMTPServerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SMTPServerTableAdapter As SFDataDataSetTableAdapters.SMTPServerTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMTPServerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SMTPServer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These four boxes hold numbers as text, and compared as strings "100" sorts before "99". A
    ''' check that a first number lies below a last one needs both converted to numbers first.
    ''' </summary>
    Friend WithEvents ErsteLiefNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErsteKundenNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetzteKundenNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LetzteLiefNrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActiveUserBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A designer TableAdapter empties its target table before each Fill while ClearBeforeFill is
    ''' True, which is its default. With it False, a second Fill appends rows or overwrites those
    ''' with a matching primary key.
    ''' </summary>
    Friend WithEvents ActiveUserTableAdapter As SFDataDataSetTableAdapters.ActiveUserTableAdapter
    Friend WithEvents ActiveUserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Visual Basic names are case-insensitive, so fields named user, ID and Firma block any other
    ''' member of this class with the same spelling in any casing.
    ''' </summary>
    Friend WithEvents user As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A typed DataSet keeps its tables in memory together with each row's state. Edits made to
    ''' KDBDataSet exist only there until an adapter's Update or the manager's UpdateAll sends them
    ''' to the database.
    ''' </summary>
    Friend WithEvents KDBDataSet As SimpleFakt.KDBDataSet
    Friend WithEvents KundenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KundenTableAdapter As SimpleFakt.KDBDataSetTableAdapters.KundenTableAdapter
    ''' <summary>
    ''' UpdateAll on a TableAdapterManager saves the changed rows of every table in its DataSet in
    ''' one call, ordering inserts, updates and deletes by the relations between those tables.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As SimpleFakt.KDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KundenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Firma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundenNummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrundmodulLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuswertungenLiz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffenePostenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BestellwesenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LagerLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SnrLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetzwerkLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZusatzclientLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizenzGesperrtLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonLizÜbernahme As System.Windows.Forms.Button
    Friend WithEvents ButtonLizenz As System.Windows.Forms.Button
    Friend WithEvents SFKundeNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZusatzclientTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetzwerkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LagerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BestellwesenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffenePostenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LieferantenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AuswertungenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrundmodulTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SFKundenNummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RichTextBox keeps formatted content in its Rtf property and the plain characters in Text,
    ''' so reading or assigning Text drops any formatting.
    ''' </summary>
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' PowerPacks shapes such as LineShape1 are drawn only inside a ShapeContainer, so the line
    ''' needs ShapeContainer1 as its parent.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LizDataSet As SimpleFakt.LizDataSet
    Friend WithEvents LizenzBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LizenzTableAdapter As SimpleFakt.LizDataSetTableAdapters.LizenzTableAdapter
    ''' <summary>
    ''' TableAdapterManager1 serves KDBDataSet and TableAdapterManager2 serves LizDataSet. UpdateAll
    ''' on one of them leaves pending changes in the other DataSet unsaved, so changes in both need
    ''' both calls.
    ''' </summary>
    Friend WithEvents TableAdapterManager2 As SimpleFakt.LizDataSetTableAdapters.TableAdapterManager
    Friend WithEvents LizenzDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NaechsteLizPruefung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzteGueltLiz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonLizAkt As System.Windows.Forms.Button

    ''' <summary>
    ''' These Dim fields are Private to one Stammdaten instance and keep their values between event
    ''' handlers for as long as the form lives. A value left by one handler is what the next handler
    ''' sees, and each newly created form starts again with ModusNeu False.
    ''' </summary>
    Dim ModusNeu As Boolean
    ''' <summary>
    ''' Until assigned, these strings are Nothing, not an empty string. Concatenation and comparison
    ''' with "" treat Nothing as empty, but calling a member such as Length on it throws a
    ''' NullReferenceException.
    ''' </summary>
    Dim cryptedPW As String
    Dim encryptedPW As String
    Dim cryptedID As String
    Dim encryptedID As String
    Dim cryptedI As String
    ''' <summary>
    ''' Under Option Strict Off, assigning a number to TempVar or to any of these strings converts
    ''' it to its text form. Under Option Strict On, such an implicit conversion does not compile
    ''' and needs ToString or CStr.
    ''' </summary>
    Dim TempVar As String

End Class
