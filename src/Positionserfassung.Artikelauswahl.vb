' Handles article selection and printing for the position entry form. Starting a new position
' opens an article search grid that is filtered live by up to three text fragments. Confirming
' copies the chosen article's master data, or a customer-specific override, into the position
' fields. Cancelling discards the provisional row. While the article grid is visible, the position
' buttons are locked and the position fields are read-only. The print handlers save first, then
' fill the FastReport parameters, the archive directory and the mail settings through
' ReportParamErmittelnSetzen before opening the designer or the preview. PositionModusNeu,
' PosInsertMode and KommeVonPosErf are flags shared with other handlers, and each of them is reset
' at the end of the flow that sets it.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.IO
Imports FastReport

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

#Region "Wechsel in die entsprechende Maske"

#Region "Artikelerfassung Vorgangspositionen"
    ''' <summary>
    ''' Starts a new position. If the grid already has rows, it appends a row and numbers it one
    ''' above the last position's number, so a last PosNummer of 7 gives 8. With an empty grid no
    ''' row is added here, because ArtOKButton_Click inserts the first row, and PosNrAlt stays 0, so
    ''' the number also becomes 1.
    ''' </summary>
    Private Sub PosNeuButton_Click(sender As System.Object, e As System.EventArgs) Handles PosNeuButton.Click

        PositionModusNeu = True
        ' Moves to the last row first so that the CurrentRow read below belongs to the last
        ' position rather than the one the user had selected.
        VorgangsPositionenBindingSource.MoveLast()
        Dim PosNrAlt As Integer

        If DataGridViewPos.RowCount > 0 Then
            PosNrAlt = DataGridViewPos.CurrentRow.Cells("PosNummer").Value
            VorgangsPositionenBindingSource.AddNew()
        End If

        ' Moves again so the cursor sits on the row AddNew just appended, which ArtOKButton_Click
        ' later writes into.
        VorgangsPositionenBindingSource.MoveLast()
        PosFelderRW()

        DataGridViewArtDB.Location = New Point(155, 512)
        DataGridViewArtDB.Size = New Size(1106, 200)

        SuchBoxArtikel.Size = New Size(457, 70)
        SuchBoxArtikel.Location = New Point(155, 436)

        SuchBoxArtikel.Visible = True
        FragmentArt1TextBox.Focus()
        DataGridViewArtDB.Visible = True

        ' Reloads the whole article table so the search grid starts unfiltered.
        Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)

        If DataGridViewPos.RowCount = 1 Then
            lfdPosNr = 1
            PosNummerTextBox.Text = 1
        Else
            lfdPosNr = PosNrAlt + 1
            PosNummerTextBox.Text = lfdPosNr
        End If

    End Sub

    ''' <summary>
    ''' Refills the article table through a full-text query. Each fragment is passed six times in a
    ''' row, so the argument order must match the query's parameter order.
    ''' </summary>
    Private Sub FragmentSucheArt()
        Dim Fragment1 As String = FragmentArt1TextBox.Text
        Dim Fragment2 As String = FragmentArt2TextBox.Text
        Dim Fragment3 As String = FragmentArt3TextBox.Text
        Me.ArtikelTableAdapter.SuchFragment123Volltext(Me.SFDataDataSet.Artikel, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3)

    End Sub

    ''' <summary>
    ''' Every keystroke reruns the search. Typing in box 1 enables box 2, and typing in box 2
    ''' enables box 3, so fragments are entered in order.
    ''' </summary>
    Private Sub FragmentArt1TextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FragmentArt1TextBox.TextChanged
        FragmentArt2TextBox.Enabled = True
        FragmentSucheArt()
    End Sub

    Private Sub FragmentArt2TextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FragmentArt2TextBox.TextChanged
        FragmentArt3TextBox.Enabled = True
        FragmentSucheArt()
    End Sub

    Private Sub FragmentArt3TextBox_TextChanged(sender As Object, e As System.EventArgs) Handles FragmentArt3TextBox.TextChanged
        FragmentSucheArt()
    End Sub

    ''' <summary>
    ''' Copies the selected article into the position fields and closes the search. It does nothing
    ''' when no article row is current.
    ''' </summary>
    Private Sub ArtOKButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtOKButton.Click
        If DataGridViewArtDB.CurrentRow Is Nothing Then Exit Sub

        ' For the first position of an empty process, a row is inserted in the database and the
        ' positions are reloaded, so the cell writes further down have a current row.
        If PositionModusNeu = True And DataGridViewPos.RowCount = 0 Then
            Me.VorgangsPositionenTableAdapter.InsertPos1(VorgangsartTextBox.Text, CShort(VorgangsnummerTextBox.Text))
            Me.VorgangsPositionenTableAdapter.FillByVorgNrArt(Me.SFDataDataSet.VorgangsPositionen, CShort(VorgangsnummerTextBox.Text), VorgangsartTextBox.Text)
        End If
        GroupBoxPos.Visible = True
        PosLoeschButton.Enabled = True
        PosNeuInsButton.Enabled = True
        PosNeuInsManButton.Enabled = True

        ' Defaults the quantity to 1 only when the box is empty, so a quantity the user already
        ' entered is kept.
        If MengeTextBox.Text = "" Then
            MengeTextBox.Text = 1
        End If

        ' Turns the article's unit number into its display text through METextHolen.
        MengeneinheitTextBox.Text = MEinheitenTableAdapter.METextHolen(DataGridViewArtDB.CurrentRow.Cells("MengeneinheitDB").Value)
        Bezeichnung1TextBox.Text = DataGridViewArtDB.CurrentRow.Cells("Bezeichnung1DB").Value
        Bezeichnung2TextBox.Text = DataGridViewArtDB.CurrentRow.Cells("Bezeichnung2DB").Value
        ' A failed read or assignment here is swallowed, so the long text keeps its previous value
        ' and the rest of the copy still runs. The image path below is handled the same way.
        Try
            LangtextTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("LangtextDB").Value
        Catch ex As Exception

        End Try

        VKNettoTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("VKNettoDB").Value

        DFVKNettoTextBox.Text = VKNettoTextBox.Text

        DFArtikelNrTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("NrDB").Value
        DFEKNettoTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("EKNettoDB").Value
        DFKalkFaktorTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("KalkFaktorDB").Value
        DFOberbegriffTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("OberbegriffDB").Value
        VKBruttoGesamtTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("VKBruttoDB").Value
        EANTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("EAN").Value

        BildpfadTextBox.Visible = True
        Try
            BildpfadTextBox.Text = DataGridViewArtDB.CurrentRow.Cells("BildpfadART").Value
            PictureBox1.ImageLocation = DataGridViewArtDB.CurrentRow.Cells("BildpfadART").Value
        Catch ex As Exception

        End Try

        BildpfadTextBox.Visible = False

        DataGridViewArtDB.Visible = False
        ' Resumes binding before the writes below so they reach the current position row. These
        ' writes link the position to the process number, process type and customer.
        VorgangsPositionenBindingSource.ResumeBinding()

        DataGridViewPos.CurrentRow.Cells("VorgangsnummerPos").Value = VorgangsnummerTextBox.Text
        DataGridViewPos.CurrentRow.Cells("VorgangsartPos").Value = VorgangsartTextBox.Text
        DataGridViewPos.CurrentRow.Cells("Kunde").Value = KNrTextBox.Text
        DFSteuersatzNrTextBox.Text = SteuerSatzNrTextBox.Text
        RabattTextBox1.Text = RabattTextBox.Text

        ' A non-Nothing result means the customer has its own version of this article. With more
        ' than one match, the customer article grid is shown for a choice. With exactly one, that
        ' record is loaded by its ID and overwrites the texts, prices and quantity just copied.
        If KundenartikelTableAdapter.PrüfenObKundenartikel(DFArtikelNrTextBox.Text, KNrTextBox.Text) IsNot Nothing Then
            MsgBox("Kundenspezifischer Artikel wird verwendet!")
            Me.KundenartikelTableAdapter.SucheGleicheArtikel(Me.SFDataDataSet.Kundenartikel, DFArtikelNrTextBox.Text, KNrTextBox.Text)
            If KundenartikelBindingSource.Count > 1 Then
                DataGridViewKdeArt.Size = New Size(1106, 200)
                DataGridViewKdeArt.Location = New Point(155, 512)
                DataGridViewKdeArt.Visible = True
            Else
                Dim KArtikelID As Integer
                ' Repeats the same check to obtain the ID, which is converted implicitly to
                ' Integer.
                KArtikelID = KundenartikelTableAdapter.PrüfenObKundenartikel(DFArtikelNrTextBox.Text, KNrTextBox.Text)
                Me.KundenartikelTableAdapter.FillByKundenartikelID(Me.SFDataDataSet.Kundenartikel, KArtikelID)
                DFOberbegriffTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("OberbegriffKArt").Value
                Bezeichnung1TextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Bezeichnung1KArt").Value
                Bezeichnung2TextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Bezeichnung2KArt").Value
                LangtextTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("LangtextKArt").Value
                DFEKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("EKNettoKArt").Value
                DFKalkFaktorTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("KalkFaktorKArt").Value
                VKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value
                DFVKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value
                VKBruttoGesamtTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("VKBruttoKArt").Value
                MengeTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Menge").Value
            End If
        End If

        ' The focus calls end on the quantity box.
        MengeTextBox.Focus()
        MengeneinheitTextBox.Focus()
        MengeTextBox.Focus()
        PositionModusNeu = False

        ' Clearing box 1 fires its TextChanged, which re-enables box 2 and reruns the search. The
        ' following lines therefore disable boxes 2 and 3 afterwards.
        FragmentArt1TextBox.Text = ""
        FragmentArt2TextBox.Text = ""
        FragmentArt3TextBox.Text = ""
        FragmentArt2TextBox.Enabled = False
        FragmentArt3TextBox.Enabled = False

        SuchBoxArtikel.Visible = False
        PosInsertMode = False
        ArtAbbruchButton.Enabled = True
        ' Called once the new article's values are in the position fields.
        Vorgangswerte()
    End Sub

    ''' <summary>
    ''' Discards the provisional position and closes the search.
    ''' </summary>
    Private Sub ArtAbbruchButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtAbbruchButton.Click

        FragmentArt1TextBox.Text = ""
        FragmentArt2TextBox.Text = ""
        FragmentArt3TextBox.Text = ""
        FragmentArt2TextBox.Enabled = False
        FragmentArt3TextBox.Enabled = False

        SuchBoxArtikel.Visible = False

        ' With exactly one row, that row is deleted in the database by its ID and the table
        ' reloaded. RowCount is read again on the next check, so after a reload that leaves no
        ' rows, RemoveCurrent is skipped. With more rows, only the current row is removed from the
        ' binding source.
        If DataGridViewPos.RowCount = 1 Then
            Me.VorgangsPositionenTableAdapter.DeletePos1(DataGridViewPos.CurrentRow.Cells("ID").Value)
            Me.VorgangsPositionenTableAdapter.FillByVorgNrArt(Me.SFDataDataSet.VorgangsPositionen, CShort(VorgangsnummerTextBox.Text), VorgangsartTextBox.Text)
        End If
        If DataGridViewPos.RowCount > 1 Then
            VorgangsPositionenBindingSource.RemoveCurrent()
        End If
        ' Restores the full, unfiltered article list so the next search starts clean.
        Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)
        DataGridViewArtDB.ClearSelection()
        DataGridViewArtDB.Visible = False

        MengeTextBox.Focus()
        MengeneinheitTextBox.Focus()
        MengeTextBox.Focus()
        PositionModusNeu = False
        PosInsertMode = False
        ArtAbbruchButton.Enabled = True
    End Sub
#End Region

#Region "Artikelerfassung : manuell"
    ''' <summary>
    ''' A double-click confirms the article exactly like the OK button.
    ''' </summary>
    Private Sub DataGridViewArtDB_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewArtDB.CellDoubleClick
        ArtOKButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Stores the dialog result as text. DialogResult.OK has the value 1, so the comparison to 1
    ''' detects OK, and the chosen file then goes to the picture box and the position's Bildpfad
    ''' cell. Any other result clears the path.
    ''' </summary>
    Private Sub ButtonBildLaden_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBildLaden.Click
        OpenFileDialog1.InitialDirectory = FirmaTableAdapter.HolenBildpfad
        OpenFileDialog1.FileName = "*.*"
        BildpfadTextBox.Text = OpenFileDialog1.ShowDialog

        If BildpfadTextBox.Text = 1 Then
            BildpfadTextBox.Text = OpenFileDialog1.FileName
            PictureBox1.ImageLocation = BildpfadTextBox.Text
            DataGridViewPos.CurrentRow.Cells("Bildpfad").Value = BildpfadTextBox.Text
        Else
            BildpfadTextBox.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' An article number of "manuell" or empty marks a position without a master record. Otherwise
    ''' the article master opens modally with KommeVonPosErf set, and afterwards the user may
    ''' reapply the master values through ButtonArtAktual.
    ''' </summary>
    Private Sub ButtonStamm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonStamm.Click
        If DFArtikelNrTextBox.Text = "manuell" Or DFArtikelNrTextBox.Text = "" Then
            MsgBox("Kein Stammdatenartikel !")
        Else
            KommeVonPosErf = True
            ArtikelNrPosErf = DFArtikelNrTextBox.Text
            KommeVonPosErf = True
            Artikelstamm.ShowDialog()
            KommeVonPosErf = False

            Dim result As MsgBoxResult = MsgBox("Werte aus Stamm übernehmen ?", MsgBoxStyle.YesNo)
            If result = MsgBoxResult.Yes Then
                Me.ArtikelTableAdapter.FillByArtNr(Me.SFDataDataSet.Artikel, DFArtikelNrTextBox.Text)
                ButtonArtAktual.PerformClick()
            End If
            KommeVonPosErf = False
        End If
    End Sub

    ''' <summary>
    ''' Filters the article table to the current article number and then runs the OK handler, which
    ''' reads from the article grid's current row. If that number finds no row, the OK handler exits
    ''' without copying anything.
    ''' </summary>
    Private Sub ButtonArtAktual_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArtAktual.Click
        If DFArtikelNrTextBox.Text = "manuell" Or DFArtikelNrTextBox.Text = "" Then
            MsgBox("Kein Stammdatenartikel !")
        Else
            KommeVonPosErf = True
            Me.ArtikelTableAdapter.FillByArtNr(Me.SFDataDataSet.Artikel, DFArtikelNrTextBox.Text)
            SuchBoxArtikel.Visible = True
            ArtOKButton.PerformClick()
            KommeVonPosErf = False
            Vorgangswerte()
        End If
    End Sub

    ''' <summary>
    ''' Moves away from the current row and back again so the edited values are committed, leaving
    ''' the cursor where it was. On the last row it goes back and then forward, and on any other row
    ''' forward and then back. With a single row, neither move changes the position.
    ''' </summary>
    Private Sub PosRefresh()
        ' .NET's move first writes the boxes changed by the code (the status) into the row; Mono's doesn't.
        Validate()
        Dim AnzahlPos As Integer = VorgangsPositionenBindingSource.Count
        If VorgangsPositionenBindingSource.Position = AnzahlPos - 1 Then
            VorgangsPositionenBindingSource.MovePrevious()
            VorgangsPositionenBindingSource.MoveNext()
        Else
            VorgangsPositionenBindingSource.MoveNext()
            VorgangsPositionenBindingSource.MovePrevious()
        End If
    End Sub

    ''' <summary>
    ''' Inserts a position and then starts a manual entry. It then walks from the first row to the
    ''' index the cursor had afterwards. For example, at index 2 of 5 it moves next twice, and at
    ''' index 2 it sets the loop variable to 5, which ends the loop with the cursor on index 2.
    ''' </summary>
    Private Sub PosNeuInsManButton_Click(sender As System.Object, e As System.EventArgs) Handles PosNeuInsManButton.Click
        PosInsertMode = True
        PosEinfügen()
        PosNeuManButton.PerformClick()
        Dim StellenWeiter As Integer
        Dim PosNrAlt As Integer = VorgangsPositionenBindingSource.Position
        Dim PosowieAnzahlenDrumrum As Integer = VorgangsPositionenBindingSource.Count
        VorgangsPositionenBindingSource.MoveFirst()
        For StellenWeiter = 0 To PosowieAnzahlenDrumrum
            If StellenWeiter = PosNrAlt Then
                StellenWeiter = PosowieAnzahlenDrumrum
            Else
                VorgangsPositionenBindingSource.MoveNext()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Showing the article grid locks navigation, insert and delete and makes the position fields
    ''' read-only. Hiding it, as the OK and cancel handlers do, undoes all of this.
    ''' </summary>
    Private Sub DataGridViewArtDB_VisibleChanged(sender As Object, e As System.EventArgs) Handles DataGridViewArtDB.VisibleChanged
        If DataGridViewArtDB.Visible = True Then
            PosNeuButton.Enabled = False
            PosNeuManButton.Enabled = False
            PosNeuInsButton.Enabled = False
            PosNeuInsManButton.Enabled = False
            PosLoeschButton.Enabled = False
            ButtonUP.Enabled = False
            ButtonDown.Enabled = False
            ButtonPOS1.Enabled = False
            ButtonEND.Enabled = False
            PosFelderRO()
        Else
            PosNeuButton.Enabled = True
            PosNeuManButton.Enabled = True
            PosNeuInsButton.Enabled = True
            PosNeuInsManButton.Enabled = True
            PosLoeschButton.Enabled = True
            ButtonUP.Enabled = True
            ButtonDown.Enabled = True
            ButtonPOS1.Enabled = True
            ButtonEND.Enabled = True
            PosFelderRW()
        End If

    End Sub

    Private Sub TexteButton_Click(sender As System.Object, e As System.EventArgs) Handles TexteButton.Click
        Vorgangstexte.Show()
    End Sub

#End Region

#Region "Druck"

    ''' <summary>
    ''' Sets the report parameters for the process selected in DataGridViewVorg and narrows the
    ''' payment terms to that process's number. The callers reload all payment terms afterwards.
    ''' </summary>
    Private Sub ReportParamErmittelnSetzen()
        Me.ZahlungsbedingungenTableAdapter.FillBy(Me.SFDataDataSet.Zahlungsbedingungen, CShort(DataGridViewVorg.CurrentRow.Cells("ZBNr").Value))
        Report1.SetParameterValue("StSatz", StSatzTextBox.Text)
        ' The tax amount is the net sum rounded to cents with tax, minus the net sum. For example,
        ' 10.05 at 19 gives 11.9595, which rounds to 11.96 and yields 1.91. The rate text is
        ' converted implicitly, and Math.Round rounds midpoints to even.
        Report1.SetParameterValue("STBetrag", (Math.Round((DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value * (1 + StSatzTextBox.Text / 100)), 2) - DataGridViewVorg.CurrentRow.Cells("VKSummeRab").Value))
        Report1.SetParameterValue("ZB", ZahlungsbedingungenTableAdapter.ZBTextHolen(DataGridViewVorg.CurrentRow.Cells("ZBNr").Value))
        Report1.SetParameterValue("Lizenz", Form1.Lizenz)
        ' Marks the report as a final invoice whenever partial-payment records exist.
        If AbschlägeBindingSource.Count > 0 Then
            Report1.SetParameterValue("Schlussrechnung", 1)
        Else
            Report1.SetParameterValue("Schlussrechnung", 0)
        End If
        Dim Monate As String = ""

        ' Pads the month to two digits. March gives "03", followed by an underscore and the name
        ' returned by MonthName, under a folder for the year.
        If Len(CStr(DateAndTime.Month(DruckDatumDateTimePicker.Value))) = 1 Then
            Monate = "0" & DateAndTime.Month(DruckDatumDateTimePicker.Value)
        Else

            Monate = DateAndTime.Month(DruckDatumDateTimePicker.Value)
        End If
        Archivpfad = FirmaTableAdapter.HolenVorgangArchivPfad & "\" & DateAndTime.Year(DruckDatumDateTimePicker.Value) & "\" & Monate & "_" & MonthName(DruckDatumDateTimePicker.Value.Month)
        If My.Computer.FileSystem.DirectoryExists(Archivpfad) = False Then
            My.Computer.FileSystem.CreateDirectory(Archivpfad)
        End If
        ' Makes the archive folder the working directory, so relative file paths used afterwards
        ' resolve there.
        Environment.CurrentDirectory = Archivpfad
        Dim Empfaenger As String() = {MailTextBox.Text}
        Report1.EmailSettings.Recipients = Empfaenger
        Report1.EmailSettings.Subject = VorgangsartTextBox.Text & "_Vorgang " & VorgangsnummerTextBox.Text & "_Kde_" & KNrTextBox.Text

        ' Only invoices get the net days, the discount days and percentages, and the fixed day
        ' from the current payment-terms row.
        If Faktura.VArt = "Rechnung" Then
            Report1.SetParameterValue("Nettotage", DataGridViewZB.CurrentRow.Cells("TgNettoDataGridViewTextBoxColumn").Value)
            Report1.SetParameterValue("Sktotage1", DataGridViewZB.CurrentRow.Cells("TgSkto1DataGridViewTextBoxColumn").Value)
            Report1.SetParameterValue("Sktotage2", DataGridViewZB.CurrentRow.Cells("TgSkto2DataGridViewTextBoxColumn").Value)
            Report1.SetParameterValue("SktoPrpz1", DataGridViewZB.CurrentRow.Cells("ProzSkto1DataGridViewTextBoxColumn").Value)
            Report1.SetParameterValue("SktoPrpz2", DataGridViewZB.CurrentRow.Cells("ProzSkto2DataGridViewTextBoxColumn").Value)
            Report1.SetParameterValue("FesterTag", DataGridViewZB.CurrentRow.Cells("FesterTagDataGridViewTextBoxColumn").Value)
        End If
    End Sub

    ''' <summary>
    ''' Saves, loads the selected form file, sets the parameters and opens the designer. It then
    ''' rebuilds the form list from the .frx files whose names contain the process type, and enables
    ''' printing and selects the first entry only if any are found.
    ''' </summary>
    Private Sub ButtonDesigner_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDesigner.Click
        ButtonSpeichern.PerformClick()
        If ListBoxFormulare.Items.Count > 0 Then
            Report1.Load(verzeichnis + "\" + ListBoxFormulare.SelectedItem)
        End If
        ReportParamErmittelnSetzen()
        Report1.Design()

        ListBoxFormulare.Items.Clear()

        For Each Formular As String In My.Computer.FileSystem.GetFiles(verzeichnis & "\", FileIO.SearchOption.SearchTopLevelOnly)
            FileName = My.Computer.FileSystem.GetName(Formular)
            FileInform = My.Computer.FileSystem.GetFileInfo(Formular)
            FileXtention = FileInform.Extension
            If FileXtention.ToLower = ".frx" And InStr(FileName, VorgangsartTextBox.Text) > 0 Then
                ListBoxFormulare.Items.Add(FileName)
            End If
        Next

        If ListBoxFormulare.Items.Count > 0 Then
            DruckvorschauButton.Enabled = True
            DruckButton.Enabled = True
            ListBoxFormulare.SetSelected(0, True)
        Else
            DruckvorschauButton.Enabled = False
            DruckButton.Enabled = False
        End If
        ' Reloads all payment terms, because ReportParamErmittelnSetzen left the table filtered to
        ' one entry.
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
    End Sub

    ''' <summary>
    ''' Saves first and does nothing when the process has no positions. Otherwise it shows the
    ''' selected form in a preview with the close, find and navigator buttons; find is added twice,
    ''' which leaves the set unchanged.
    ''' </summary>
    Private Sub DruckvorschauButton_Click(sender As System.Object, e As System.EventArgs) Handles DruckvorschauButton.Click
        ButtonSpeichern.PerformClick()
        If VorgangsPositionenBindingSource.Count = 0 Then

        Else
            Report1.Load(verzeichnis + "\" + ListBoxFormulare.SelectedItem)
            ReportParamErmittelnSetzen()
            EnvironmentSettings1.PreviewSettings.Buttons = PreviewButtons.Close
            EnvironmentSettings1.PreviewSettings.Buttons = EnvironmentSettings1.PreviewSettings.Buttons Or PreviewButtons.Find
            EnvironmentSettings1.PreviewSettings.Buttons = EnvironmentSettings1.PreviewSettings.Buttons Or PreviewButtons.Navigator
            EnvironmentSettings1.PreviewSettings.Buttons = EnvironmentSettings1.PreviewSettings.Buttons Or PreviewButtons.Find
            Report1.Show()
            Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        End If

    End Sub

    ''' <summary>
    ''' Hands the customer number, heading term and mail address to Mailer. It then triggers the
    ''' print button with NurMail set, and resets the flag once that handler returns.
    ''' </summary>
    Private Sub ButtonMail_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMail.Click
        Mailer.Kundennummer = KNrTextBox.Text
        Mailer.KundenOberbegriff = DataGridViewKde.CurrentRow.Cells("OberbegriffDataGridViewTextBoxColumn").Value
        Mailer.Adressat = MailTextBox.Text
        NurMail = True
        DruckButton.PerformClick()
        NurMail = False

    End Sub
#End Region

#End Region

End Class
