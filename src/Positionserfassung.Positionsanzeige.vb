' Drives the detail panel of the position-entry form and keeps it in step with the current row of
' DataGridViewPos. When the purchase price or calculation factor box loses focus, the row's
' selling price, discounted price, net total, gross total and yield are recalculated in a fixed
' chain, written to both the grid cells and the matching text boxes, and then Vorgangswerte runs.
' A selection change in the grid pulls the row's picture, status, check boxes and yield colour
' back into the panel. The numeric boxes share the field Merksmal: BoxEnter saves a box's text on
' Enter, and KeyUps puts it back after any key outside the allowed set. Other handlers enlarge
' contact boxes on hover, copy text edits into the row, or open other forms and pages.
Imports System.Threading.Thread
Imports System.Data.OleDb

Partial Public Class Positionserfassung
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates the row from the new factor, with each step reading the rounded result of the
    ''' one before. Example: EK 10 and factor 1.5 give VKNetto 15, Rabatt 10 gives 13.5, Menge 4
    ''' gives 54, StSatz 19 gives 64.26, and the yield is 54 - 40 = 14.
    ''' </summary>
    Private Sub DFKalkFaktorTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles DFKalkFaktorTextBox.Leave
        ' With an empty binding source there is no current grid row to write to, so the handler
        ' leaves before touching CurrentRow.
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        ' The text is compared as a number only when it is numeric. A cost of zero or a
        ' non-numeric cost skips the recalculation, and the row keeps its old prices.
        If IsNumeric(DFEKNettoTextBox.Text) AndAlso DFEKNettoTextBox.Text <> 0 Then
            DataGridViewPos.CurrentRow.Cells("Kalkfaktor").Value = DFKalkFaktorTextBox.Text
            DataGridViewPos.CurrentRow.Cells("VKNetto").Value = Math.Round(CDbl(DFKalkFaktorTextBox.Text) * CDbl(DFEKNettoTextBox.Text), 2)
            VKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value
            DFVKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value
            ' VKNettoTextBox has just been set from the rounded cell, so the discount is applied
            ' to the rounded selling price.
            DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(CDbl(VKNettoTextBox.Text) * (1 - CDbl(RabattTextBox1.Text) / 100), 2)
            VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value
            DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(CDbl(VKNettoRabTextBox.Text) * CDbl(MengeTextBox.Text), 2)
            VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
            VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
            ' StSatzTextBox is converted with CInt, so a fractional tax rate is rounded to a whole
            ' percent before the gross total is computed.
            DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round(CDbl(VKNettoGesamtTextBox.Text) * (CInt(Me.StSatzTextBox.Text) / 100 + 1), 2)
            VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value
            ' Multiplying two strings makes VB convert both to numbers, so the cost sum is stored
            ' unrounded.
            EKSummeTextBox.Text = Me.DFEKNettoTextBox.Text * MengeTextBox.Text
            ' The yield subtracts the unrounded cost total from the rounded net total, and only
            ' the difference is rounded.
            DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(CDbl(VKNettoGesamtTextBox.Text) - CDbl(Me.DFEKNettoTextBox.Text * MengeTextBox.Text), 2)
            DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value
            ' Vorgangswerte runs after every cell of the row has its new value.
            Vorgangswerte()
            ' A yield of exactly zero counts as negative and turns the box red.
            If CDbl(DFErtragTextBox.Text) > 0 Then
                DFErtragTextBox.BackColor = Color.LightGreen
            Else
                DFErtragTextBox.BackColor = Color.Red
            End If
        End If
    End Sub


    ''' <summary>
    ''' Uses the same chain as the factor handler but writes the EKNetto cell and keeps the factor.
    ''' A new price therefore scales the selling price: with factor 1.5, an EK of 12 gives VKNetto
    ''' 18.
    ''' </summary>
    Private Sub DFEKNettoTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles DFEKNettoTextBox.Leave
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        If IsNumeric(DFEKNettoTextBox.Text) AndAlso DFEKNettoTextBox.Text <> 0 Then
            DataGridViewPos.CurrentRow.Cells("EKNetto").Value = DFEKNettoTextBox.Text
            DataGridViewPos.CurrentRow.Cells("VKNetto").Value = Math.Round(CDbl(DFKalkFaktorTextBox.Text) * CDbl(DFEKNettoTextBox.Text), 2)
            VKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value
            DFVKNettoTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNetto").Value
            DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value = Math.Round(CDbl(VKNettoTextBox.Text) * (1 - CDbl(RabattTextBox1.Text) / 100), 2)
            VKNettoRabTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoRab").Value
            DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value = Math.Round(CDbl(VKNettoRabTextBox.Text) * CDbl(MengeTextBox.Text), 2)
            VKNettoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
            VKNettoGesamtTextBox1.Text = DataGridViewPos.CurrentRow.Cells("VKNettoGesamt").Value
            DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value = Math.Round(CDbl(VKNettoGesamtTextBox.Text) * (CInt(Me.StSatzTextBox.Text) / 100 + 1), 2)
            VKBruttoGesamtTextBox.Text = DataGridViewPos.CurrentRow.Cells("VKBruttoGesamt").Value
            EKSummeTextBox.Text = Me.DFEKNettoTextBox.Text * MengeTextBox.Text
            DataGridViewPos.CurrentRow.Cells("Ertrag").Value = Math.Round(CDbl(VKNettoGesamtTextBox.Text) - CDbl(Me.DFEKNettoTextBox.Text * MengeTextBox.Text), 2)
            DFErtragTextBox.Text = DataGridViewPos.CurrentRow.Cells("Ertrag").Value
            Vorgangswerte()
            If CDbl(DFErtragTextBox.Text) > 0 Then
                DFErtragTextBox.BackColor = Color.LightGreen
            Else
                DFErtragTextBox.BackColor = Color.Red
            End If
        End If


    End Sub

    ''' <summary>
    ''' The clipboard is changed only when the EAN box has text, so an empty box leaves earlier
    ''' clipboard content in place.
    ''' </summary>
    Private Sub LinkLabelice_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelice.LinkClicked
        If EANTextBox.Text <> "" Then
            Clipboard.SetText(EANTextBox.Text)
        End If
        Oeffnen.Anzeigen("www.icecat.de")
    End Sub

    ''' <summary>
    ''' The text edits go into the current grid row only when the box loses focus, and only if the
    ''' binding source has rows.
    ''' </summary>
    Private Sub Bezeichnung1TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles Bezeichnung1TextBox.Leave
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        DataGridViewPos.CurrentRow.Cells("Bezeichnung1").Value = Bezeichnung1TextBox.Text
    End Sub

    Private Sub Bezeichnung2TextBox_Leave(sender As System.Object, e As System.EventArgs) Handles Bezeichnung2TextBox.Leave
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        DataGridViewPos.CurrentRow.Cells("Bezeichnung2").Value = Bezeichnung2TextBox.Text
    End Sub

    Private Sub MengeneinheitTextBox_Leave(sender As System.Object, e As System.EventArgs) Handles MengeneinheitTextBox.Leave
        If VorgangsPositionenBindingSource.Count = 0 Then
            Exit Sub
        End If
        DataGridViewPos.CurrentRow.Cells("Mengeneinheit").Value = MengeneinheitTextBox.Text
    End Sub

    Private Sub Übknopf_Click(sender As System.Object, e As System.EventArgs) Handles Übknopf.Click

    End Sub


    ''' <summary>
    ''' KommeVonPosErf is True only while the modal Textbausteine dialog is open. ShowDialog blocks
    ''' until the dialog closes, so the flag is reset afterwards.
    ''' </summary>
    Private Sub ButtonTXBaustein_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTXBaustein.Click
        KommeVonPosErf = True
        Textbausteine.ShowDialog()
        KommeVonPosErf = False

    End Sub

    ''' <summary>
    ''' The parameters are untyped, so every property access is late-bound on whatever control is
    ''' passed. BringToFront lets the enlarged box overlap its neighbours.
    ''' </summary>
    Private Sub IchWachse(WerDenn, Breite, Höhe)

        WerDenn.BringToFront()
        WerDenn.autosize = True
        WerDenn.backcolor = Color.White
        WerDenn.size = New Size(Breite, Höhe)
        WerDenn.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)


    End Sub

    ''' <summary>
    ''' Reverses IchWachse. AutoSize is switched off before the size is set, so the given small size
    ''' takes effect.
    ''' </summary>
    Private Sub IchSchrumpfe(WerDenn, Breite, Höhe)


        WerDenn.backcolor = Color.WhiteSmoke
        WerDenn.autosize = False
        WerDenn.size = New Size(Breite, Höhe)


        WerDenn.Font = New Font("Microsoft Sans Serif", 8.25, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' MouseMove fires on every pointer move over the box, so IchWachse runs repeatedly while
    ''' hovering. MouseLeave restores the 100 x 20 size.
    ''' </summary>
    Private Sub Tel1TextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Tel1TextBox.MouseMove
        IchWachse(Tel1TextBox, 150, 60)
    End Sub

    Private Sub Tel1TextBox_MouseLeave(sender As Object, e As System.EventArgs) Handles Tel1TextBox.MouseLeave
        IchSchrumpfe(Tel1TextBox, 100, 20)
    End Sub

    Private Sub Tel2TextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Tel2TextBox.MouseMove
        IchWachse(Tel2TextBox, 150, 60)
    End Sub

    Private Sub Tel2TextBox_MouseLeave(sender As Object, e As System.EventArgs) Handles Tel2TextBox.MouseLeave
        IchSchrumpfe(Tel2TextBox, 100, 20)
    End Sub

    Private Sub FunkTextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles FunkTextBox.MouseMove
        IchWachse(FunkTextBox, 150, 60)
    End Sub

    Private Sub FunkTextBox_MouseLeave(sender As Object, e As System.EventArgs) Handles FunkTextBox.MouseLeave
        IchSchrumpfe(FunkTextBox, 100, 20)
    End Sub

    Private Sub FaxTextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles FaxTextBox.MouseMove
        IchWachse(FaxTextBox, 150, 60)
    End Sub

    Private Sub FaxTextBox_MouseLeave(sender As Object, e As System.EventArgs) Handles FaxTextBox.MouseLeave
        IchSchrumpfe(FaxTextBox, 100, 20)
    End Sub

    ''' <summary>
    ''' The mail box grows to 300 x 60 and shrinks back to 155 x 20, which is wider than the phone
    ''' and fax boxes.
    ''' </summary>
    Private Sub MailTextBox_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles MailTextBox.MouseMove
        IchWachse(MailTextBox, 300, 60)
    End Sub

    Private Sub MailTextBox_MouseLeave(sender As Object, e As System.EventArgs) Handles MailTextBox.MouseLeave
        IchSchrumpfe(MailTextBox, 155, 20)
    End Sub


    ''' <summary>
    ''' Show opens the form without blocking, unlike the ShowDialog calls used elsewhere in this
    ''' form.
    ''' </summary>
    Private Sub ButtonFirma_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFirma.Click
        Stammdaten.Show()
    End Sub

    Private Sub ButtonArt_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArt.Click
        ' Panel1 is made visible before the form is shown.
        Artikelstamm.Panel1.Visible = True
        Artikelstamm.Show()
    End Sub


    Private Sub ButtonKde_Click(sender As System.Object, e As System.EventArgs) Handles ButtonKde.Click
        Kundenstamm.Show()

    End Sub

    'Box (unten Links) für Ice-Cat
    Private Sub ComboBox1_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted

        Dim liefert As String = ""
        ' When nothing is selected, SelectedValue is Nothing. VB's string comparison treats
        ' Nothing as equal to "", so the guard below also covers that case.
        liefert = ComboBox1.SelectedValue

        If liefert = "" Then
            Exit Sub
        End If

        Oeffnen.Anzeigen(liefert)
    End Sub

    Private Sub ButtonDruckerkonfig_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDruckerkonfig.Click
        Druckerkonfig.ShowDialog()
        ' The PrintConfig table is refilled for this computer's name and Faktura.VArt after the
        ' modal dialog closes, so changes made there take effect here.
        Me.PrintConfigTableAdapter.FillByPcVorgang(Me.SFDataDataSet.PrintConfig, My.Computer.Name, Faktura.VArt)
    End Sub


    ''' <summary>
    ''' Each section has its own Try block, so a failure such as a missing current row or
    ''' non-numeric text skips only that section. Any exception in a section is swallowed silently.
    ''' </summary>
    Private Sub DataGridViewPos_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridViewPos.SelectionChanged

        Try

            ' Non-numeric cost or quantity text throws here, and the box then keeps its previous
            ' sum.
            EKSummeTextBox.Text = Me.DFEKNettoTextBox.Text * MengeTextBox.Text
        Catch ex As Exception

        End Try


        ' An article number of "manuell" locks the article number box.
        If DFArtikelNrTextBox.Text = "manuell" Then
            DFArtikelNrTextBox.Enabled = False
        Else
            DFArtikelNrTextBox.Enabled = True
        End If

        'When the current row changes, the image is sourced
        'from the file specified in the current ImageFilePath field.

        Try
            PictureBox1.ImageLocation = DataGridViewPos.CurrentRow.Cells("Bildpfad").Value

        Catch ex As Exception

        End Try

        Try
            ' The row's status text decides the panel state set below.
            TextBoxPosStatus.Text = DataGridViewPos.CurrentRow.Cells("StatusPOS").Value
        Catch ex As Exception

        End Try


        Try
            ' "normal" is shown in green and re-enables the net total box. "alternativ",
            ' "eventual", "zur Info" and "Text" are shown in pink, write the status word into the
            ' net total box and disable it. Each status checks its own check box and clears the
            ' other four. Any other status changes none of these.
            If TextBoxPosStatus.Text = "normal" Then
                TextBoxPosStatus.BackColor = Color.PaleGreen
                CheckBoxNO.CheckState = CheckState.Checked
                CheckBoxAL.CheckState = CheckState.Unchecked
                CheckBoxEV.CheckState = CheckState.Unchecked
                CheckBoxZI.CheckState = CheckState.Unchecked
                CheckBoxTX.CheckState = CheckState.Unchecked
                VKNettoGesamtTextBox.Enabled = True
            ElseIf TextBoxPosStatus.Text = "alternativ" Then
                TextBoxPosStatus.BackColor = Color.HotPink
                CheckBoxAL.CheckState = CheckState.Checked
                VKNettoGesamtTextBox.Text = "alternativ"
                CheckBoxNO.CheckState = CheckState.Unchecked
                CheckBoxEV.CheckState = CheckState.Unchecked
                CheckBoxZI.CheckState = CheckState.Unchecked
                CheckBoxTX.CheckState = CheckState.Unchecked
                VKNettoGesamtTextBox.Enabled = False

            ElseIf TextBoxPosStatus.Text = "eventual" Then
                TextBoxPosStatus.BackColor = Color.HotPink
                CheckBoxEV.CheckState = CheckState.Checked
                VKNettoGesamtTextBox.Text = "eventual"
                CheckBoxNO.CheckState = CheckState.Unchecked
                CheckBoxAL.CheckState = CheckState.Unchecked
                CheckBoxZI.CheckState = CheckState.Unchecked
                CheckBoxTX.CheckState = CheckState.Unchecked
                VKNettoGesamtTextBox.Enabled = False

            ElseIf TextBoxPosStatus.Text = "zur Info" Then
                TextBoxPosStatus.BackColor = Color.HotPink
                CheckBoxZI.CheckState = CheckState.Checked
                VKNettoGesamtTextBox.Text = "zur Info"
                CheckBoxNO.CheckState = CheckState.Unchecked
                CheckBoxAL.CheckState = CheckState.Unchecked
                CheckBoxEV.CheckState = CheckState.Unchecked
                CheckBoxTX.CheckState = CheckState.Unchecked
                VKNettoGesamtTextBox.Enabled = False

            ElseIf TextBoxPosStatus.Text = "Text" Then
                TextBoxPosStatus.BackColor = Color.HotPink
                CheckBoxTX.CheckState = CheckState.Checked
                VKNettoGesamtTextBox.Text = "Text"
                CheckBoxNO.CheckState = CheckState.Unchecked
                CheckBoxAL.CheckState = CheckState.Unchecked
                CheckBoxEV.CheckState = CheckState.Unchecked
                CheckBoxZI.CheckState = CheckState.Unchecked
                VKNettoGesamtTextBox.Enabled = False


            End If
        Catch ex As Exception

        End Try

        Try
            ' This is the same colour rule as after a recalculation, applied to whatever yield the
            ' selected row shows.
            If CDbl(DFErtragTextBox.Text) > 0 Then
                DFErtragTextBox.BackColor = Color.LightGreen
            Else
                DFErtragTextBox.BackColor = Color.Red
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The check runs on KeyUp, after the key has already changed the text.
    ''' </summary>
    Private Sub KeyUps(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DFEKNettoTextBox.KeyUp, DFKalkFaktorTextBox.KeyUp, VKNettoTextBox.KeyUp, RabattTextBox1.KeyUp, VKNettoGesamtTextBox.KeyUp, VKNettoGesamtTextBox1.KeyUp, VKBruttoGesamtTextBox.KeyUp, DFVKNettoTextBox.KeyUp, PosNummerTextBox.KeyUp, MengeTextBox.KeyUp
        Dim i As String = Chr(e.KeyCode())
        ' InStr matches the key code as a whole entry of this list. Digits, numpad digits, the
        ' decimal key, comma and period pass, and so do 8 (Backspace) and 9 (Tab).
        If InStr(",8,9,48,49,50,51,52,53,54,55,56,57,96,97,98,99,100,101,102,103,104,105,110,188,190,", "," & CStr(e.KeyCode()) & ",") Then
            Exit Sub
        End If
        ' This restores the whole text saved on Enter, not just the last character. If the box
        ' held "12" on Enter and the user typed "3" and then "a", it goes back to "12".
        Me.ActiveControl.Text = Merksmal
    End Sub


    ''' <summary>
    ''' This saves the text before editing starts so KeyUps can restore it. If there is no active
    ''' control, Merksmal keeps its old value.
    ''' </summary>
    Private Sub BoxEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DFEKNettoTextBox.Enter, DFKalkFaktorTextBox.Enter, VKNettoTextBox.Enter, RabattTextBox1.Enter, VKNettoGesamtTextBox.Enter, VKNettoGesamtTextBox1.Enter, VKBruttoGesamtTextBox.Enter, DFVKNettoTextBox.Enter, PosNummerTextBox.Enter, MengeTextBox.Enter
        Try
            Merksmal = Me.ActiveControl.Text
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub



    ''' <summary>
    ''' Copies the double-clicked customer article into the entry boxes. Example: VKNettoKArt 20 and
    ''' Menge 3 give a net total of 60, and StSatz 19 gives a gross total of 71.4.
    ''' </summary>
    Private Sub DataGridViewKdeArt_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewKdeArt.CellDoubleClick


        ' The ID is read from the current row before the table below is refilled.
        Dim ArtNummer As Integer = DataGridViewKdeArt.CurrentRow.Cells("IDDataGridViewTextBoxColumn3").Value

        Me.KundenartikelTableAdapter.FillByKundenartikelID(Me.SFDataDataSet.Kundenartikel, ArtNummer)

        MengeTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Menge").Value
        DFOberbegriffTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("OberbegriffKArt").Value
        Bezeichnung1TextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Bezeichnung1KArt").Value
        Bezeichnung2TextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("Bezeichnung2KArt").Value
        LangtextTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("LangtextKArt").Value
        DFEKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("EKNettoKArt").Value
        DFKalkFaktorTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("KalkFaktorKArt").Value
        VKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value
        DFVKNettoTextBox.Text = DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value
        ' The net total uses the quantity already written into MengeTextBox, not the grid value
        ' directly.
        VKNettoGesamtTextBox.Text = Math.Round(DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value * MengeTextBox.Text, 2)

        VKNettoGesamtTextBox1.Text = Math.Round(DataGridViewKdeArt.CurrentRow.Cells("VKNettoKArt").Value * MengeTextBox.Text, 2)

        VKBruttoGesamtTextBox.Text = Math.Round(CDbl(VKNettoGesamtTextBox.Text) * (CInt(Me.StSatzTextBox.Text) / 100 + 1), 2)

        DataGridViewKdeArt.Visible = False
        ' Moving focus to MengeneinheitTextBox and back makes MengeTextBox raise Enter again even
        ' if it already had focus. BoxEnter then saves the newly filled quantity in Merksmal.
        ' Passing through MengeneinheitTextBox also runs its Leave handler.
        MengeTextBox.Focus()
        MengeneinheitTextBox.Focus()
        MengeTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Booking is handed to Buchungschreiben with no checks made here.
    ''' </summary>
    Private Sub ButtonBuchen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBuchen.Click
        Buchungschreiben()

    End Sub
End Class
