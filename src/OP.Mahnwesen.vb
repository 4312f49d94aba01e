Partial Public Class OP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid of open items; the DataGridViewTextBoxColumn4 cell of its current row is the key that
    ''' UpdateOPMahnstufe stores the new level under.
    ''' </summary>
    Friend WithEvents DataGridViewMW As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' FileName, FileInform and FileXtention hold the file that Listboxfüllen is looking at.
    ''' </summary>
    Private FileName As String
    Private FileInform As System.IO.FileInfo
    Private FileXtention As String
    ''' <summary>
    ''' Folder that Listboxfüllen searches for .frx report forms; every checkbox handler builds its
    ''' search path from it.
    ''' </summary>
    Private verzeichnis As String
    ''' <summary>
    ''' Level the open-item list is filled for: 0 for the statement and the first level, 1 and 2 for
    ''' the next levels, 3 for the legal case. After a print, the list is refilled with the same
    ''' level.
    ''' </summary>
    Dim Mahnstufe As Integer
    ''' <summary>
    ''' When True, the print button opens the report designer and does not change the level or date.
    ''' The click handler sets it back to False.
    ''' </summary>
    Dim Design As Boolean
   
    Private Sub ButtonMahnDruck_Click_1(sender As Object, e As EventArgs) Handles ButtonMahnDruck.Click
        ' The level and dunning date change only when a letter is made, not from the Designer button.
        If Design = False Then
            ' A statement or legal case keeps the current level, so the new-level box takes the
            ' old value. Otherwise the new level is stored. For example, with CheckBoxMS1 checked,
            ' TextBoxMSNeu holds 2 and MahnstufeTextBox becomes 2.
            If CheckBoxKontoAuszug.Checked = True Or CheckBoxrechtsfall.Checked = True Then
                TextBoxMSNeu.Text = MahnstufeTextBox.Text
            Else
                MahnstufeTextBox.Text = TextBoxMSNeu.Text
            End If
            ' Needs a current row; the checkbox handlers disable this button while the grid is
            ' empty.
            BuchungenTableAdapter.UpdateOPMahnstufe(MahnstufeTextBox.Text, Today.Date, DataGridViewMW.CurrentRow.Cells("DataGridViewTextBoxColumn4").Value)
        End If
        ' The parameters are set before Design or Show, so that the report reads them.
        ReportParamErmittelnSetzen()



        If Design = True Then
            Report1.Design()
        Else
            Report1.Show()
        End If



        ' Refilling with the same level reloads the list from the database after the update.
        ' ClearSelection leaves no row highlighted.
        BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
        DataGridViewMW.ClearSelection()
        Design = False
    End Sub

    ''' <summary>
    ''' The file name is lower-cased before the search but Kriterium is not, so every caller passes
    ''' lower-case text. With "" InStr returns 1, so every .frx file is listed.
    ''' </summary>
    Private Sub Listboxfüllen(ByVal Kriterium)
        ListBoxFormulare.Items.Clear()
        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                   verzeichnis & "\", FileIO.SearchOption.SearchTopLevelOnly)

            FileName = My.Computer.FileSystem.GetName(foundFile)
            FileInform = My.Computer.FileSystem.GetFileInfo(foundFile)
            FileXtention = FileInform.Extension
            If FileXtention.ToLower = ".frx" And InStr(FileName.ToLower, Kriterium) > 0 Then
                ListBoxFormulare.Items.Add(FileName)
            End If
        Next
        ' Selecting the first form means the print button always has a form to use.
        If ListBoxFormulare.Items.Count > 0 Then
            ListBoxFormulare.SelectedIndex = 0
        End If

        ' This only ever disables the button; each caller decides afterwards whether to enable it.
        If ListBoxFormulare.Items.Count = 0 Then
            ButtonMahnDruck.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The five checkboxes act as one choice: checking one unchecks the others. The handlers of the
    ''' unchecked boxes return at once, because they act only when Checked is True.
    ''' </summary>
    Private Sub CheckBoxKontoAuszug_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxKontoAuszug.CheckedChanged
        If CheckBoxKontoAuszug.Checked = True Then
            CheckBoxMS0.Checked = False
            CheckBoxMS1.Checked = False
            CheckBoxMS2.Checked = False
            CheckBoxrechtsfall.Checked = False
            Mahnstufe = 0
            ' For a statement, the new level stays the level already shown.
            TextBoxMSNeu.Text = MahnstufeTextBox1.Text
            Listboxfüllen("ko")
            BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
            If DataGridViewMW.RowCount > 0 Then
                ' Due date minus today. A due date of the 10th checked on the 15th gives -5, which
                ' TextChanged shows in red. This runs only when the grid has a row to read the
                ' date from.
                TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days
            End If
            ' Enabled by grid rows first, then disabled again below if no form matched, so both
            ' conditions must hold.
            If DataGridViewMW.RowCount = 0 Then
                ButtonMahnDruck.Enabled = False
            Else : ButtonMahnDruck.Enabled = True
            End If
            If ListBoxFormulare.Items.Count = 0 Then
                ButtonMahnDruck.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBoxMS0_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMS0.CheckedChanged
        If CheckBoxMS0.Checked = True Then
            CheckBoxKontoAuszug.Checked = False
            CheckBoxMS1.Checked = False
            CheckBoxMS2.Checked = False
            CheckBoxrechtsfall.Checked = False
            ButtonMahnDruck.Enabled = True
            Mahnstufe = 0
            ' Each level is given the next level and the forms for it: 0 gets "mahnung1", 1 gets
            ' "mahnung2" and 2 gets "mahnung3".
            TextBoxMSNeu.Text = 1
            Listboxfüllen("mahnung1")
            BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
            If DataGridViewMW.RowCount > 0 Then
                TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days
            End If
            If DataGridViewMW.RowCount = 0 Then
                ButtonMahnDruck.Enabled = False
            Else : ButtonMahnDruck.Enabled = True
            End If
            If ListBoxFormulare.Items.Count = 0 Then
                ButtonMahnDruck.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBoxMS1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMS1.CheckedChanged
        If CheckBoxMS1.Checked = True Then
            CheckBoxKontoAuszug.Checked = False
            CheckBoxMS0.Checked = False
            CheckBoxMS2.Checked = False
            CheckBoxrechtsfall.Checked = False
            ButtonMahnDruck.Enabled = True
            Mahnstufe = 1
            TextBoxMSNeu.Text = 2
            Listboxfüllen("mahnung2")
            BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
            If DataGridViewMW.RowCount > 0 Then
                TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days
            End If
            If DataGridViewMW.RowCount = 0 Then
                ButtonMahnDruck.Enabled = False
            Else : ButtonMahnDruck.Enabled = True
            End If
            If ListBoxFormulare.Items.Count = 0 Then
                ButtonMahnDruck.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBoxMS2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMS2.CheckedChanged
        If CheckBoxMS2.Checked = True Then
            CheckBoxKontoAuszug.Checked = False
            CheckBoxMS0.Checked = False
            CheckBoxMS1.Checked = False
            CheckBoxrechtsfall.Checked = False
            ButtonMahnDruck.Enabled = True
            Mahnstufe = 2
            TextBoxMSNeu.Text = 3
            Listboxfüllen("mahnung3")
            BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
            If DataGridViewMW.RowCount > 0 Then
                TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days
            End If
            If DataGridViewMW.RowCount = 0 Then
                ButtonMahnDruck.Enabled = False
            Else : ButtonMahnDruck.Enabled = True
            End If
            If ListBoxFormulare.Items.Count = 0 Then
                ButtonMahnDruck.Enabled = False
            End If
        End If
    End Sub

    Private Sub CheckBoxrechtsfall_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxrechtsfall.CheckedChanged
        If CheckBoxrechtsfall.Checked = True Then
            CheckBoxKontoAuszug.Checked = False
            CheckBoxMS0.Checked = False
            CheckBoxMS1.Checked = False
            CheckBoxMS2.Checked = False
            ' The legal case lists level-3 items, keeps their level and offers every form.
            Mahnstufe = 3
            TextBoxMSNeu.Text = MahnstufeTextBox1.Text
            Listboxfüllen("")
            BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, Mahnstufe)
            If DataGridViewMW.RowCount > 0 Then
                TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days
            End If
            If DataGridViewMW.RowCount = 0 Then
                ButtonMahnDruck.Enabled = False
            Else : ButtonMahnDruck.Enabled = True
            End If
            If ListBoxFormulare.Items.Count = 0 Then
                ButtonMahnDruck.Enabled = False
            End If
        End If
    End Sub

    Private Sub TextBoxTageÜberfällig_TextChanged(sender As Object, e As EventArgs) Handles TextBoxTageÜberfällig.TextChanged
        ' Zero or more days means the due date has not passed: green. A negative count means
        ' overdue: red.
        If CInt(TextBoxTageÜberfällig.Text) >= 0 Then
            TextBoxTageÜberfällig.BackColor = Color.LightGreen
            TextBoxTageÜberfällig.ForeColor = Color.Black
        Else
            TextBoxTageÜberfällig.BackColor = Color.Red
            TextBoxTageÜberfällig.ForeColor = Color.White
        End If
    End Sub
End Class
