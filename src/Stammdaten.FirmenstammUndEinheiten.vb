Partial Public Class Stammdaten
    Inherits System.Windows.Forms.Form

#Region "Daten laden"

    ''' <summary>
    ''' Fills the SFDataDataSet tables that the tabs bind to, plus the customer and licence tables
    ''' of their own DataSets. The Mail row and the mode are set up only after all tables are
    ''' filled.
    ''' </summary>
    Private Sub Stammdaten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        Me.METableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
        Me.SperrKZTableAdapter.Fill(Me.SFDataDataSet.SperrKZ)
        Me.ZahlartenTableAdapter.Fill(Me.SFDataDataSet.Zahlarten)
        Me.BenutzerTableAdapter.Fill(Me.SFDataDataSet.Benutzer)
        Me.ActiveUserTableAdapter.Fill(Me.SFDataDataSet.ActiveUser)
        Me.TextbausteineTableAdapter.Fill(Me.SFDataDataSet.Textbausteine)
        Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)
        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)
        Me.MailTableAdapter.Fill(Me.SFDataDataSet.Mail)
        Me.SMTPServerTableAdapter.Fill(Me.SFDataDataSet.SMTPServer)
        'Lizenzdaten nur anzeigen
        Me.KundenTableAdapter.Fill(Me.KDBDataSet.Kunden)
        Me.LizenzTableAdapter.Fill(Me.LizDataSet.Lizenz)
        'Ohne Mailsatz hat der Mailer nichts zu lesen, also einen leeren Satz zum Ausfüllen anlegen
        If MailBindingSource.Count = 0 Then MailBindingSource.AddNew()
        ' The Kürzel and Nr uniqueness checks stay off until UserNeuButton switches them on.
        ModusNeu = False
        CheckStateBindung.Anmelden(Me)
    End Sub

    Private Sub EndeButton_Click(sender As Object, e As EventArgs) Handles EndeButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A click on the tab control closes both lookup popups, so neither stays open over another
    ''' tab.
    ''' </summary>
    Private Sub Tabcontrol1_Click(sender As Object, e As EventArgs) Handles Tabcontrol1.Click
        'Auswahllisten schließen
        DataGridView8.Hide()
        DataGridView9.Hide()
    End Sub

    Private Sub Tabcontrol1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Tabcontrol1.SelectedIndexChanged
        ' Tax rates and payment terms may have been changed on the Einheiten tab, so the texts
        ' shown beside the company's numbers are looked up again.
        If Tabcontrol1.SelectedTab Is Firmenstamm Then
            SteuersatzNrTextBox_TextChanged(sender, e)
            StandardZBNrTextBox_TextChanged(sender, e)
        End If
    End Sub

#End Region

#Region "Hilfsroutinen Speichern/Löschen/Abbrechen"

    ''' <summary>
    ''' Saves every change of the DataSet, as all lookup tables share the one TableAdapterManager.
    ''' Returns False when the database refused the change; the rows then keep the user's input.
    ''' </summary>
    Private Function Speichern(ByVal Quelle As BindingSource) As Boolean
        ' Validate pushes the value of the focused control into its binding. EndEdit then commits
        ' the current row's pending edit. Only after both does UpdateAll see the change; without
        ' them the last typed value would not be sent.
        Try
            Me.Validate()
            Quelle.EndEdit()
            ' UpdateAll takes the whole DataSet, so pending changes from other tabs are written in
            ' the same call as the caller's table.
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Speichern OK")
            Return True
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            ' The message suggests a duplicate number as the cause, and the actual exception text
            ' is added below it.
            MessageBox.Show("Speichern fehlgeschlagen! Jede Nummer darf nur einmal vorkommen!" _
                            & vbNewLine & ex.Message)
            Return False
        End Try
    End Function

    Private Function Löschen(ByVal Quelle As BindingSource) As Boolean
        ' With no current row, nothing is asked and False is returned. If the user cancels, the
        ' row is left untouched.
        If Quelle.Current Is Nothing Then Return False
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        If MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Return False
        ' RemoveCurrent marks the row deleted; UpdateAll sends the delete to the database.
        Quelle.RemoveCurrent()
        Try
            Me.Validate()
            Quelle.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            MsgBox("Satz gelöscht")
            Return True
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Löschen fehlgeschlagen")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' CancelEdit drops the pending edit of the current row. RejectChanges then reverts every
    ''' change to the table since its last accepted state, including added rows and edits to other
    ''' rows.
    ''' </summary>
    Private Sub Abbrechen(ByVal Quelle As BindingSource, ByVal Tabelle As DataTable)
        Quelle.CancelEdit()
        Tabelle.RejectChanges()
    End Sub

    ''' <summary>
    ''' The next free number of a lookup table: the highest one plus 1, or 1 on an empty table.
    ''' </summary>
    Private Function NächsteNr(ByVal Tabelle As DataTable, ByVal Spalte As String) As Integer
        ' Compute returns DBNull when the table has no rows. Gaps are not reused: with Nr values
        ' 1, 2 and 5, Max is 5 and the result is 6.
        Dim Max As Object = Tabelle.Compute("Max(" & Spalte & ")", "")
        If IsDBNull(Max) Then Return 1
        Return CInt(Max) + 1
    End Function

    Private Sub Neu(ByVal Quelle As BindingSource, ByVal Tabelle As DataTable, ByVal Spalte As String)
        ' The number is fetched before AddNew, so the new row, which has no number yet, plays no
        ' part in the maximum.
        Dim Nr As Integer = NächsteNr(Tabelle, Spalte)
        Dim Zeile As DataRowView = Quelle.AddNew() 'neue Zeile übergeben
        Zeile(Spalte) = Nr
        ' AddNew normally makes the new row current. MoveLast is only needed when it did not, so
        ' that the bound fields show the new row.
        If Quelle.Current IsNot Zeile Then Quelle.MoveLast()
    End Sub

    ''' <summary>
    ''' One handler serves five grids. It shows the conversion error instead of the grid's own error
    ''' dialog, and it does not change any setting of the event.
    ''' </summary>
    Private Sub DataGridView_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError, DataGridView2.DataError, DataGridView3.DataError, DataGridView5.DataError, DataGridView10.DataError
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        MessageBox.Show(e.Exception.Message & vbNewLine & "Drücken Sie 'ESC' zum Verlassen.")
    End Sub

#End Region

#Region "Firmenstamm"

    ''' <summary>
    ''' The company row is saved without a refill, and the result of Speichern is not used.
    ''' </summary>
    Private Sub SpeichernButton_Click(sender As Object, e As EventArgs) Handles SpeichernButton.Click
        Speichern(FirmaBindingSource)
    End Sub

    Private Sub SteuersatzNrTextBox_TextChanged(sender As Object, e As EventArgs) Handles SteuersatzNrTextBox.TextChanged
        ' With no number, the rate and text are cleared instead of querying with it.
        If Not IsNumeric(SteuersatzNrTextBox.Text) Then
            StSatzTextBox.Text = ""
            SteuerTextBox.Text = ""
            Exit Sub
        End If
        ' Both lookups run on every text change, so typing "12" queries for 1 and then for 12.
        ' Each numeric change costs two queries.
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.StSatzHolen(SteuersatzNrTextBox.Text)
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(SteuersatzNrTextBox.Text)
    End Sub

    Private Sub StandardZBNrTextBox_TextChanged(sender As Object, e As EventArgs) Handles StandardZBNrTextBox.TextChanged
        If Not IsNumeric(StandardZBNrTextBox.Text) Then
            ZBTextBox.Text = ""
            Exit Sub
        End If
        ' Like the tax number, this runs on every change that leaves the text numeric.
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(StandardZBNrTextBox.Text)
    End Sub

    Private Sub STSuchButton_Click(sender As Object, e As EventArgs) Handles STSuchButton.Click
        ' The lookup grid is shown as a popup under the field. Double-clicking a row fills the
        ' fields and hides it again.
        DataGridView8.Location = New Point(360, 35)
        DataGridView8.Size = New Size(340, 150)
        DataGridView8.Show()
        DataGridView8.BringToFront()
    End Sub

    Private Sub ZBSuchButton_Click(sender As Object, e As EventArgs) Handles ZBSuchButton.Click
        DataGridView9.Location = New Point(360, 61)
        DataGridView9.Size = New Size(340, 150)
        DataGridView9.Show()
        DataGridView9.BringToFront()
    End Sub

    Private Sub DataGridView8_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        ' Cell 0 of the chosen row holds the number that is passed to all three queries. Setting
        ' this text fires SteuersatzNrTextBox_TextChanged, which fills the rate and text boxes.
        ' The next two lines then set both boxes again from SteuerSatzHolen and SteuerTextHolen.
        SteuersatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(CInt(DataGridView8.CurrentRow.Cells(0).Value))
        StSatzTextBox.Text = SteuerSaetzeTableAdapter.SteuerSatzHolen(CInt(DataGridView8.CurrentRow.Cells(0).Value))
        SteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(CInt(DataGridView8.CurrentRow.Cells(0).Value))
        DataGridView8.Hide()
    End Sub

    Private Sub DataGridView9_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView9.CellDoubleClick
        ' The number is converted with CShort here, unlike the CInt of the tax popup. Setting the
        ' text also fires StandardZBNrTextBox_TextChanged, so ZBTextHolen runs twice.
        StandardZBNrTextBox.Text = ZahlungsbedingungenTableAdapter.NrHolen(CShort(DataGridView9.CurrentRow.Cells(0).Value))
        ZBTextBox.Text = ZahlungsbedingungenTableAdapter.ZBTextHolen(CShort(DataGridView9.CurrentRow.Cells(0).Value))
        DataGridView9.Hide()
    End Sub

    ''' <summary>
    ''' Leaving the popup with the mouse closes it without taking over any value.
    ''' </summary>
    Private Sub DataGridView8_MouseLeave(sender As Object, e As EventArgs) Handles DataGridView8.MouseLeave
        DataGridView8.Hide()
    End Sub

    Private Sub DataGridView9_MouseLeave(sender As Object, e As EventArgs) Handles DataGridView9.MouseLeave
        DataGridView9.Hide()
    End Sub

    ''' <summary>
    ''' The dialog opens at the folder already in the field, and a cancelled dialog leaves the field
    ''' unchanged.
    ''' </summary>
    Private Sub PfadSuchen(ByVal Feld As TextBox)
        FolderBrowserDialog1.SelectedPath = Feld.Text
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Feld.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ButtonSuchBildPfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchBildPfad.Click
        PfadSuchen(BildpfadTextBox)
    End Sub

    Private Sub ButtonSuchFormPfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchFormPfad.Click
        PfadSuchen(FormularpfadTextBox)
    End Sub

    Private Sub ButtonSuchAuswertPfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchAuswertPfad.Click
        PfadSuchen(AuswertungpfadTextBox)
    End Sub

    Private Sub ButtonSuchVorgArchPfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchVorgArchPfad.Click
        PfadSuchen(VorgangsArchivpfadTextBox)
    End Sub

    Private Sub ButtonSuchDokArchPfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchDokArchPfad.Click
        PfadSuchen(DokumentenArchivpfadTextBox)
    End Sub

    Private Sub ButtonSuchBackuppfad_Click(sender As Object, e As EventArgs) Handles ButtonSuchBackuppfad.Click
        PfadSuchen(BackuppfadTextBox)
    End Sub

#End Region

#Region "Einheiten: Steuersätze, Zahlungsbedingungen, Mengeneinheiten, Sperrkennzeichen"

    ''' <summary>
    ''' Each of the four unit tables follows the same pattern: Neu numbers the row, a save is
    ''' followed by a refill, a delete is followed by a refill, and a cancel reverts the table.
    ''' </summary>
    Private Sub STNeuButton_Click(sender As Object, e As EventArgs) Handles STNeuButton.Click
        Neu(SteuerSaetzeBindingSource, Me.SFDataDataSet.SteuerSaetze, "Nr")
    End Sub

    Private Sub STSpeichernButton_Click(sender As Object, e As EventArgs) Handles STSpeichernButton.Click
        ' Reloads after saving so new rows get the IDs the database gave them.
        If Speichern(SteuerSaetzeBindingSource) Then Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
    End Sub

    Private Sub STLöschButton_Click(sender As Object, e As EventArgs) Handles STLöschButton.Click
        ' The result of Löschen is ignored, so the table is refilled after a cancelled or failed
        ' delete as well.
        Löschen(SteuerSaetzeBindingSource)
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
    End Sub

    Private Sub STAbbruchButton_Click(sender As Object, e As EventArgs) Handles STAbbruchButton.Click
        ' Unlike the user tab, cancelling here only reverts the table, since these tables have no
        ' mode or field locking.
        Abbrechen(SteuerSaetzeBindingSource, Me.SFDataDataSet.SteuerSaetze)
    End Sub

    Private Sub ZBNeuButton_Click(sender As Object, e As EventArgs) Handles ZBNeuButton.Click
        Neu(ZahlungsbedingungenBindingSource, Me.SFDataDataSet.Zahlungsbedingungen, "Nr")
    End Sub

    Private Sub ZBSpeichernButton_Click(sender As Object, e As EventArgs) Handles ZBSpeichernButton.Click
        If Speichern(ZahlungsbedingungenBindingSource) Then Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
    End Sub

    Private Sub ZBLoeschButton_Click(sender As Object, e As EventArgs) Handles ZBLoeschButton.Click
        Löschen(ZahlungsbedingungenBindingSource)
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
    End Sub

    Private Sub ZBAbbrechButton_Click(sender As Object, e As EventArgs) Handles ZBAbbrechButton.Click
        Abbrechen(ZahlungsbedingungenBindingSource, Me.SFDataDataSet.Zahlungsbedingungen)
    End Sub

    Private Sub NeuMEButton_Click(sender As Object, e As EventArgs) Handles NeuMEButton.Click
        Neu(MEinheitenBindingSource, Me.SFDataDataSet.MEinheiten, "Nr")
    End Sub

    Private Sub SpeichernMEButton_Click(sender As Object, e As EventArgs) Handles SpeichernMEButton.Click
        If Speichern(MEinheitenBindingSource) Then Me.METableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
    End Sub

    Private Sub LöschMEButton_Click(sender As Object, e As EventArgs) Handles LöschMEButton.Click
        Löschen(MEinheitenBindingSource)
        Me.METableAdapter.Fill(Me.SFDataDataSet.MEinheiten)
    End Sub

    Private Sub MEAbbruchButton_Click(sender As Object, e As EventArgs) Handles MEAbbruchButton.Click
        Abbrechen(MEinheitenBindingSource, Me.SFDataDataSet.MEinheiten)
    End Sub

    Private Sub NeuSKZButton_Click(sender As Object, e As EventArgs) Handles NeuSKZButton.Click
        Neu(SperrKZBindingSource, Me.SFDataDataSet.SperrKZ, "Nr")
    End Sub

    Private Sub SpeichernSKZButton_Click(sender As Object, e As EventArgs) Handles SpeichernSKZButton.Click
        If Speichern(SperrKZBindingSource) Then Me.SperrKZTableAdapter.Fill(Me.SFDataDataSet.SperrKZ)
    End Sub

    Private Sub LöschSKZButton_Click(sender As Object, e As EventArgs) Handles LöschSKZButton.Click
        Löschen(SperrKZBindingSource)
        Me.SperrKZTableAdapter.Fill(Me.SFDataDataSet.SperrKZ)
    End Sub

    Private Sub SKZAbbruchButton_Click(sender As Object, e As EventArgs) Handles SKZAbbruchButton.Click
        Abbrechen(SperrKZBindingSource, Me.SFDataDataSet.SperrKZ)
    End Sub

    Private Sub ButtonSortieren_Click(sender As Object, e As EventArgs) Handles ButtonSortieren.Click
        'Nach Nummer sortieren
        SteuerSaetzeBindingSource.Sort = "Nr"
        ZahlungsbedingungenBindingSource.Sort = "Nr"
        MEinheitenBindingSource.Sort = "Nr"
        SperrKZBindingSource.Sort = "Nr"
    End Sub

    Private Sub ZANeuButton_Click(sender As Object, e As EventArgs) Handles ZANeuButton.Click
        ' Payment types get no number from NächsteNr; the added row is only made current.
        ZahlartenBindingSource.AddNew()
        ZahlartenBindingSource.MoveLast()
    End Sub

    Private Sub ZASpeichernButton_Click(sender As Object, e As EventArgs) Handles ZASpeichernButton.Click
        If Speichern(ZahlartenBindingSource) Then Me.ZahlartenTableAdapter.Fill(Me.SFDataDataSet.Zahlarten)
    End Sub

#End Region

End Class
