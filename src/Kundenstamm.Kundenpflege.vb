' Keeps the customer master data form: loads customers, contacts and lookup tables on open, and
' lets the user create, copy, save, delete and search customers and their contacts. Each save or
' delete commits bound edits and writes the whole SFDataDataSet back through
' TableAdapterManager.UpdateAll, and each delete is followed by a refill so the grids match the
' database. Selecting a customer row loads that customer's document archive entries, and the sales
' region sums the customer's history overall and for the chosen date range. Copy mode hides most
' controls via TextfelderEinAus until the save button restores them, with KundeCopy marking that
' state. The main form Form1 is disabled while this form is open and re-enabled when it closes.
Imports System.Windows.Forms
Imports FastReport
Imports System.IO


Partial Public Class Kundenstamm
    Inherits System.Windows.Forms.Form

#Region "Daten laden"

    ''' <summary>
    ''' Shared, so one value is seen by every instance of the form; it starts False.
    ''' </summary>
    Public Shared LadenFertig As Boolean = False

    ''' <summary>
    ''' Lookup tables (company, payment terms, tax rates) are filled before customers and contacts.
    ''' Disabling Form1 here, paired with re-enabling it in Kundenstamm_Close, keeps the main form
    ''' unusable while this one is open.
    ''' </summary>
    Private Sub Kundenstamm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mailer.WoKommstDuHer = "Kundenstamm"
        FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Form1.Enabled = False
        ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
        AnsprechpartnerKundeTableAdapter.Fill(Me.SFDataDataSet.AnsprechpartnerKunde)
    End Sub

#End Region

