' Maintains the article master data in a Windows form: on load it fills the customer, company,
' unit, tax-rate and article tables, then either shows all articles or only the one passed in from
' Positionserfassung. When that form asks for a new article, loading simulates a click on the
' new-article button and copies the position fields into the new row. The new-article handler
' picks the next free article number and stores it in NeueNummer; the save handler writes that
' number back to the company row and saves every table through the TableAdapterManager. The flags
' modusneu2 and ArtNeuGeclickt carry the new-article state from the new button to save or cancel.
Partial Public Class Artikelstamm
    Inherits System.Windows.Forms.Form

    Private Sub Artikelstamm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Mailer.WoKommstDuHer = "Artikelstamm"

        ' The company table must be filled before ArtNeuButton can run below, because the
        ' new-number logic reads nächsteArtNummer from FirmaDataGridView's current row.
        Me.KundenTableAdapter.Fill(Me.SFDataDataSet.Kunden)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)

        DataGridView2.Location = New Point(228, 120)
        DataGridView8.Location = New Point(228, 145)

        Me.MEinheitenTableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)

        Panel1.Location = New Point(0, 165)
        ' Coming from Positionserfassung, only the article with ArtikelNrPosErf is loaded, so the
        ' binding shows just that record.
        If Positionserfassung.KommeVonPosErf = False Then
            Me.ArtikelTableAdapter.Fill(Me.SFDataDataSet.Artikel)
        Else
            Me.ArtikelTableAdapter.FillByArtNr(Me.SFDataDataSet.Artikel, Positionserfassung.ArtikelNrPosErf)
        End If


        ' The main form stays disabled while this form is open.
        Form1.Enabled = False

        AddHandler OberbegriffTextBox.KeyPress, AddressOf Keypressed
        AddHandler Bezeichnung1TextBox.KeyPress, AddressOf Keypressed
        AddHandler Bezeichnung2TextBox.KeyPress, AddressOf Keypressed
        AddHandler LangtextTextBoxXXX.KeyPress, AddressOf Keypressed
        AddHandler MengeneinheitTextBox.KeyPress, AddressOf Keypressed
        AddHandler SteuersatzNrTextBox.KeyPress, AddressOf Keypressed
        AddHandler EKNettoTextBox.KeyPress, AddressOf Keypressed
        AddHandler KalkFaktorTextBox.KeyPress, AddressOf Keypressed
        AddHandler VKNettoTextBox.KeyPress, AddressOf Keypressed
        AddHandler VKBruttoTextBox.KeyPress, AddressOf Keypressed

        ' Shows the image whose file path is stored in the bound article's Bildpfad field.
        PictureBox1.ImageLocation = BildpfadTextBox.Text


        If Positionserfassung.KommeVonPosErfMitNeuArt = True Then
            ' The new row must exist before the copied values are written, otherwise they would
            ' overwrite the currently shown article.
            ArtNeuButton.PerformClick()

            OberbegriffTextBox.Text = Positionserfassung.DFOberbegriffTextBox.Text
            Bezeichnung1TextBox.Text = Positionserfassung.Bezeichnung1TextBox.Text
            Bezeichnung2TextBox.Text = Positionserfassung.Bezeichnung2TextBox.Text
            LangtextTextBoxXXX.Text = Positionserfassung.LangtextTextBox.Text
            SteuersatzNrTextBox.Text = Positionserfassung.DFSteuersatzNrTextBox.Text
            EKNettoTextBox.Text = Positionserfassung.DFEKNettoTextBox.Text

            VKNettoTextBox.Text = Positionserfassung.DFVKNettoTextBox.Text
            KalkFaktorTextBox.Text = Positionserfassung.DFKalkFaktorTextBox.Text
            VKBruttoTextBox.Text = Positionserfassung.VKBruttoGesamtTextBox.Text
            BildpfadTextBox.Text = Positionserfassung.BildpfadTextBox.Text
            EANTextBox.Text = Positionserfassung.EANTextBox.Text

            ' Each Focus call moves the input focus to the next price box, ending on
            ' VKBruttoTextBox.
            EKNettoTextBox.Focus()
            VKNettoTextBox.Focus()
            ErtragTextBox.Focus()
            VKBruttoTextBox.Focus()



            MESuchButton.PerformClick()
        End If
    End Sub

    Private Sub EndeButton_Click(sender As System.Object, e As System.EventArgs) Handles EndeButton.Click
        Me.Close()
    End Sub

    Private Sub ArtNeuButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtNeuButton.Click


        Dim a As Integer
        ArtNeuGeclickt = True
        modusneu = True
        modusneu2 = True
        ' Starts one above the stored counter, e.g. nächsteArtNummer 100 gives 101.
        NeueNummer = FirmaDataGridView.CurrentRow.Cells("nächsteArtNummer").Value + 1

        a = 0
        If ArtikelTableAdapter.NrVorhandenPrüfen(CStr(NeueNummer)) <> a Then

            ' Increments until NrVorhandenPrüfen returns 0 for the number, e.g. if 101 and 102
            ' exist, NeueNummer ends at 103.
            Do While ArtikelTableAdapter.NrVorhandenPrüfen(CStr(NeueNummer)) <> a
                NeueNummer = NeueNummer + 1
                a = 0
            Loop
        End If

        ArtikelBindingSource.AddNew()

        ' Default prices for the new row: purchase 0, factor 1, sales net 1.
        EKNettoTextBox.Text = 0
        KalkFaktorTextBox.Text = 1
        VKNettoTextBox.Text = 1
        NrTextBox.Focus()
        NrTextBox.Text = NeueNummer


    End Sub

    Private Sub ArtAbbruchButton_Click(sender As System.Object, e As System.EventArgs)
        modusneu2 = False

        ArtNeuGeclickt = False

        modusneu = False

        ' Reloading all articles discards the unsaved new row.
        ArtikelTableAdapter.Fill(SFDataDataSet.Artikel)


        ArtNeuButton.Enabled = True
        ArtKopierenButton.Enabled = True
        ArtSuchButton.Enabled = True
        ArtLöschButton.Enabled = True
        ArtSpeichernButton.Hide()
    End Sub

    Private Sub ArtSpeichernButton_Click(sender As System.Object, e As System.EventArgs) Handles ArtSpeichernButton.Click
        If modusneu2 = True Then
            ' Only after a new article is the company's counter advanced, so the next new article
            ' starts from this number.
            FirmaDataGridView.CurrentRow.Cells("nächsteArtNummer").Value = NeueNummer
        End If

        Try
            Me.Validate()

            Me.FirmaBindingSource.EndEdit()
            Me.ArtikelBindingSource.EndEdit()

            ' Saves company and article changes together.
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Speichern OK")

        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            ' Any exception during validation or saving shows this same fixed message.
            MessageBox.Show("Hier sind nur Zahlen erlaubt! Jede Nummer darf nur einmal vorkommen")
        End Try

        ' Runs after success or failure alike, ending the new-article state.
        modusneu2 = False

        ArtNeuButton.Enabled = True
        ArtKopierenButton.Enabled = True
        ArtSuchButton.Enabled = True
        ArtLöschButton.Enabled = True
        ArtSpeichernButton.Hide()


    End Sub
End Class
