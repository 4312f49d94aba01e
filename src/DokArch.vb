' Shows one customer archive document or creates a new one from a template, using shared state on
' the Kundenstamm form (DokNeu, DateiTyp, KundeArchiv and its grids). Load branches on DokNeu. An
' existing row is loaded by its ID and previewed in the browser when its type is viewable. A new
' document first gets a database row and a generated file name. ButtonDokNeu then copies the
' chosen template into the customer folder and clears DokNeu, and FormClosing relies on that flag:
' a row still marked new is deleted, otherwise the edited fields are written back.
Imports System.IO
Public Class DokArch
    ''' <summary>
    ''' Read once when the form is created. The template search and the copy target in
    ''' ButtonDokNeu_Click are built from it, while the preview and ButtonÖffnen use
    ''' Kundenstamm.KundeArchiv instead.
    ''' </summary>
    Private Verzeichnis As String = Kundenstamm.FirmaTableAdapter.HolenDokArchPfad
    Private FileName As String
    Private FileInform As FileInfo
    Private FileXtention As String
    Private Vorlage As String
    Private Sub DokArchivBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.DokArchivBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)

    End Sub
    ''' <summary>
    ''' StandardOrdner anzeigen oder Vorlagen Ordner anzeigen
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DokArch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo is filled by moving the binding source and reading cell 0 of the grid's
        ' current row, so it depends on the grid row following MoveNext. Afterwards the source
        ' stands on its last row.
        Kundenstamm.DokArtenBindingSource.MoveFirst()
        'DokArt ComboBox füllen
        DokArtComboBox.Items.Clear()
        For i = 0 To Kundenstamm.DokArtenBindingSource.Count - 1
            DokArtComboBox.Items.Add(i)
            DokArtComboBox.Items.Item(i) = Kundenstamm.DokArtenDataGridView.CurrentRow.Cells(0).Value
            Kundenstamm.DokArtenBindingSource.MoveNext()
        Next i
        '
        If Kundenstamm.DokNeu = False Then
            DokArchivTableAdapter.FillByID(SFDataDataSet.DokArchiv, Kundenstamm.DokArchivDataGridView.CurrentRow.Cells("IDA").Value)
            ' InStr only tests whether the type is a substring of the list, so ".jpeg" and ".txt"
            ' both match. The empty check is needed because InStr with an empty search string
            ' returns 1.
            If Kundenstamm.DateiTyp <> "" AndAlso InStr(".pdf.png.jpg.jpeg.bmp.txt", Kundenstamm.DateiTyp.ToLower) <> 0 Then
                WebBrowser1.Show()
                ' The preview is a file URI built from the customer archive folder and the file
                ' name stored in the selected row.
                WebBrowser1.Url = New System.Uri(Kundenstamm.KundeArchiv & "\" & Kundenstamm.DokArchivDataGridView.CurrentRow.Cells("DateinameA").Value)
            ElseIf InStr(".docx.doc.odt.rtf.odg", Kundenstamm.DateiTyp.ToLower) <> 0 Then
                WebBrowser1.Hide()
            Else
                WebBrowser1.Hide()

            End If
        Else
            ButtonÖffnen.Hide()
            ButtonDokNeu.Show()
            ListBoxVorlagen.Show()
            ListBoxVorlagen.Items.Clear()
            Label1.Show()
            Dim file As String
            Dim i As Integer = 0
            ' The search is recursive, but only the bare file name of each template whose
            ' extension matches DateiTyp is listed, so the subfolder is dropped.
            For Each file In My.Computer.FileSystem.GetFiles _
            (Kundenstamm.FirmaTableAdapter.HolenDokArchPfad & "\Vorlagen\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories)

                FileName = My.Computer.FileSystem.GetName(file)
                FileInform = My.Computer.FileSystem.GetFileInfo(file)
                FileXtention = FileInform.Extension
                ' This is a case-insensitive comparison that includes the dot, so DateiTyp must have
                ' the form ".docx".
                If String.Equals(FileXtention, Kundenstamm.DateiTyp, StringComparison.OrdinalIgnoreCase) Then
                    ListBoxVorlagen.Items.Add(i)
                    ListBoxVorlagen.Items.Item(i) = FileName
                    i = i + 1
                    ButtonDokNeu.Enabled = True
                End If
            Next
            If ListBoxVorlagen.Items.Count > 0 Then
                ListBoxVorlagen.SetSelected(0, True)
            Else
                ' Without a matching template the load ends here, so no archive row is inserted
                ' and the name fields stay unfilled.
                Exit Sub
            End If

            Kundenstamm.DokArtenBindingSource.MoveFirst()
            'DokArt ComboBox füllen
            DokArtComboBox.Items.Clear()
            For i = 0 To Kundenstamm.DokArtenBindingSource.Count - 1
                DokArtComboBox.Items.Add(i)
                DokArtComboBox.Items.Item(i) = Kundenstamm.DokArtenDataGridView.CurrentRow.Cells(0).Value
                Kundenstamm.DokArtenBindingSource.MoveNext()
            Next i
            Vorlage = ListBoxVorlagen.Items.Item(0)
            ' The DateiTyp length is cut off the template name, e.g. "Angebot.docx" with ".docx"
            ' gives "Angebot".
            BezeichnungTextBox.Text = Mid(ListBoxVorlagen.Items.Item(0), 1, Len(ListBoxVorlagen.Items.Item(0)) - Len(Kundenstamm.DateiTyp))
            ' The parts are zero-padded, so 1:23:04 and 12:03:04 give different names. Only the
            ' first 8 characters of Bezeichnung are kept.
            DateinameTextBox.Text = Mid(BezeichnungTextBox.Text, 1, 8) & DateTime.Today.Year.ToString & DateTime.Today.Month.ToString("00") & DateTime.Today.Day.ToString("00") & Date.Now.Hour.ToString("00") + Date.Now.Minute.ToString("00") + Date.Now.Second.ToString("00") + Kundenstamm.DateiTyp
            ' The row exists from here on. If no file is copied from the template, FormClosing
            ' deletes it again.
            Kundenstamm.DokArchivTableAdapter.InsertArchEintrag(Kundenstamm.KNrTextBox.Text, BezeichnungTextBox.Text, "", DateinameTextBox.Text, Date.Today.ToShortDateString, "")
            Kundenstamm.DokArchivTableAdapter.Fill(Me.SFDataDataSet.DokArchiv, Kundenstamm.KNrTextBox.Text)
            Kundenstamm.DokArchivBindingSource.MoveLast()
            ' HolenID supplies the ID of the new row. FillByID then loads just that record, so the
            ' bound fields show it and FormClosing can delete or update it by IDTextBox.
            IDTextBox.Text = Kundenstamm.DokArchivTableAdapter.HolenID
            DokArchivTableAdapter.FillByID(Me.SFDataDataSet.DokArchiv, IDTextBox.Text)
        End If

    End Sub

    Private Sub DokArch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Kundenstamm.DokNeu = True Then
                ' DokNeu is still True only if ButtonDokNeu was never clicked, so the placeholder
                ' row from Load is removed. Exceptions from either call are swallowed, so closing
                ' goes on.
                DokArchivTableAdapter.DeleteArchEintrag(IDTextBox.Text)
            Else
                DokArchivTableAdapter.UpdateArcheintrag(KNrTextBox.Text, BezeichnungTextBox.Text, DokArtComboBox.SelectedItem, DateinameTextBox.Text, DatumDateTimePicker.Value.ToShortDateString, BemerkungTextBox.Text, IDTextBox.Text)
            End If
        Catch ex As Exception

        End Try
        Kundenstamm.DokNeu = False
        ButtonÖffnen.Show()
        ButtonDokNeu.Hide()
        ListBoxVorlagen.Hide()
        Label1.Hide()
    End Sub

    Private Sub ButtonÖffnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonÖffnen.Click
        Oeffnen.Anzeigen(Kundenstamm.KundeArchiv & "\" & DateinameTextBox.Text)
    End Sub

    Private Sub ButtonDokNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDokNeu.Click
        ' The name is rebuilt when it no longer begins with the whole Bezeichnung, e.g. after the
        ' user edited it. Only 8 characters go into the name, so a Bezeichnung longer than 8
        ' characters always fails this test.
        If Not Mid(DateinameTextBox.Text, 1, Len(BezeichnungTextBox.Text)) = BezeichnungTextBox.Text Then
            DateinameTextBox.Text = Mid(BezeichnungTextBox.Text, 1, 8) & DateTime.Today.Year.ToString & DateTime.Today.Month.ToString("00") & DateTime.Today.Day.ToString("00") & Date.Now.Hour.ToString("00") + Date.Now.Minute.ToString("00") + Date.Now.Second.ToString("00") + Kundenstamm.DateiTyp

        End If
        Vorlage = ListBoxVorlagen.SelectedItem
        ' The selected name serves as a search pattern, and the first hit anywhere below Vorlagen
        ' is used. An empty result throws at the index.
        Dim VorlagePfad As String = My.Computer.FileSystem.GetFiles(Verzeichnis & "\Vorlagen\", Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, Vorlage)(0)
        ' The timestamp down to the second keeps target names apart, because CopyFile without the
        ' overwrite argument throws if the target already exists.
        My.Computer.FileSystem.CopyFile(VorlagePfad, Verzeichnis & "\Kunden\" & KNrTextBox.Text & "\" & DateinameTextBox.Text)
        Oeffnen.Anzeigen(Verzeichnis & "\Kunden\" & KNrTextBox.Text & "\" & DateinameTextBox.Text)
        ' Clearing DokNeu makes FormClosing update the row instead of deleting it.
        Kundenstamm.DokNeu = False
        ButtonÖffnen.Show()
        ButtonDokNeu.Hide()
        ListBoxVorlagen.Hide()
        Label1.Hide()
    End Sub
End Class