#Region "Kundensteuer und Kundenzahlungsbedingung voreinstellen"

    ''' <summary>
    ''' An empty tax number clears both dependent boxes and returns early, so the lookups are never
    ''' queried with an empty key; otherwise rate and text are fetched for the typed number.
    ''' </summary>
    Private Sub SteuersatzNrTextBox_TextChanged(sender As Object, e As EventArgs)
        If SteuersatzNrTextBox.Text = "" Then
            StSatzTextBox.Text = ""
            SteuerTextBox.Text = ""
            Exit Sub
        End If
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.StSatzHolen(SteuersatzNrTextBox.Text)
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuersatzNrTextBox.Text)
    End Sub

    ''' <summary>
    ''' Same pattern as the tax lookup: empty number clears the payment-term text, any other value
    ''' is looked up.
    ''' </summary>
    Private Sub StandardZBNrTextBox_TextChanged(sender As Object, e As EventArgs)
        If StandardZBNrTextBox.Text = "" Then
            ZBTextBox.Text = ""
            Exit Sub
        End If
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(StandardZBNrTextBox.Text)
    End Sub

    Private Sub Kundenstamm_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        Form1.Enabled = True
    End Sub

    ''' <summary>
    ''' The mask tests whether the error arose while committing or parsing a cell, for example
    ''' letters typed into a numeric column or a duplicate key; only then is the message shown.
    ''' Errors in other contexts pass silently, because handling DataError suppresses the grid's
    ''' default error dialog.
    ''' </summary>
    Private Sub DataGridView1_Dataerror(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        If (e.Context And (DataGridViewDataErrorContexts.Commit Or DataGridViewDataErrorContexts.Parsing)) <> 0 Then
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Hier sind nur Zahlen erlaubt! Jede Nummer darf nur einmal vorkommen!" _
                            & vbNewLine & "Drücken Sie 'ESC' zum Verlassen.")
        End If
    End Sub

    ''' <summary>
    ''' KundeNeuGeclickt is set before the new row is added. The first free customer number is found
    ''' by starting at the company's first number and counting up while the table reports that
    ''' number as taken; for example, if it starts at 10000 and 10000 and 10001 exist, the box ends
    ''' at 10002. CInt throws if the starting value is not numeric.
    ''' </summary>
    Private Sub KundeNeuButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs) Handles KundeNeuButton.Click
        KundeNeuGeclickt = True
        KundenBindingSource.AddNew() 'neue Zeile übergeben
        KundenBindingSource.MoveLast()
        Me.KNrTextBox.ReadOnly = False
        KNrTextBox.Text = FirmaTableAdapter.HolenErsteKnr
        While KundenTableAdapter.PrüfenVorhandenseinKnr(CInt(KNrTextBox.Text)) <> 0
            KNrTextBox.Text = CInt(KNrTextBox.Text) + 1
        End While
    End Sub

    ''' <summary>
    ''' An empty discount becomes 0 so the row can be written. Validate commits pending control
    ''' edits, EndEdit pushes the current row into the table, and UpdateAll writes every changed
    ''' table. Any exception shows the same numbers/duplicates message.
    ''' </summary>
    Private Sub KundeSpeichernButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs) Handles KundeSpeichernButton.Click
        If RabattTextBox.Text = "" Then RabattTextBox.Text = 0
        Try
            Me.Validate()
            Me.KundenBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Speichern OK")
            Me.KNrTextBox.ReadOnly = True
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Hier sind nur Zahlen erlaubt! Jede Nummer darf nur einmal vorkommen")
        End Try
        ' These steps run whether or not the save succeeded: copy mode ends and all fields hidden
        ' by KundeKopierenButton_Click become visible again.
        KundeSpeichernButton.Hide()
        KundeKopierenButton.Show()
        KundeCopy = False
        Call TextfelderEinAus("An")
    End Sub

    ''' <summary>
    ''' Deletion is allowed only after two guards pass: the customer has no Vorgänge, and no archive
    ''' folder exists for its number. Only then is the user asked to confirm.
    ''' </summary>
    Private Sub KundeLöschButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs) Handles KundeLöschButton.Click
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)

        'Prüfen ob noch Vorgänge vorhanden
        If VorgaengeTableAdapter.PrüfenKundeHatVorgänge(KNrTextBox.Text) > 0 Then
            MsgBox("Für den Kunden gibt es Vorgänge, deshalb ist Löschen nicht möglich." _
                   & vbCrLf & "Wenn Sie noch keine Rechnungen geschrieben haben, können Sie vorhandene " _
                   & vbCrLf & "Vorgänge und anschließend den Kunden Löschen.")
            Exit Sub
        End If

        'Prüfen ob noch Dokumente im Archiv vorhanden
        Dim ArchDir As String = ""
        ' The folder tested is the company archive path plus "\Kunden\" plus the customer number,
        ' e.g. "D:\Archiv" and 1005 give "D:\Archiv\Kunden\1005"; the user must remove it before
        ' the customer can be deleted.
        If My.Computer.FileSystem.DirectoryExists(FirmaTableAdapter.HolenDokArchPfad() & "\Kunden\" & KNrTextBox.Text) Then
            ArchDir = FirmaTableAdapter.HolenDokArchPfad() & "\Kunden\" & KNrTextBox.Text
            MsgBox("Für den Kunden gibt es Dokumente, deshalb ist Löschen nicht möglich." _
                   & vbCrLf & "Um den Kunden dennoch Löschen zu können müssen Sie zunächst das Verzeichnis : " _
                   & vbCrLf & ArchDir & " Löschen.")
            Exit Sub
        End If

        'Kunden löschen
        Dim Frage As MsgBoxResult
        Frage = MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel)
        If Frage = MsgBoxResult.Ok Then
            Dim iLoeschPosition As Integer = KundenBindingSource.Position
            ' RemoveAt only marks the row deleted in the dataset; the database delete happens in
            ' UpdateAll below.
            KundenBindingSource.RemoveAt(iLoeschPosition)

            Try
                Me.Validate()
                Me.KundenBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Satz gelöscht")
            Catch ex As Exception
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Löschen fehlgeschlagen")
            End Try
            ' The customers are reloaded from the database whether the update succeeded or failed.
            Me.KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)

        End If
    End Sub
    Private Sub KundeNrAendButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs)
        Me.KNrTextBox.ReadOnly = False
    End Sub
#End Region

#Region "Standardsteuersatz/Zahlungsbedingung suchen Button clicken"

    ''' <summary>
    ''' DataGridView8 serves as a pop-up picker for tax rates at a fixed position; a double-click in
    ''' it fills the fields and hides it again.
    ''' </summary>
    Private Sub STSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STSuchButton.Click
        DataGridView8.Location = New Point(401, 269)
        DataGridView8.Size = New Size(340, 150)
        DataGridView8.Show()
    End Sub

    Private Sub DataGridView9_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView9.CellDoubleClick
        ' The number is resolved from the formatted value of the first cell, while the text is
        ' looked up from that cell's raw value.
        StandardZBNrTextBox.Text = ZahlungsbedingungenTableAdapter.NrHolen(DataGridView9.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView9.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(DataGridView9.CurrentRow.Cells(0).Value)
        DataGridView9.Hide()
    End Sub
    ''' <summary>
    ''' Pop-up picker for payment terms, shown at its own fixed position; DataGridView9's
    ''' double-click handler fills the fields and hides it.
    ''' </summary>
    Private Sub ZBSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBSuchButton.Click
        DataGridView9.Location = New Point(134, 318)
        DataGridView9.Size = New Size(340, 150)
        DataGridView9.Show()
    End Sub

    Private Sub DataGridView8_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        ' All three lookups use the formatted value of the first cell of the selected row as their
        ' key.
        SteuersatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        DataGridView8.Hide()
    End Sub

#End Region

#Region "Kunden kopieren"
    ''' <summary>
    ''' "Aus" hides every editable field and action button, and any other value shows them all
    ''' again; copy mode calls it with "Aus" and saving with "An". Only the customer number box and
    ''' the save button stay usable while hidden.
    ''' </summary>
    Private Sub TextfelderEinAus(ByVal Schalter)
        If Schalter = "Aus" Then
            AnredeTextBox.Hide()
            Name1TextBox.Hide()
            Name2TextBox.Hide()
            StrasseTextBox.Hide()
            LKZTextBox.Hide()
            PLZTextBox.Hide()
            OrtTextBox.Hide()
            PLZPostfachTextBox.Hide()
            PostfachTextBox.Hide()
            StandardZBNrTextBox.Hide()
            Tel1TextBox.Hide()
            FunkTextBox.Hide()
            Tel2TextBox.Hide()
            MailTextBox.Hide()
            WebTextBox.Hide()
            FaxTextBox.Hide()
            UstIdTextBox.Hide()
            RabattTextBox.Hide()
            SteuersatzNrTextBox.Hide()
            KundeNeuButton.Hide()
            KundeSuchButton.Hide()
            KundeLöschButton.Hide()
            KundeKopierenButton.Hide()
            KArtButton.Hide()
            TabControl1.Hide()
            ZBSuchButton.Hide()
            STSuchButton.Hide()
        Else
            AnredeTextBox.Show()
            Name1TextBox.Show()
            Name2TextBox.Show()
            StrasseTextBox.Show()
            LKZTextBox.Show()
            PLZTextBox.Show()
            OrtTextBox.Show()
            PLZPostfachTextBox.Show()
            PostfachTextBox.Show()
            StandardZBNrTextBox.Show()
            Tel1TextBox.Show()
            FunkTextBox.Show()
            Tel2TextBox.Show()
            MailTextBox.Show()
            WebTextBox.Show()
            FaxTextBox.Show()
            UstIdTextBox.Show()
            RabattTextBox.Show()
            SteuersatzNrTextBox.Show()
            KundeNeuButton.Show()
            KundeSuchButton.Show()
            KundeLöschButton.Show()
            KundeKopierenButton.Show()
            KArtButton.Show()
            TabControl1.Show()
            ZBSuchButton.Show()
            STSuchButton.Show()
        End If
    End Sub

    Private Sub KundeKopierenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundeKopierenButton.Click

        ' The source row index is taken before AddNew, because the new row then becomes the
        ' current row.
        Dim iZ1 As Integer = DataGridView1.CurrentRow.Index
        KundeCopy = True

        Call TextfelderEinAus("Aus")

        'Leeren Satz öffnen
        KundenBindingSource.AddNew()
        KundenBindingSource.MoveLast()
        DataGridView1.Refresh() 'Aktualisieren

        'freie KundenNr holen
        Me.KNrTextBox.ReadOnly = False
        KNrTextBox.Focus()
        ' Same free-number search as for a new customer: count up from the company's first number
        ' until no customer has it.
        KNrTextBox.Text = FirmaTableAdapter.HolenErsteKnr
        While KundenTableAdapter.PrüfenVorhandenseinKnr(CInt(KNrTextBox.Text)) <> 0
            KNrTextBox.Text = CInt(KNrTextBox.Text) + 1
        End While
        Me.KNrTextBox.ReadOnly = False
        ' Column 1 gets the new number and columns 2 to 21 (twenty columns) are copied from the
        ' source row; column 0 is left as AddNew created it. Nothing is stored until the save
        ' button, shown here, is clicked.
        DataGridView1.CurrentRow.Cells(1).Value = KNrTextBox.Text

        For ispalte As Integer = 2 To 21
            DataGridView1.CurrentRow.Cells(ispalte).Value =
            DataGridView1.Rows.Item(iZ1).Cells(ispalte).Value
        Next ispalte
        KundeSpeichernButton.Show()
    End Sub

