' Serves as the application's start window: it checks for a license dongle through the native
' matrix32.dll functions, loads the Mail, Backups, Firma, ActiveUser and Links tables into one
' shared SFDataDataSet, and opens the other forms from buttons and menu items. On Load the dongle
' is queried first, and then the tables are filled. After that, the current Firma row supplies the
' workstation count, and a pending structure update can run modally. Shown opens the login and
' warns when the last backup is too old. The backup button copies SFData.mdb into a timestamped
' folder, records it in Backups and trims old entries. Exit removes this workstation's ActiveUser
' entry and releases the dongle API before ending the process.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Net.WebClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EndeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonFaktura As System.Windows.Forms.Button
    Friend WithEvents ButtonKundenstamm As System.Windows.Forms.Button
    Friend WithEvents ButtonArtikelstamm As System.Windows.Forms.Button
    Friend WithEvents ButtonFirmenstamm As System.Windows.Forms.Button
    Friend WithEvents ButtonLieferantenstamm As System.Windows.Forms.Button
    Friend WithEvents ButtonOP As System.Windows.Forms.Button
    Friend WithEvents ButtonAuswertungen As System.Windows.Forms.Button
    Friend WithEvents ButtonEnde As System.Windows.Forms.Button
    Friend WithEvents ComboBoxLinks As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Single dataset shared by every table adapter and binding source on this form, so a Fill
    ''' through any adapter is visible to the bound grids and to FirmaBindingSource.Current.
    ''' </summary>
    Friend WithEvents SFDataDataSet As SimpleFakt.SFDataDataSet
    Friend WithEvents LinksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinksTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.LinksTableAdapter
    Friend WithEvents ButtonDruckerkonfig As System.Windows.Forms.Button
    Friend WithEvents ActiveUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ActiveUserTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.ActiveUserTableAdapter
    Friend WithEvents TableAdapterManager As SimpleFakt.SFDataDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ActiveUserDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizenzAnfordernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonSupport As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonBackup As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Current row is read late-bound by column name for the settings Netzwerk, Zusatzclient,
    ''' letztesBackup, BackupErinnerung, Backuppfad, AnzahlBackups and ID, so Firma must be filled
    ''' before any of these reads.
    ''' </summary>
    Friend WithEvents FirmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmaTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.FirmaTableAdapter
    Friend WithEvents BackupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BackupsTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.BackupsTableAdapter
    Friend WithEvents BackupsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DirName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DirDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FastReportBeschreibungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MailTableAdapter As SimpleFakt.SFDataDataSetTableAdapters.MailTableAdapter
    Friend WithEvents MailDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ÄnderungsdokumenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Netzwerk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Zusatzclient As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NaechsteLizPruefung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzteGueltLiz As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizenzDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ButtonBW As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundenNummerLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrundmodulLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AuswertungenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LieferantenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffenePostenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BestellwesenLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LagerLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SnrLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetzwerkLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZusatzclientLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LizenzGesperrtLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SFKundeNameLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NaechsteLizPruefungLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LetzteGueltLizLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ManipulationLIZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripStatusLabel10 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel11 As System.Windows.Forms.ToolStripStatusLabel

    Public Shared Lizenz As Boolean                                             'MatriX-Dongle Zugriff ja oder nein
    Public Shared DNG_Version As Integer
    ''' <summary>
    ''' Receives the Dongle_ReadSerNr result in Load; Lizenz is derived from its sign, so a negative
    ''' value counts as no valid dongle.
    ''' </summary>
    Public Shared DNG_SerNr As Long
    Public Shared VerMajor As Integer
    Public Shared VerMinor As Integer
    Public QuickShow As Boolean
    ''' <summary>
    ''' Passed as-is to the dongle calls in Load; nothing in this class assigns it or DNG_Nr, so
    ''' both keep the Integer default 0.
    ''' </summary>
    Dim DNG_Port As Integer
    Dim RetCode As Integer
    Dim DNG_Count As Integer
    Dim DNG_Nr As Integer
    Const Shift16 As Double = 65536

    ''' <summary>
    ''' Declare binds these functions to the native dongle library at first call; Load calls
    ''' Init_MatrixAPI before any other dongle function and ButtonEnde_Click calls Release_MatrixAPI
    ''' just before ending.
    ''' </summary>
    Public Declare Function Init_MatrixAPI Lib "matrix32.dll" () As Integer
    Public Declare Function Release_MatrixAPI Lib "matrix32.dll" () As Integer
    Public Declare Function Dongle_MemSize Lib "matrix32.dll" (ByVal DNG_Nr As Integer, _
    ByVal DNG_Port As Integer) As Integer
    Public Declare Function Dongle_Version Lib "matrix32.dll" (ByVal DNG_Nr As Integer, _
    ByVal DNG_Port As Integer) As Integer
    Public Declare Function Dongle_ReadSerNr Lib "matrix32.dll" (ByVal UserCode As Integer, _
    ByVal DNG_Nr As Short, ByVal DNG_Port As Short) As Integer
    Public Declare Function Dongle_Count Lib "matrix32.dll" (ByVal DNG_Port As Integer) As Integer
    ''' <summary>
    ''' ByRef hands the native code the address of the Integer argument, so the library can write
    ''' into caller memory; the same holds for DataBlock in the encrypt and decrypt functions below.
    ''' </summary>
    Public Declare Function Dongle_ReadData Lib "matrix32.dll" (ByVal UserCode As Integer, ByRef DataIn As Integer, _
    ByVal MaxVar As Integer, ByVal DNG_Nr As Integer, ByVal DNG_Port As Integer) As Integer
    Public Declare Function Dongle_EncryptData Lib "matrix32.dll" (ByVal UserCode As Integer,
    ByRef DataBlock As Integer, ByVal DNG_Nr As Short, ByVal DNG_Port As Short) _
    As Short
    Public Declare Function Dongle_DecryptData Lib "matrix32.dll" (ByVal UserCode As Integer,
    ByRef DataBlock As Integer, ByVal DNG_Nr As Short, ByVal DNG_Port As Short) _
    As Short
    ''' <summary>
    ''' Number of workstations allowed by the Firma settings, computed in Load.
    ''' </summary>
    Public Useranzahl As Integer
    Friend WithEvents WebC As System.Net.WebClient

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'MatriX-Dongle prüfen (wie Support_Load)
        RetCode = Init_MatrixAPI()
        ' With no dongle found, Lizenz is not assigned here and keeps its previous value, which is
        ' False for a freshly started program.
        DNG_Count = Dongle_Count(85)
        If DNG_Count > 0 Then
            ' The user code argument goes through unchanged; only the sign of the returned value
            ' is used in the next step.
            DNG_SerNr = Dongle_ReadSerNr(4226830, DNG_Nr, DNG_Port)
            Lizenz = (DNG_SerNr >= 0)
        End If

        ' All five tables are filled before anything reads FirmaBindingSource.Current, because
        ' that row drives the user count below and the backup reminder in Shown.
        Me.MailTableAdapter.Fill(Me.SFDataDataSet.Mail)
        Me.BackupsTableAdapter.Fill(Me.SFDataDataSet.Backups)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Me.ActiveUserTableAdapter.Fill(Me.SFDataDataSet.ActiveUser)
        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)

        'Arbeitsplätze laut Lizenz: einer, mit Netzwerkmodul dazu die Zusatzclients
        Useranzahl = 1
        ' The comparison is exact, so only the upper-case text "JA" enables the additional
        ' clients.
        If FirmaBindingSource.Current("Netzwerk").ToString = "JA" Then
            ' Val reads the leading number of the text, so a Zusatzclient of "2" gives Useranzahl
            ' 3, while an empty or non-numeric value gives 0 and leaves Useranzahl at 1.
            Useranzahl = 1 + Val(FirmaBindingSource.Current("Zusatzclient").ToString)
        End If

        DateiToolStripMenuItem.Visible = False    'erst nach der Anmeldung sichtbar (Login)

        'Datenbank-Struktur aktualisieren, wenn eine neue SFStruktur.mdb vorliegt
        If My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\SFStruktur.mdb") Then
            ' ShowDialog blocks Load until the update dialog closes, so the form appears only
            ' after the structure update has finished.
            UpdateDB.ShowDialog()
        End If
    End Sub

    'Anmeldung erst, wenn das Hauptfenster steht (Mono: ein schon im Load gesperrtes Fenster öffnet sein Menü nicht mehr)
    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Show is non-modal, so the backup reminder below can appear while the login window is
        ' already open.
        Login.Show()

        'Erinnerung an die Datensicherung
        If DateDiff(DateInterval.Day, FirmaBindingSource.Current("letztesBackup"), Today) >= FirmaBindingSource.Current("BackupErinnerung") Then
            ' DateDiff counts whole calendar days up to today, so a last backup 10 days ago with
            ' BackupErinnerung 7 gives 10 >= 7 and shows the message, while 6 days would not.
            MsgBox("Letztes Backup vom " & Format(FirmaBindingSource.Current("letztesBackup"), "dd.MM.yyyy") & ", bitte ein Backup erstellen!")
        End If
    End Sub

    Private Sub ButtonFaktura_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFaktura.Click
        Faktura.Show()
    End Sub

    Private Sub ButtonKundenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonKundenstamm.Click
        Kundenstamm.Show()
    End Sub

    Private Sub ButtonArtikelstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArtikelstamm.Click
        Artikelstamm.Show()
    End Sub

    Private Sub ButtonFirmenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFirmenstamm.Click
        Stammdaten.Show()
    End Sub

    Private Sub ButtonLieferantenstamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLieferantenstamm.Click
        Lieferantenstamm.Show()
    End Sub

    'Offene Posten und Mahnwesen, ENDE schließt den Dialog (DialogResult Cancel)
    Private Sub ButtonOP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOP.Click
        ' Opened modally, unlike most other buttons, so this window stays blocked until the dialog
        ' returns.
        OP.ShowDialog()
    End Sub

    Private Sub ButtonDruckerkonfig_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDruckerkonfig.Click
        Druckerkonfig.ShowDialog()
    End Sub

    Private Sub ButtonSupport_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSupport.Click
        Support.Show()
    End Sub

    Private Sub LizenzAnfordernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LizenzAnfordernToolStripMenuItem.Click
        LizenzSource.Show()
    End Sub

    Private Sub ComboBoxLinks_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles ComboBoxLinks.SelectionChangeCommitted

        Dim liefert As String = ""
        ' SelectedValue comes from the combo box's value member, and the text it holds is handed
        ' to Oeffnen.Anzeigen as the target to open.
        liefert = ComboBoxLinks.SelectedValue

        ' In VB a Nothing string compares equal to "", so an empty value and a missing selection
        ' both leave without opening anything.
        If liefert = "" Then
            Exit Sub
        End If

        Oeffnen.Anzeigen(liefert)
    End Sub

    Private Sub ButtonBackup_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBackup.Click
        ' The backup root comes from the current Firma row, and each backup becomes a subfolder
        ' below it.
        Dim Backuppfad As String = FirmaBindingSource.Current("Backuppfad")
        ' The folder name is a timestamp whose fields run from year down to second, so folder
        ' names sort chronologically as text; two backups in the same second would share one
        ' folder.
        Dim DirName As String = Format(Now, "yyyy-MM-dd_HH-mm-ss")
        Dim Datenpfad As String = AppDomain.CurrentDomain.GetData("DataDirectory")
        ' When no DataDirectory is set, GetData returns Nothing, which equals "" here, so the
        ' database is looked for in the program's base directory.
        If Datenpfad = "" Then Datenpfad = AppDomain.CurrentDomain.BaseDirectory

        My.Computer.FileSystem.CreateDirectory(Backuppfad & "\" & DirName)
        ' The third argument allows overwriting, so a repeated backup into the same folder
        ' replaces the copy instead of failing.
        My.Computer.FileSystem.CopyFile(Datenpfad & "\SFData.mdb", Backuppfad & "\" & DirName & "\SFData.mdb", True)
        Me.SFDataDataSet.Backups.AddBackupsRow(DirName, Now)
        ' The new row is saved first and the table is then reloaded, so the trimming loop works on
        ' the database's current list, including this backup.
        Me.BackupsTableAdapter.Update(Me.SFDataDataSet.Backups)

        'nur die letzten AnzahlBackups Sicherungen behalten
        Me.BackupsTableAdapter.Fill(Me.SFDataDataSet.Backups)
        ' Each pass removes the first row of the reloaded table until the count no longer exceeds
        ' AnzahlBackups; with AnzahlBackups 3 and five rows, two passes delete the first two
        ' folders and rows.
        Do While Me.SFDataDataSet.Backups.Count > FirmaBindingSource.Current("AnzahlBackups")
            ' A folder already missing on disk is skipped, but its row is still deleted, so the
            ' table and the disk can both shrink back to the limit.
            If My.Computer.FileSystem.DirectoryExists(Backuppfad & "\" & Me.SFDataDataSet.Backups(0).DirName) Then
                My.Computer.FileSystem.DeleteDirectory(Backuppfad & "\" & Me.SFDataDataSet.Backups(0).DirName, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
            Me.SFDataDataSet.Backups(0).Delete()
            ' Each deletion is written back right away, so a failure in a later pass leaves the
            ' earlier removals already saved.
            Me.BackupsTableAdapter.Update(Me.SFDataDataSet.Backups)
        Loop

        ' Passes today's date and the current Firma row's ID to the adapter's SchreibenBackupDatum
        ' query after the copy and the trimming have succeeded.
        FirmaTableAdapter.SchreibenBackupDatum(Today, FirmaBindingSource.Current("ID"))
        MsgBox("Backup erstellt: " & Backuppfad & "\" & DirName)
    End Sub

    ''' <summary>
    ''' Handles both the button and the Ende menu item, so both exits follow the same cleanup.
    ''' </summary>
    Private Sub ButtonEnde_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEnde.Click, EndeToolStripMenuItem.Click
        ' Removes the ActiveUser entry for this machine and Windows user, the pair shown in
        ' ActiveUserDataGridView.
        ActiveUserTableAdapter.DeleteUser(My.Computer.Name, Environment.UserName)
        ' Release comes last because End stops the process at once without raising the form's
        ' closing events, so no later cleanup would run.
        Release_MatrixAPI()
        End
    End Sub

    'Hilfe: die Dokumente liegen im Programmordner (das Arbeitsverzeichnis steht nach einem Druck im Archiv)
    Private Sub HilfeAnzeigenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HilfeAnzeigenToolStripMenuItem.Click
        ' The path is built from the program folder, not the current directory, so the help file
        ' is still found after the working directory has changed.
        Oeffnen.Anzeigen(My.Application.Info.DirectoryPath + "\ReadmeFirst.pdf")
    End Sub

    Private Sub FastReportBeschreibungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FastReportBeschreibungToolStripMenuItem.Click
        Oeffnen.Anzeigen(My.Application.Info.DirectoryPath + "\Formularbeschreibung.pdf")
    End Sub

    Private Sub ÄnderungsdokumenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÄnderungsdokumenToolStripMenuItem.Click
        Oeffnen.Anzeigen(My.Application.Info.DirectoryPath + "\Aenderungsdokument.pdf")
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Product name and version come from the assembly information, so the box reflects the
        ' running build.
        MsgBox(My.Application.Info.ProductName & vbNewLine & "Version " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "Info")
    End Sub

End Class
