' Opens a business transaction for editing or creates a new one, filling the data set's tables
' from table adapters in either case. In edit mode it loads the transaction and its positions, and
' lock or closed flags read from the Faktura form make the position fields read-only. In new mode
' it reserves the next number for the transaction type from the company table, refuses to continue
' if that number already exists, and writes back the number plus one. It then lists matching .frx
' form files, enables printing only when forms and positions exist, and makes sure a print
' configuration exists for this PC. Closing deletes new, empty records and refreshes Faktura.
Imports System.Data.OleDb
Imports System.IO.File
Imports System.IO

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    Private Sub Positionserfassung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Mailer.WoKommstDuHer = "Positionserfassung"
        ' The admin button is only ever made visible here, so its hidden default must come from
        ' the form's design settings.
        If Login.istAdmin = True Then
            ButtonBuchen.Visible = True
        End If

        ' Print settings are keyed by computer name and transaction type, so each PC keeps its own
        ' configuration per type.
        Me.PrintConfigTableAdapter.FillByPcVorgang(Me.SFDataDataSet.PrintConfig, My.Computer.Name, Faktura.VArt)

        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)

        ' This directory is searched further down for form files.
        verzeichnis = FirmaTableAdapter.HolenFormularpfad
        HistorieWirdGeführt = FirmaTableAdapter.HolenHistFühren

        GroupBoxPos.Visible = True
        ButtonDFAuf.Visible = True
        ButtonDFZu.Location = New Point(3, 214)
        GroupBoxDF.Height = 15
        DataGridViewPos.Location = New Point(0, 591)
        DataGridViewPos.Size = New Size(1264, 135)


        VorgangsartTextBox.Text = Faktura.VArt

        ' When VorgangModusneu is False, an existing transaction is opened; otherwise a new one is
        ' being created.
        If VorgangModusneu = False Then
            'Vorgang soll geändert werden
            Me.VorgaengeTableAdapter.FillByVorgangsNrArt(Me.SFDataDataSet.Vorgaenge, VorgangsnummerAktuell, VorgangsartAktuell)

            Me.VorgangsPositionenTableAdapter.FillByVorgNrArt(Me.SFDataDataSet.VorgangsPositionen, VorgangsnummerAktuell, VorgangsartAktuell)

            Me.KundenTableAdapter.FillByKnr(Me.SFDataDataSet.Kunden, Faktura.KundenNrTextBox.Text)
            ' Tax and payment-term texts are looked up from the row selected in Faktura's grid, so
            ' that grid must have a current row or this line throws.
            Me.StSatzTextBox.Text = Me.SteuerSaetzeTableAdapter.StSatzHolen(Faktura.DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value)

            Me.SteuerTextBox.Text = Me.SteuerSaetzeTableAdapter.SteuerTextHolen(Faktura.DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value)

            Me.ZBTextBox.Text = Me.ZahlungsbedingungenTableAdapter.ZBTextHolen(Faktura.DataGridViewVorg.CurrentRow.Cells("ZBNr").Value)

            Me.SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(Faktura.DataGridViewVorg.CurrentRow.Cells("SteuerSatzNr").Value)

            ' Only the first true flag counts. If the record is both network-locked and closed,
            ' the title shows the locking PC.
            If Faktura.NetLock = True Then
                PosFelderRO()
                Me.Text = "Positionserfassung - Vorgang in Bearbeitung auf PC : " + Faktura.NetLocksDataGridView.CurrentRow.Cells("lockpc").Value
            ElseIf Faktura.ROW = True Then
                PosFelderRO()
                Me.Text = "Positionserfassung - Vorgang ist gesperrt"
            ElseIf Faktura.VorgAbgeschlossen = True Then
                PosFelderRO()
                Me.Text = "Positionserfassung - Vorgang ist abgeschlossen"
            Else
                PosFelderRW()
                Me.Text = "Positionserfassung"
            End If
        Else
            ' In new mode the record is loaded by the ID of Faktura's current row, and its number
            ' comes from the company counter below.
            Me.VorgaengeTableAdapter.FillByID(Me.SFDataDataSet.Vorgaenge, Faktura.DataGridViewVorg.CurrentRow.Cells("ID").Value)
            VorgangsartTextBox.Text = Faktura.VArt
            If Faktura.VArt = "Angebot" Then
                VorgangsnummerTextBox.Text = FirmaTableAdapter.HolenANGNummer
            ElseIf Faktura.VArt = "Auftrag" Then
                VorgangsnummerTextBox.Text = FirmaTableAdapter.HolenAUNummer
            ElseIf Faktura.VArt = "Lieferschein" Then
                VorgangsnummerTextBox.Text = FirmaTableAdapter.HolenLSNummer
            ElseIf Faktura.VArt = "Rechnung" Then
                VorgangsnummerTextBox.Text = FirmaTableAdapter.HolenRENummer
            ElseIf Faktura.VArt = "Gutschrift" Then
                VorgangsnummerTextBox.Text = FirmaTableAdapter.HolenGSNummer
            End If

            '------------Prüfen ob Vorgang bereits vorhanden - dann nicht fortsetzen!-------------
            If VorgaengeTableAdapter.PrüfenVorhandenseinVorgangsnummer(Faktura.VArt, CShort(VorgangsnummerTextBox.Text)) IsNot Nothing Then
                My.Computer.Audio.PlaySystemSound(media.SystemSounds.Exclamation)
                MessageBox.Show("Schwerwiegender Fehler : Der Vorgang " + Faktura.VArt + " mit der Nummer : " + VorgangsnummerTextBox.Text + " ist bereits vorhanden!!! Korrigieren Sie das Feld 'nächste Nummer' für die Vorgangsart. Das Programm wird jetzt beendet!")
                End
            End If
            '-------------------------------------------------------------------------------------

            'Nummer hochzählen
            If Faktura.VArt = "Angebot" Then
                ' The text is converted to a number before adding one, so "41" stores 42. CShort
                ' caps numbers at 32767, and larger values overflow.
                FirmaTableAdapter.SchreibenANGNummer(CShort(VorgangsnummerTextBox.Text + 1))
            ElseIf Faktura.VArt = "Auftrag" Then
                FirmaTableAdapter.SchreibenAUNummer(CShort(VorgangsnummerTextBox.Text + 1))
            ElseIf Faktura.VArt = "Lieferschein" Then
                FirmaTableAdapter.SchreibenLSNummer(CShort(VorgangsnummerTextBox.Text + 1))
            ElseIf Faktura.VArt = "Rechnung" Then
                FirmaTableAdapter.SchreibenRENummer(CShort(VorgangsnummerTextBox.Text + 1))
            ElseIf Faktura.VArt = "Gutschrift" Then
                FirmaTableAdapter.SchreibenGSNummer(CShort(VorgangsnummerTextBox.Text + 1))
            End If
            ' A new transaction has no positions yet, so printing and the position buttons start
            ' disabled and the customer search runs at once.
            DruckButton.Enabled = False
            RabattTextBox.Text = RabattStammTextBox.Text

            DataGridViewKde.Size = New Size(878, 160)
            DataGridViewKde.Location = New Point(141, 316)
            GroupBoxPos.Visible = False
            PosLoeschButton.Enabled = False
            PosNeuInsButton.Enabled = False
            PosNeuInsManButton.Enabled = False
            KdeSuchButton.PerformClick()
            GroupBoxButtons.Visible = True
            OberbegriffTextBox.Text = "[Oberbegriff des Vorgangs]"
            Fragment1TextBox.Focus()
        End If

        MengeTextBox.Focus()
        ListBoxFormulare.Items.Clear()
        ' Only the top level of the directory is searched. A file qualifies if its extension is
        ' .frx in any letter case and its name contains the transaction type, for example
        ' "Rechnung_A.frx" for a Rechnung.
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(verzeichnis + "\", FileIO.SearchOption.SearchTopLevelOnly)

            FileName = My.Computer.FileSystem.GetName(foundFile)
            FileInform = My.Computer.FileSystem.GetFileInfo(foundFile)
            FileXtention = FileInform.Extension
            If FileXtention.ToLower = ".frx" And InStr(FileName, Faktura.VArt) > 0 Then
                ListBoxFormulare.Items.Add(FileName)
            End If

        Next

        ' With no form files, printing is disabled. With forms, it is enabled only if positions
        ' exist; otherwise it keeps its earlier state.
        If ListBoxFormulare.Items.Count = 0 Then
            DruckButton.Enabled = False
        Else
            If VorgangsPositionenBindingSource.Count > 0 Then
                DruckButton.Enabled = True
            End If
        End If

        If ListBoxFormulare.Items.Count <> 0 Then
            ListBoxFormulare.SetSelected(0, True)
            PictureBox1.ImageLocation = BildpfadTextBox.Text
        End If

        ' When the positions grid has no current row, the resulting exception is swallowed and the
        ' picture is left as it is.
        Try
            If DataGridViewPos.CurrentRow.Cells("Bildpfad").Value <> Nothing Then
                PictureBox1.ImageLocation = CStr(DataGridViewPos.CurrentRow.Cells("Bildpfad").Value)
            End If
        Catch ex As Exception

        End Try
        ' The print date is shown only for transactions already marked as printed.
        If DataGridViewVorg.CurrentRow.Cells("Gedruckt").Value = True Then DruckDatumDateTimePicker.Value = CDate(DataGridViewVorg.CurrentRow.Cells("Druckdatum").Value)

        NumButton.PerformClick()

        Me.PrintConfigTableAdapter.FillByPcVorgang(Me.SFDataDataSet.PrintConfig, My.Computer.Name, Faktura.VArt)
        ' If this PC has no print configuration for the type, the configuration dialog is opened
        ' and the table is reloaded afterwards.
        If PrintConfigBindingSource.Count = 0 Then

            ButtonDruckerkonfig.PerformClick()
            Me.PrintConfigTableAdapter.FillByPcVorgang(Me.SFDataDataSet.PrintConfig, My.Computer.Name, Faktura.VArt)
        End If
        AbschlägePrüfen()
    End Sub


    Private Sub Positionserfassung_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Faktura.Enabled = True
        Form1.QuickShow = False

        ' Positions are deleted by number and type before the record itself is deleted. Only the
        ' record deletion is wrapped in Try, so a missing current row cannot stop the form from
        ' closing.
        VorgangsPositionenTableAdapter.DeleteNeuUndLeer(CInt(VorgangsnummerTextBox.Text), VorgangsartTextBox.Text)
        Try
            VorgaengeTableAdapter.DeleteNeuUndLeer(CInt(DataGridViewVorg.CurrentRow.Cells("IDDGV").Value))

        Catch ex As Exception

        End Try

        ' Faktura's list is refreshed so the deletions above show up there.
        Faktura.ButtonAkualisieren.PerformClick()

    End Sub

    Private Sub Keypressed(ByVal o As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PosNummerTextBox.KeyPress, DFOberbegriffTextBox.KeyPress, Bezeichnung1TextBox.KeyPress, MengeneinheitTextBox.KeyPress, MengeTextBox.KeyPress, DFEKNettoTextBox.KeyPress, DFKalkFaktorTextBox.KeyPress, VKNettoTextBox.KeyPress, VKNettoGesamtTextBox.KeyPress, DFVKNettoTextBox.KeyPress, RabattTextBox1.KeyPress, VKBruttoGesamtTextBox.KeyPress, DataGridViewKde.KeyPress

        If e.KeyChar = Chr(13) Then 'Bei Enter in das nächste Eingabefeld 
            ' Enter moves the focus forward in tab order through tab stops, including nested
            ' controls, and wraps from the last control back to the first.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

    End Sub


End Class