#End Region

#Region "Kunden suchen"
    ''' <summary>
    ''' Opens the search panel and focuses the first fragment box, so typing starts the search at
    ''' once.
    ''' </summary>
    Private Sub KundeSuchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KundeSuchButton.Click
        SuchBox.Visible = True
        Fragment1TextBox.Focus()
    End Sub
    Private Sub AbbruchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbbruchButton.Click
        ' Clearing the fragment fires its TextChanged handler and runs one more search; the full
        ' refill afterwards replaces that result with all customers.
        Fragment1TextBox.Text = ""
        SuchBox.Visible = False

        Me.KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
    End Sub

    ''' <summary>
    ''' The query takes each fragment twelve times in a row, so the three fragments are repeated in
    ''' order to fill its 36 parameters. Each call replaces the contents of the Kunden table.
    ''' </summary>
    Private Sub Fragmentsuche()
        Dim Sf1 As String = Fragment1TextBox.Text
        Dim Sf2 As String = Fragment2TextBox.Text
        Dim Sf3 As String = Fragment3TextBox.Text

        Me.KundenTableAdapter.SuchenFragment123Volltext(
            Me.SFDataDataSet.Kunden,
            Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1,
            Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2, Sf2,
            Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3, Sf3
        )
    End Sub
    ''' <summary>
    ''' Each keystroke reruns the search. Typing in the first box unlocks the second, and the second
    ''' unlocks the third, so fragments are entered in order.
    ''' </summary>
    Private Sub FragmentTextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment1TextBox.TextChanged
        Fragment2TextBox.Enabled = True
        Call Fragmentsuche()
    End Sub
    Private Sub Fragment2TextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment2TextBox.TextChanged
        Fragment3TextBox.Enabled = True
        Call Fragmentsuche()
    End Sub
    Private Sub Fragment3TextBox_TextChanged(sender As Object, e As EventArgs) Handles Fragment3TextBox.TextChanged
        Call Fragmentsuche()
    End Sub

