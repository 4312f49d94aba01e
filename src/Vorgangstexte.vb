' Lets the user edit the opening text (VT controls) and closing text (ET controls) of the current
' Vorgang, each with its own font name, size, style flags and colour. Load fills the Textbausteine
' table and the matching Vorgaenge rows, then rebuilds each RichTextBox font and colour from the
' setting controls. The setting controls change through the Uebernahme buttons, which copy a text
' block and its formatting, or through the font and colour dialogs. TextSpeichButton copies the
' result into the current row of Positionserfassung's grid. Positionserfassung stays disabled from
' Load until this form closes.
Imports System.Drawing.Color
Public Class Vorgangstexte

    Private Sub Vorgangstexte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text blocks are loaded first so that the Stammtext controls used by the Uebernahme
        ' buttons have data to show.
        Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
        ' Loads only the Vorgang whose number and type Positionserfassung currently holds; the
        ' number is converted with CInt, so a non-numeric VorgangsnummerAktuell throws here.
        Me.VorgaengeTableAdapter.SuchenVorgang(Me.SFDataDataSet.Vorgaenge, CInt(Positionserfassung.VorgangsnummerAktuell), Positionserfassung.VorgangsartAktuell)
        ' Disables the calling form so its current grid row cannot change while this dialog edits
        ' it; FormClosing and ButtonEnde turn it back on.
        Positionserfassung.Enabled = False

        ' Formatting is rebuilt only when SuchenVorgang returned at least one row; with no row the
        ' RichTextBoxes keep their designer font and colour.
        If Not VorgaengeBindingSource.Count <= 0 Then
            ' CheckState values are combined with a bitwise And, so with all three boxes Checked
            ' the expression is 1 And 1 And 1 = 1, which counts as True. The branches go from the
            ' most specific combination to single flags, so three checked flags never fall into a
            ' two-flag or one-flag branch.
            If SchriftstilFettVTCheckBox.CheckState And _
               SchriftstilKursivVTCheckBox.CheckState And _
               UnterstrichenVTCheckBox.CheckState Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Underline Or FontStyle.Italic)
            ElseIf SchriftstilFettVTCheckBox.CheckState And SchriftstilKursivVTCheckBox.CheckState Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Italic)
            ElseIf SchriftstilKursivVTCheckBox.CheckState And UnterstrichenVTCheckBox.CheckState Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Italic Or FontStyle.Underline)
            ElseIf SchriftstilFettVTCheckBox.CheckState And UnterstrichenVTCheckBox.CheckState Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Underline)
            ElseIf SchriftstilFettVTCheckBox.CheckState <> 0 Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Bold)
            ElseIf SchriftstilKursivVTCheckBox.CheckState <> 0 Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Italic)
            ElseIf UnterstrichenVTCheckBox.CheckState <> 0 Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Underline)
            ElseIf SchriftartVTTextBox.Text <> "" And SchriftgrösseVTTextBox.Text <> "" Then
                RichTextBoxVorText.Font = New Drawing.Font(SchriftartVTTextBox.Text, _
                                          CDec(SchriftgrösseVTTextBox.Text), _
                                          FontStyle.Regular)
            End If
            ' The colour is stored as the decimal text of a Color.ToArgb value, as written by
            ' FontColorButtonVT_Click. Val parses it, CInt narrows it and FromArgb rebuilds the
            ' colour, e.g. "-16777216" becomes opaque black.
            RichTextBoxVorText.ForeColor = FromArgb(CInt(Val(FarbeVTTextBox.Text)))
            ' The colour text box is shown in its own colour so the stored number gives a visible
            ' preview.
            FarbeVTTextBox.ForeColor = FromArgb(CInt(Val(FarbeVTTextBox.Text)))

            ' Same decision order as the opening text, applied to the ET controls and
            ' RichTextBoxEndText.
            If SchriftstilFettETCheckBox.CheckState And _
               SchriftstilKursivETCheckBox.CheckState And _
               UnterstrichenETCheckBox.CheckState Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Underline Or FontStyle.Italic)
            ElseIf SchriftstilFettETCheckBox.CheckState And SchriftstilKursivETCheckBox.CheckState Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Italic)
            ElseIf SchriftstilKursivETCheckBox.CheckState And UnterstrichenETCheckBox.CheckState Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Italic Or FontStyle.Underline)
            ElseIf SchriftstilFettETCheckBox.CheckState And UnterstrichenETCheckBox.CheckState Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Bold Or FontStyle.Underline)
            ElseIf SchriftstilFettETCheckBox.CheckState <> 0 Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Bold)
            ElseIf SchriftstilKursivETCheckBox.CheckState <> 0 Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Italic)
            ElseIf UnterstrichenETCheckBox.CheckState <> 0 Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Underline)
            ElseIf SchriftartETTextBox.Text <> "" And SchriftgrösseETTextBox.Text <> "" Then
                RichTextBoxEndText.Font = New Drawing.Font(SchriftartETTextBox.Text, _
                                          CDec(SchriftgrösseETTextBox.Text), _
                                          FontStyle.Regular)
            End If
            ' Same ARGB round trip as the opening text colour, using FarbeETTextBox.
            RichTextBoxEndText.ForeColor = FromArgb(CInt(Val(FarbeETTextBox.Text)))
            FarbeETTextBox.ForeColor = FromArgb(CInt(Val(FarbeETTextBox.Text)))
        End If
    End Sub

    Private Sub Vorgangstexte_Close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including Close calls from TextSpeichButton and ButtonEnde, so the
        ' calling form is always re-enabled.
        Positionserfassung.Enabled = True
    End Sub

    Private Sub VorgaengeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate pushes pending control edits into the bound data, and EndEdit commits the
        ' current row, before UpdateAll writes every changed table of the dataset back to the
        ' database. Without the first two steps the last edit could be left unsaved.
        Me.Validate()
        Me.VorgaengeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
    End Sub

    Private Sub VortextUebernahmeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VortextUebernahmeButton.Click
        ' Appends the selected text block to any existing opening text instead of replacing it.
        RichTextBoxVorText.Text += StammtextTextBox.Text
        ' Only the colour is applied to the RichTextBox at once. Font name, size and style are
        ' copied into the VT setting controls below, but RichTextBoxVorText.Font is not rebuilt
        ' here.
        RichTextBoxVorText.ForeColor = StammtextTextBox.ForeColor
        SchriftartVTTextBox.Text = SchriftartTextBox.Text
        SchriftgrösseVTTextBox.Text = SchriftgrösseTextBox.Text
        SchriftstilFettVTCheckBox.CheckState = SchriftstilFettCheckBox.CheckState
        SchriftstilKursivVTCheckBox.CheckState = SchriftstilKursivCheckBox.CheckState
        UnterstrichenVTCheckBox.CheckState = UnterstrichenCheckBox.CheckState
        ' Both the stored ARGB text and its preview colour are copied, so FarbeVTTextBox stays
        ' consistent with what Load will parse.
        FarbeVTTextBox.Text = FarbeTextBox.Text
        FarbeVTTextBox.ForeColor = FarbeTextBox.ForeColor
    End Sub

    Private Sub EndTextUebernahmeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndTextUebernahmeButton.Click
        ' Same copy as the opening-text button, but targeting the closing-text controls; the text
        ' is appended, not replaced.
        RichTextBoxEndText.Text += StammtextTextBox.Text
        RichTextBoxEndText.ForeColor = StammtextTextBox.ForeColor
        SchriftartETTextBox.Text = SchriftartTextBox.Text
        SchriftgrösseETTextBox.Text = SchriftgrösseTextBox.Text
        SchriftstilFettETCheckBox.CheckState = SchriftstilFettCheckBox.CheckState
        SchriftstilKursivETCheckBox.CheckState = SchriftstilKursivCheckBox.CheckState
        UnterstrichenETCheckBox.CheckState = UnterstrichenCheckBox.CheckState
        FarbeETTextBox.Text = FarbeTextBox.Text
        FarbeETTextBox.ForeColor = FarbeTextBox.ForeColor
    End Sub

    Private Sub VorTextLoeschButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorTextLoeschButton.Click
        ' Clears only the text; the font and colour settings stay as they are.
        RichTextBoxVorText.Text = ""
    End Sub

    Private Sub EndTextLoeschButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndTextLoeschButton.Click
        RichTextBoxEndText.Text = ""
    End Sub

    Private Sub TextSpeichButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSpeichButton.Click
        ' Needs a current row in Positionserfassung.DataGridViewVorg; CurrentRow is used without a
        ' check on each line. Values go only into grid cells and the mirror text boxes. Nothing is
        ' written to the database here.
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("VortextDGV").Value = RichTextBoxVorText.Text
        Positionserfassung.VortextTextBox.Text = RichTextBoxVorText.Text
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("EndtextDGV").Value = RichTextBoxEndText.Text
        Positionserfassung.EndtextTextBox.Text = RichTextBoxEndText.Text
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftartVT").Value = SchriftartVTTextBox.Text
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftartET").Value = SchriftartETTextBox.Text
        ' The CheckState enum value itself is stored in the cell, e.g. Checked as 1, so Load can
        ' later test it with And and <> 0.
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftstilFettVT").Value = SchriftstilFettVTCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftstilKursivVT").Value = SchriftstilKursivVTCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("UnterstrichenVT").Value = UnterstrichenVTCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftgrösseVT").Value = SchriftgrösseVTTextBox.Text
        ' The colour cell gets the ARGB text unchanged, keeping the format that Load parses with
        ' Val.
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("FarbeVT").Value = FarbeVTTextBox.Text
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftstilFettET").Value = SchriftstilFettETCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftstilKursivET").Value = SchriftstilKursivETCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("UnterstrichenET").Value = UnterstrichenETCheckBox.CheckState
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("SchriftgrösseET").Value = SchriftgrösseETTextBox.Text
        Positionserfassung.DataGridViewVorg.CurrentRow.Cells("FarbeET").Value = FarbeETTextBox.Text

        ' Closing raises FormClosing, which re-enables Positionserfassung.
        Me.Close()
    End Sub

    Private Sub FontButtonVT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontButtonVT.Click
        ' Seeds the dialog with the current font so it opens on the existing name, size and style.
        FontDialog.Font = RichTextBoxVorText.Font
        ' Any result other than Cancel is taken as acceptance.
        If FontDialog.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            SchriftartVTTextBox.Text = FontDialog.Font.Name
            ' The Single size is converted implicitly to text, which Load later reads back with
            ' CDec.
            SchriftgrösseVTTextBox.Text = FontDialog.Font.Size
            RichTextBoxVorText.Font = FontDialog.Font
            ' The three checkboxes are set from the chosen font so they match
            ' RichTextBoxVorText.Font, and Load can rebuild the same style from them.
            If FontDialog.Font.Bold Then
                SchriftstilFettVTCheckBox.CheckState = CheckState.Checked
            Else
                SchriftstilFettVTCheckBox.CheckState = CheckState.Unchecked
            End If
            If FontDialog.Font.Italic Then
                SchriftstilKursivVTCheckBox.CheckState = CheckState.Checked
            Else
                SchriftstilKursivVTCheckBox.CheckState = CheckState.Unchecked
            End If
            If FontDialog.Font.Underline Then
                UnterstrichenVTCheckBox.CheckState = CheckState.Checked
            Else
                UnterstrichenVTCheckBox.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub

    Private Sub FontButtonET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontButtonET.Click
        ' Same flow as FontButtonVT_Click, applied to the closing-text font and its ET setting
        ' controls.
        FontDialog.Font = RichTextBoxEndText.Font
        If FontDialog.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
            SchriftartETTextBox.Text = FontDialog.Font.Name
            SchriftgrösseETTextBox.Text = FontDialog.Font.Size
            RichTextBoxEndText.Font = FontDialog.Font
            If FontDialog.Font.Bold Then
                SchriftstilFettETCheckBox.CheckState = CheckState.Checked
            Else
                SchriftstilFettETCheckBox.CheckState = CheckState.Unchecked
            End If
            If FontDialog.Font.Italic Then
                SchriftstilKursivETCheckBox.CheckState = CheckState.Checked
            Else
                SchriftstilKursivETCheckBox.CheckState = CheckState.Unchecked
            End If
            If FontDialog.Font.Underline Then
                UnterstrichenETCheckBox.CheckState = CheckState.Checked
            Else
                UnterstrichenETCheckBox.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub FontColorButtonVT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColorButtonVT.Click
        ' Seeds the colour dialog with the current text colour.
        ColorDialog1.Color = RichTextBoxVorText.ForeColor
        ' The dialog result is kept in the form's own DialogResult property and compared with OK,
        ' so Cancel leaves colour and stored text unchanged.
        Me.DialogResult = ColorDialog1.ShowDialog

        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            RichTextBoxVorText.ForeColor = ColorDialog1.Color
            ' Stores the colour as the signed ARGB integer in decimal text, the format Load turns
            ' back into a Color through Val, CInt and FromArgb.
            FarbeVTTextBox.Text = CStr(ColorDialog1.Color.ToArgb)
            FarbeVTTextBox.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub FontColorButtonET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontColorButtonET.Click
        ' Same flow as FontColorButtonVT_Click, applied to the closing-text colour and
        ' FarbeETTextBox.
        ColorDialog1.Color = RichTextBoxEndText.ForeColor
        Me.DialogResult = ColorDialog1.ShowDialog
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            RichTextBoxEndText.ForeColor = ColorDialog1.Color
            FarbeETTextBox.Text = CStr(ColorDialog1.Color.ToArgb)
            FarbeETTextBox.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ButtonEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnde.Click
        ' Leaves without copying anything to Positionserfassung. The explicit re-enable is
        ' repeated by the FormClosing handler that Close raises.
        Positionserfassung.Enabled = True
        Close()
    End Sub
End Class
