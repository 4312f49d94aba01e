' Maintains the supplier master data in a form: it browses suppliers in a grid, creates, copies,
' edits and saves them, and offers a fragment search. Editing any bound field shows the save
' button, and the exit, cancel and grid-selection handlers use that button's visibility as the
' unsaved-changes flag. LieferantneuGeclickt and LieferantCopy record whether an added row is
' pending, so cancel can refill the table. Small pop-up grids pick payment terms and tax rates.
' Other handlers open web links, copy credentials to the clipboard, build a route query, and keep
' the document-type list and tree in step.
Imports System.Media
Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Private Sub Lieferantenstammvb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Form1 stays disabled while this form is open, and FormClosing enables it again, so the
        ' two handlers must stay paired.
        Form1.Enabled = False
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)

        Mailer.WoKommstDuHer = "Lieferantenstamm"
        ' Lieferanten is filled after the lookup tables. The first grid selection-change lookups
        ' of payment-term and tax texts then run against tables that already hold data.
        Me.LieferantenTableAdapter.Fill(Me.SFDataDataSet.Lieferanten)

    End Sub

    Private Sub Lieferantenstamm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Runs on every close path, including the one EndeButton starts after its optional save.
        Form1.Enabled = True

    End Sub

    Private Sub LieferantNeuButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LieferantNeuButton.Click
        ' This flag stays set until cancel resets it; saving does not clear it.
        LieferantneuGeclickt = True
        LieferantenBindingSource.AddNew()
        LieferantenBindingSource.MoveLast()

        LNrTextBox.ReadOnly = False
        ' Proposes the first number of the company's supplier range and counts upward past taken
        ' numbers. Text += 1 adds numerically and writes the sum back as text. Example: if the
        ' range starts at 70000 and 70000 and 70001 exist, the box ends at 70002.
        LNrTextBox.Text = FirmaTableAdapter.HolenErsteLnr

        While LieferantenTableAdapter.PrüfenVorhandenseinLnr(LNrTextBox.Text) <> Nothing

            LNrTextBox.Text += 1

        End While

    End Sub

    Private Sub EndeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndeButton.Click
        ' A visible save button means some bound field changed since the last save, cancel or
        ' selection change.
        If LieferantSpeichernButton.Visible Then
            If MsgBox("Speichern ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                LieferantSpeichernButton.PerformClick()

            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is not wired to LNrTextBox itself, only to the other editable
    ''' fields and the gross-entry checkbox. Any change to them offers saving.
    ''' </summary>
    Private Sub LNrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PLZPostfachTextBox.TextChanged, PostfachTextBox.TextChanged, AnredeTextBox.TextChanged, OrtTextBox.TextChanged, FunkTextBox.TextChanged, FaxTextBox.TextChanged, EigenKnrTextBox.TextChanged, Web3UserTextBox.TextChanged, Web3PWTextBox.TextChanged, Web3NameTextBox.TextChanged, Web3DomainTextBox.TextChanged, Web2UserTextBox.TextChanged, Web2PWTextBox.TextChanged, Web2NameTextBox.TextChanged, Web2DomainTextBox.TextChanged, Web1UserTextBox.TextChanged, Web1PWTextBox.TextChanged, Web1NameTextBox.TextChanged, Web1DomainTextBox.TextChanged, UstIdTextBox.TextChanged, Tel2TextBox.TextChanged, Tel1TextBox.TextChanged, SteuersatzNrTextBox.TextChanged, StrasseTextBox.TextChanged, StandardZBNrTextBox.TextChanged, RabattTextBox.TextChanged, PLZTextBox.TextChanged, OberbegriffTextBox.TextChanged, Name2TextBox.TextChanged, Name1TextBox.TextChanged, MailTextBox.TextChanged, LKZTextBox.TextChanged, BruttoerfassungCheckBox.CheckedChanged, WebTextBox.TextChanged

        LieferantSpeichernButton.Show()

    End Sub

    Private Sub LNrTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LNrTextBox.Leave
        ' Checks run only while the number is editable, that is, after new or copy and before a
        ' successful save.
        If LNrTextBox.ReadOnly = False Then

            ' An empty, out-of-range or already used number is handed to Eingaben.Zurueck. The
            ' range bounds come from the company record, e.g. 70000 to 79999.
            If LNrTextBox.Text = "" Then

                Eingaben.Zurueck(LNrTextBox)

            ElseIf LNrTextBox.Text < FirmaTableAdapter.HolenErsteLnr Or LNrTextBox.Text > FirmaTableAdapter.HolenLetzteLnr Then

                MsgBox("Fehler : Die eingegebene Nummer liegt nicht im Bereich der Lieferantennummern!")
                Eingaben.Zurueck(LNrTextBox)

            ElseIf LieferantenTableAdapter.PrüfenVorhandenseinLnr(LNrTextBox.Text) > Nothing Then

                MsgBox("Ein Lieferant mit dieser Nummer existiert bereits!")
                Eingaben.Zurueck(LNrTextBox)

            End If

        End If

    End Sub

    Private Sub LNrTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles LNrTextBox.KeyUp

        ' 48 to 57 are the digit-row key codes and 96 to 105 the numeric keypad codes. A key whose
        ' code is not found in this list clears the whole box if it holds more than a number.
        If InStr("48,49,50,51,52,53,54,55,56,57,96,97,98,99,100,101,102,103,104,105", e.KeyData) = 0 AndAlso Not IsNumeric(LNrTextBox.Text) Then

            LNrTextBox.Clear()

        End If

        If Asc(e.KeyData) = 13 Then

            ' Enter in the number box saves at once through the same path as the save button.
            LieferantSpeichernButton.PerformClick()

        End If

    End Sub

    Private Sub ButtonAbbruch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbbruch.Click
        ' Leaves the cursor on the last row, which after an AddNew is the new one, before any
        ' refill.
        LieferantenBindingSource.MoveLast()
        LieferantSpeichernButton.Hide()
        ' A copy or a new supplier refills the table, discarding the added row.
        If LieferantCopy = True Or LieferantneuGeclickt = True Then
            LieferantenTableAdapter.Fill(Me.SFDataDataSet.Lieferanten)
        End If

        ' Both flags are reset here whether or not a refill happened, so the next new or copy
        ' starts clean.
        LieferantCopy = False
        LieferantneuGeclickt = False
        TextfelderEinAus("An")

    End Sub

    ''' <summary>
    ''' "Aus" hides the address fields, the action buttons and the tab control; any other value
    ''' shows them all. Copy hides them and save or cancel shows them, so the user can only edit the
    ''' number and then save or cancel.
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
            LieferantNeuButton.Hide()
            LieferantSuchButton.Hide()
            LieferantLöschButton.Hide()
            LieferantKopierenButton.Hide()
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
            LieferantNeuButton.Show()
            LieferantSuchButton.Show()
            LieferantLöschButton.Show()
            LieferantKopierenButton.Show()
            TabControl1.Show()
            ZBSuchButton.Show()
            STSuchButton.Show()
        End If

    End Sub

    Private Sub LieferantKopierenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LieferantKopierenButton.Click
        ' The source row index must be taken before AddNew, because afterwards the current row is
        ' the new one.
        Dim AktuellerSatz As Integer = LieferantenDataGridView.CurrentRow.Index
        TextfelderEinAus("Aus")

        LieferantCopy = True

        LieferantenBindingSource.AddNew()
        LieferantenBindingSource.MoveLast()
        LieferantenDataGridView.Refresh()
        LNrTextBox.ReadOnly = False

        ' Copies grid columns 1 through 21 of the source row into the new row; column 0 is not
        ' copied.
        For a As Integer = 1 To 21
            LieferantenDataGridView.CurrentRow.Cells(a).Value = LieferantenDataGridView.Rows(AktuellerSatz).Cells(a).Value
        Next

        LNrTextBox.ReadOnly = False
        LNrTextBox.Focus()


        ' Starting from the copied number, this loop counts upward to the first number the
        ' existence query does not find. Example: copying supplier 70005 while 70006 is free
        ' yields 70006.
        While LieferantenTableAdapter.PrüfenVorhandenseinLnr(LNrTextBox.Text) <> Nothing

            LNrTextBox.Text += 1

        End While
    End Sub

    Private Sub LieferantSpeichernButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LieferantSpeichernButton.Click
        ' An empty discount is set to 0 before validation, so the discount column gets a number.
        If RabattTextBox.Text = "" Then RabattTextBox.Text = 0
        Try

            ' Validate commits the focused control's pending edit, EndEdit commits the current
            ' row, and UpdateAll then writes every changed table of the dataset in one call.
            Me.Validate()
            Me.LieferantenBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(SystemSounds.Exclamation)
            MsgBox("Speichern OK")
            ' The number is locked only after a successful write, so after a failure it can still
            ' be corrected.
            LNrTextBox.ReadOnly = True
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(SystemSounds.Exclamation)

            MessageBox.Show("Hier sind nur Zahlen erlaubt! Jede Nummer darf nur einmal vorkommen")
        End Try
        ' Reached after both success and failure: the save button is hidden, the copy flag is
        ' cleared and the fields are shown again. LieferantneuGeclickt is left as it is.
        LieferantSpeichernButton.Hide()
        LieferantCopy = False
        TextfelderEinAus("An")

    End Sub

    Private Sub LieferantSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LieferantSuchButton.Click
        SuchBox.Visible = True
        Fragment1TextBox.Focus()
    End Sub

    Private Sub AbbruchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbbruchButton.Click
        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""
        SuchBox.Visible = False
        ' Refilling without a filter restores the full supplier list after a fragment search.
        LieferantenTableAdapter.Fill(Me.SFDataDataSet.Lieferanten)
    End Sub

    Private Sub Fragmentsuche()

        Dim Fragment1, Fragment2, Fragment3 As String
        Fragment1 = Fragment1TextBox.Text
        Fragment2 = Fragment2TextBox.Text
        Fragment3 = Fragment3TextBox.Text

        ' Each of the three fragments is passed twelve times, once for each parameter slot of the
        ' full-text query, and the result replaces the Lieferanten table contents. This runs on
        ' every keystroke in any fragment box.
        LieferantenTableAdapter.SuchenFragment123Volltext(SFDataDataSet.Lieferanten, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment1, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment2, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3, Fragment3)

    End Sub

    Private Sub FragmentTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fragment1TextBox.TextChanged
        ' Typing in the first fragment unlocks the second, and the second unlocks the third, so
        ' fragments are entered in order.
        Fragment2TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment2TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fragment2TextBox.TextChanged
        Fragment3TextBox.Enabled = True
        Fragmentsuche()
    End Sub

    Private Sub Fragment3TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fragment3TextBox.TextChanged
        Fragmentsuche()
    End Sub

    Private Sub ButtonFilterReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFilterReset.Click
        Fragment1TextBox.Text = ""
        Fragment2TextBox.Text = ""
        Fragment3TextBox.Text = ""
        ' Clearing the texts fires their TextChanged handlers, which rerun the search and enable
        ' the next boxes again. Disabling must therefore come after the clears.
        Fragment2TextBox.Enabled = False
        Fragment3TextBox.Enabled = False
    End Sub

    Private Sub LieferantenDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LieferantenDataGridView.SelectionChanged

        ' A new selection hides the save button, and any unsaved edits of the previous row remain
        ' in the dataset.
        LieferantSpeichernButton.Hide()
        ' With an empty number, for example in an empty grid, the payment-term and tax lookups are
        ' skipped.
        If LNrTextBox.Text <> "" Then
            ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(StandardZBNrTextBox.Text)
            StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(SteuersatzNrTextBox.Text)
            SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuersatzNrTextBox.Text)
        End If

    End Sub

    Private Sub DataGridView8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView8.MouseLeave
        DataGridView8.Hide()
    End Sub

    Private Sub DataGridView9_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView9.MouseLeave
        DataGridView9.Hide()
    End Sub

    Private Sub ZBSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZBSuchButton.Click
        ' The payment-term pick list is placed next to its field and disappears again on mouse
        ' leave or after a pick.
        DataGridView9.Location = New Point(134, 318)
        DataGridView9.Size = New Size(340, 150)
        DataGridView9.Show()

    End Sub

    Private Sub STSuchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STSuchButton.Click
        DataGridView8.Location = New Point(401, 269)
        DataGridView8.Size = New Size(340, 150)
        DataGridView8.Show()
    End Sub

    Private Sub DataGridView9_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView9.CellDoubleClick
        ' The number is taken from the formatted text of the first column and then run through
        ' NrHolen. The text lookup uses the raw cell value.
        StandardZBNrTextBox.Text = ZahlungsbedingungenTableAdapter.NrHolen(DataGridView9.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView9.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(DataGridView9.CurrentRow.Cells(0).Value)
        DataGridView9.Hide()
    End Sub

    Private Sub DataGridView8_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        ' The tax number, rate and text all come from the formatted first-column value of the
        ' picked row.
        SteuersatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(DataGridView8.CurrentRow.Cells(0).GetEditedFormattedValue(DataGridView8.CurrentRow.Index, DataGridViewDataErrorContexts.Formatting))
        DataGridView8.Hide()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' The start address is taken from the company grid's current row, using three of its
        ' columns by their designer names.
        FirmaStrasse = FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn29").Value
        FirmaStrasse = FirmaStrasse & ",+"
        FirmaStrasse = UTF8Codierung(FirmaStrasse)
        FirmaOrt = Trim(FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn31").Value) & "+" & Trim(FirmaDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn32").Value)
        FirmaOrt = UTF8Codierung(FirmaOrt)

        ' Adds a comma after the supplier street, as the start street had one, to separate it from
        ' postcode and place in the query. Example: "Hauptstraße 5" becomes "Hauptstrasse+5,"
        ' after encoding.
        Strasse = Trim(StrasseTextBox.Text) & ","
        Ort = Trim(OrtTextBox.Text)

        Strasse = UTF8Codierung(Strasse)
        Ort = UTF8Codierung(Ort)

        Const Url = "http://maps.google.de/maps?saddr="

        ' The query string has a start part, saddr, with street, place and country, and a
        ' destination part, daddr, with street, postcode, place and country. It is passed to
        ' Oeffnen.Anzeigen.
        Dim Komplett As String = Url & FirmaStrasse & FirmaOrt & "+Germany&daddr=" & Strasse & Trim(PLZTextBox.Text) & "+" & Ort & ",+Germany)"

        Oeffnen.Anzeigen(Komplett)

    End Sub

    ''' <summary>
    ''' Spaces become plus signs and ß becomes ss. Each German umlaut, upper and lower case, becomes
    ''' its percent-encoded two-byte UTF-8 sequence. Any other character passes unchanged.
    ''' </summary>
    Private Function UTF8Codierung(ByVal Wen)
        Wen = Replace(Wen, " ", "+")
        Wen = Replace(Wen, "ß", "ss")
        Wen = Replace(Wen, "ö", "%C3%B6")
        Wen = Replace(Wen, "Ö", "%C3%96")
        Wen = Replace(Wen, "ä", "%C3%A4")
        Wen = Replace(Wen, "Ä", "%C3%84")
        Wen = Replace(Wen, "ü", "%C3%BC")
        Wen = Replace(Wen, "Ü", "%C3%9C")
        Return Wen
    End Function

    Private Sub ButtonDokArt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDokArt.Click
        ' The same button shows the document-type grid for editing and, on the next click, saves
        ' it and hides it again.
        If Not DokArtenDataGridView.Visible Then
            ButtonDokArt.Text = "Vorbelegung DokArt Ausblenden"
            DokArtenDataGridView.Location = New Point(977, 26)
            DokArtenDataGridView.Size = New Size(300, 220)
            DokArtenDataGridView.Visible = True
        Else
            If DokArtenDataGridView.Visible Then
                Try
                    Me.Validate()
                    Me.DokArtenBindingSource.EndEdit()
                    ' A failed save only shows a message. The tree rebuild and hiding still
                    ' follow.
                    Me.DokArtenTableAdapter.Update(Me.SFDataDataSet)
                Catch ex As Exception
                    MsgBox("Uuups- Vorbelegung Doks")
                End Try
                ButtonTreeViewAkt.PerformClick()
                ButtonDokArt.Text = "Vorbelegung DokArt bearbeiten"
                DokArtenDataGridView.Visible = False
            End If
        End If
    End Sub

    Private Sub ButtonTreeViewAkt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTreeViewAkt.Click
        ' Rebuilds the tree from freshly loaded document types: two fixed nodes first, then one
        ' node per type. Each node's text is read from the grid's current row after each MoveNext,
        ' so the loop depends on the grid showing DokArtenBindingSource.
        DokArtenTableAdapter.Fill(Me.SFDataDataSet.DokArten)
        DokArtenBindingSource.MoveFirst()
        TreeView2.Nodes.Clear()
        TreeView2.Nodes.Add("alle Dokumente")
        TreeView2.Nodes.Add("ohne DokumentenArt")
        For d As Integer = 0 To DokArtenBindingSource.Count - 1
            TreeView2.Nodes.Add(DokArtenDataGridView.CurrentRow.Cells(0).Value)
            DokArtenBindingSource.MoveNext()
        Next
        DokArtenBindingSource.MoveFirst()
    End Sub

    Private Sub ButtonPanelZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPanelZu.Click
        ' Collapses the tab control to a 32-pixel strip at the form's bottom edge; the open
        ' handler restores position and height. Exactly one of the two buttons is visible at a
        ' time.
        TabControl1.Size = New Size(1274, 32)
        TabControl1.Location = New Point(0, 967)
        ButtonPanelZu.Hide()
        ButtonPanelAuf.Show()
    End Sub

    Private Sub ButtonPanelAuf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPanelAuf.Click
        TabControl1.Location = New Point(0, 334)
        TabControl1.Size = New Size(1274, 395)
        ButtonPanelZu.Show()
        ButtonPanelAuf.Hide()
    End Sub

    Private Sub Web1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Web1.MouseClick
        ' Each web icon passes the content of its domain field straight to Oeffnen.Anzeigen.
        Oeffnen.Anzeigen(Web1DomainTextBox.Text)
    End Sub

    Private Sub Web2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Web2.MouseClick
        Oeffnen.Anzeigen(Web2DomainTextBox.Text)
    End Sub

    Private Sub Web3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Web3.MouseClick
        Oeffnen.Anzeigen(Web3DomainTextBox.Text)
    End Sub

    Private Sub Web1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Web1.MouseMove, Web2.MouseMove, Web3.MouseMove, Web0.MouseMove
        ' The hand cursor is set on the whole form while the pointer is over an icon and reset on
        ' leave.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Web3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Web1.MouseLeave, Web2.MouseLeave, Web3.MouseLeave, Web0.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Web0_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Web0.MouseClick
        Oeffnen.Anzeigen(WebTextBox.Text)
    End Sub

    Private Sub Clip2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip2.MouseMove, Clip4.MouseMove, Clip3.MouseMove, Clip5.MouseMove, Clip6.MouseMove, Clip7.MouseMove
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Clip2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Clip2.MouseLeave, Clip4.MouseLeave, Clip3.MouseLeave, Clip5.MouseLeave, Clip6.MouseLeave, Clip7.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub Clip2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip2.MouseClick
        ' SelectAll followed by Copy puts the field's entire text on the clipboard without
        ' changing the field.
        Web1UserTextBox.SelectAll()
        Web1UserTextBox.Copy()
    End Sub

    Private Sub Clip3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip3.MouseClick
        Web2UserTextBox.SelectAll()
        Web2UserTextBox.Copy()
    End Sub

    Private Sub Clip4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip4.MouseClick
        Web3UserTextBox.SelectAll()
        Web3UserTextBox.Copy()
    End Sub

    Private Sub Clip5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Clip5.MouseClick
        ' This icon copies the password of the first web account.
        Web1PWTextBox.SelectAll()
        Web1PWTextBox.Copy()
    End Sub

End Class