#End Region

#Region "Ansprechpartner"

    ''' <summary>
    ''' Commits and saves contact edits the same way as customers; any failure shows the shared
    ''' numbers/duplicates message.
    ''' </summary>
    Private Sub APSpeichernButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs) Handles APSpeichernButton.Click
        Try
            Me.Validate()
            Me.AnsprechpartnerKundeBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Speichern OK")
            Me.KNrTextBox.ReadOnly = True
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Hier sind nur Zahlen erlaubt! Jede Nummer darf nur einmal vorkommen")
        End Try
    End Sub

    ''' <summary>
    ''' After MoveLast the contact grid's current row is the new row, and copying the selected
    ''' customer's KNr into GehörtZuKunde links the contact to that customer. DataGridView1 needs a
    ''' current row here.
    ''' </summary>
    Private Sub APNeuButton_Click(ByVal sender2 As System.Object, ByVal e2 As System.EventArgs) Handles APNeuButton.Click
        AnsprechpartnerKundeBindingSource.AddNew() 'neue Zeile übergeben
        AnsprechpartnerKundeBindingSource.MoveLast()
        DataGridView2.CurrentRow.Cells("GehörtZuKunde").Value = DataGridView1.CurrentRow.Cells("KNr").Value
    End Sub


    ''' <summary>
    ''' A visible save button means a copied customer has not been saved yet. PerformClick runs the
    ''' save handler before the form closes, and closing re-enables Form1 through Kundenstamm_Close.
    ''' </summary>
    Private Sub EndeButton_Click(sender As Object, e As EventArgs) Handles EndeButton.Click

        'Speichern ?
        If KundeSpeichernButton.Visible = True Then
            If MsgBox("Speichern ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                KundeSpeichernButton.PerformClick()
            End If
        End If

        Me.Close()
    End Sub


    Private Sub KArtButton_Click(sender As Object, e As EventArgs) Handles KArtButton.Click
        ' The selected customer's number and Oberbegriff are handed over in KundeNr and
        ' KundeOberbegriff before the article form is shown.
        KundeNr = DataGridView1.CurrentRow.Cells("Knr").Value
        KundeOberbegriff = DataGridView1.CurrentRow.Cells("Oberbegriff").Value
        KundenArtikel.Show()
    End Sub

    Private Sub APLöschenButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles APLöschenButton.Click
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        Dim Frage As MsgBoxResult
        Frage = MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel)
        If Frage = MsgBoxResult.Ok Then
            Dim iLoeschPosition As Integer = AnsprechpartnerKundeBindingSource.Position
            AnsprechpartnerKundeBindingSource.RemoveAt(iLoeschPosition)
            ' The customer number is read after removing the contact so the contact list can be
            ' refilled for the same customer once the update is done.
            Dim KNr As String = DataGridView1.CurrentRow.Cells("KNr").Value

            Try
                Me.Validate()
                Me.AnsprechpartnerKundeBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Satz gelöscht")
            Catch ex As Exception
                My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
                MsgBox("Löschen fehlgeschlagen")
            End Try
            Me.AnsprechpartnerKundeTableAdapter.FillByKNr(Me.SFDataDataSet.AnsprechpartnerKunde, KNr)
        End If
        ' Outside the If, so the customers are reloaded even when the user cancels.
        Me.KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
    End Sub
#End Region

#Region "Kunden Dokumenten-Archiv"

    ''' <summary>
    ''' Hides any open search panel, ensures the folder in KundeArchiv exists, loads the archive
    ''' entries for the number in KNrTextBox and empties the file list. CInt throws if that box is
    ''' empty or not numeric.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If SuchBox.Visible = True Then SuchBox.Visible = False
        If Not My.Computer.FileSystem.DirectoryExists(KundeArchiv) Then
            My.Computer.FileSystem.CreateDirectory(KundeArchiv)
        End If
        DokArchivTableAdapter.Fill(SFDataDataSet.DokArchiv, CInt(KNrTextBox.Text))
        BindingSourceFiles.Clear() 'Datei-Listbox leeren

    End Sub

#End Region

#Region "Kunden-Umsätze"

    ''' <summary>
    ''' Each cleared box fires its TextChanged handler, which reruns the search and re-enables the
    ''' next box; boxes 2 and 3 are disabled only afterwards, so this order leaves them locked.
    ''' </summary>
    Private Sub ButtonFilterReset_Click(sender As Object, e As EventArgs) Handles ButtonFilterReset.Click
        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""
        Fragment2TextBox.Enabled = False
        Fragment3TextBox.Enabled = False
    End Sub
    ''' <summary>
    ''' Same steps as the double-click handler; closing the search panel here also locks fragment
    ''' boxes 2 and 3 again.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DataGridView1.CellClick
        If SuchBox.Visible = True Then
            SuchBox.Visible = False
            Fragment2TextBox.Enabled = False
            Fragment3TextBox.Enabled = False
        End If
        If Not My.Computer.FileSystem.DirectoryExists(KundeArchiv) Then
            My.Computer.FileSystem.CreateDirectory(KundeArchiv)
        End If
        DokArchivTableAdapter.Fill(SFDataDataSet.DokArchiv, CInt(KNrTextBox.Text))
        BindingSourceFiles.Clear() 'Datei-Listbox leeren
    End Sub

    Private Sub ButtonFiltern_Click(sender As Object, e As EventArgs) Handles ButtonFiltern.Click

        Call HolenUmsätze()

    End Sub
    Private Sub ButtonResetDate_Click(sender As Object, e As EventArgs) Handles ButtonResetDate.Click
        ' The string is converted to a date using the current culture; in a day-first culture such
        ' as German, "01.01" gives January 1 of the current year, so the range runs from the start
        ' of the year to today.
        DateTimePickerVon.Value = "01.01"
        DateTimePickerBis.Value = Today
        Call HolenUmsätze()
    End Sub
    ''' <summary>
    ''' The history table is filled twice: first with all of the customer's rows, only to decide
    ''' whether to show the total, then with the date range, which is what the grid finally shows.
    ''' An empty result clears the matching sum box instead of querying a sum.
    ''' </summary>
    Private Sub HolenUmsätze()
        HistorieTableAdapter.FillByKundeAlles(SFDataDataSet.Historie, CInt(KNrTextBox.Text))
        If HistorieBindingSource.Count > 0 Then
            TextBoxSummeNetto.Text = HistorieTableAdapter.UmsatzSummeNetto(CInt(KNrTextBox.Text))
        Else
            TextBoxSummeNetto.Clear()
        End If

        HistorieTableAdapter.FillByKundeDatum(SFDataDataSet.Historie,
                                              CInt(KNrTextBox.Text),
                                              CDate(DateTimePickerVon.Value),
                                              CDate(DateTimePickerBis.Value)
                                              )
        If HistorieBindingSource.Count > 0 Then
            TextBoxSummeNettoZeitraum.Text = HistorieTableAdapter.UmsatzSummeImZeitraum(CInt(KNrTextBox.Text),
                                                                                        CDate(DateTimePickerVon.Value),
                                                                                        CDate(DateTimePickerBis.Value))
        Else
            TextBoxSummeNettoZeitraum.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Full-text search within the customer's history for the current date range; the single
    ''' fragment fills all seven text parameters of the query, and each keystroke replaces the
    ''' Historie rows.
    ''' </summary>
    Private Sub FragmentTextBox1_TextChanged(sender As Object, e As EventArgs) Handles FragmentTextBox1.TextChanged
        Dim Sf1 As String = FragmentTextBox1.Text
        Dim len1 As Integer = Len(Sf1)
        HistorieTableAdapter.SuchenFragmentVolltext(
            SFDataDataSet.Historie,
            CInt(KNrTextBox.Text),
            CDate(DateTimePickerVon.Value),
            CDate(DateTimePickerBis.Value),
            Sf1, Sf1, Sf1, Sf1, Sf1, Sf1, Sf1
        )

    End Sub

#End Region

End Class
