Partial Public Class Faktura
    Inherits System.Windows.Forms.Form

    'Vorgangsart der Liste und Zustand des aktuellen Vorgangs, Positionserfassung liest sie
    Public VArt As String = ""
    ''' <summary>
    ''' Set by VorgangAnzeigen for the current row and reset to False whenever no Vorgang with a
    ''' number is selected. The delete handler refuses while any of them is True.
    ''' </summary>
    Public NetLock, ROW, VorgAbgeschlossen As Boolean

    ''' <summary>
    ''' The lookup tables are filled first. Clearing and then selecting index 0 raises
    ''' SelectedIndexChanged even when the first entry was already selected, so the list of the
    ''' first Vorgangsart is loaded on every start. The list needs at least one entry, or
    ''' SetSelected throws.
    ''' </summary>
    Private Sub Faktura_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Me.LinksTableAdapter.Fill(Me.SFDataDataSet.Links)
        Me.SteuerSaetzeTableAdapter.Fill(Me.SFDataDataSet.SteuerSaetze)
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        ListBox1.ClearSelected()
        ListBox1.SetSelected(0, True)
    End Sub

    ''' <summary>
    ''' Closing the form removes every lock row held under this PC's name, whichever Vorgang it
    ''' belongs to.
    ''' </summary>
    Private Sub Faktura_Close(sender As Object, e As System.EventArgs) Handles Me.FormClosing
        NetLocksFreigeben()
    End Sub

    ' Vorgangsart gewählt
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' ClearSelected (in Load and in VorgangUebertragen) raises this event with no item.
        ' Leaving then avoids a reload without a Vorgangsart.
        If ListBox1.SelectedItem Is Nothing Then Exit Sub
        VArt = ListBox1.SelectedItem
        VorgaengeFuellen()
    End Sub

    ' Vorgänge der Vorgangsart laden, gefiltert nach abgeschlossen und Volltext
    Private Sub VorgaengeFuellen()
        ' Both tables are reloaded from the database, so the lock check in VorgangAnzeigen sees
        ' locks that other PCs set since the last load.
        Me.VorgaengeTableAdapter.Fill(Me.SFDataDataSet.Vorgaenge)
        Me.NetLocksTableAdapter.Fill(Me.SFDataDataSet.NetLocks)
        Dim Filter As String = "Vorgangsart = '" & VArt & "'"
        If CheckBoxOhneAbgeschl.Checked = True Then
            ' A NULL in abgeschlossen counts as open, so such Vorgänge stay listed.
            Filter = Filter & " AND (abgeschlossen = False OR abgeschlossen IS NULL)"
        End If
        ' Escapes the search text for a DataView LIKE: quotes are doubled, and [ and * are wrapped
        ' in brackets so they match literally. The [ is replaced first; if it were replaced after
        ' *, "A*" would become "A[[]*]" instead of "A[*]".
        Dim Fragment As String = Replace(Replace(Replace(FragmentTextBox.Text, "'", "''"), "[", "[[]"), "*", "[*]")
        If Fragment <> "" Then
            ' Vorgangsnummer and KundenNr are converted to text so LIKE can search them. A match
            ' in any of the six columns keeps the row.
            Filter = Filter & " AND (Convert(Vorgangsnummer, 'System.String') LIKE '%" & Fragment & "%' OR Convert(KundenNr, 'System.String') LIKE '%" & Fragment &
                "%' OR Name1 LIKE '%" & Fragment & "%' OR Name2 LIKE '%" & Fragment & "%' OR Oberbegriff LIKE '%" & Fragment & "%' OR Ort LIKE '%" & Fragment & "%')"
        End If
        ' A new filter can move the current row, so the detail view is refreshed right after.
        VorgaengeBindingSource.Filter = Filter
        VorgangAnzeigen()
    End Sub

    ' Neu laden und den Vorgang mit dieser ID wieder wählen
    Private Sub VorgaengeFuellen(ByVal ID As Object)
        ' Refilling resets the position, so callers pass the ID that was current. This puts it
        ' back if it still passes the filter.
        VorgaengeFuellen()
        VorgangWaehlen(ID)
    End Sub

    ''' <summary>
    ''' Find searches the filtered view. A Nothing or DBNull ID, or one filtered out (Find returns
    ''' -1), leaves the position as it is. The details are refreshed in every case.
    ''' </summary>
    Private Sub VorgangWaehlen(ByVal ID As Object)
        If ID IsNot Nothing AndAlso Not IsDBNull(ID) Then
            Dim Position As Integer = VorgaengeBindingSource.Find("ID", ID)
            If Position >= 0 Then VorgaengeBindingSource.Position = Position
        End If
        VorgangAnzeigen()
    End Sub

    ''' <summary>
    ''' Returns Nothing on an empty view, which the RO and abgeschlossen handlers check before doing
    ''' anything.
    ''' </summary>
    Private Function AktuelleID() As Object
        If VorgaengeBindingSource.Current Is Nothing Then Return Nothing
        Return VorgaengeBindingSource.Current("ID")
    End Function

    ' Positionen, Ertrag, Kalkfaktor und Sperren des aktuellen Vorgangs
    Private Sub VorgangAnzeigen()
        Dim Vorgang As DataRowView = VorgaengeBindingSource.Current
        ' All flags and computed boxes are reset first, so an empty view or a row without a number
        ' leaves them False and blank.
        ROW = False
        VorgAbgeschlossen = False
        NetLock = False
        AbgeschlossenCheckBox.Enabled = False
        ErtragTextBox.Text = ""
        KFTextBox.Text = ""
        ' A row without Vorgangsnummer has no positions to load, so the positions table is
        ' emptied.
        If Vorgang Is Nothing OrElse IsDBNull(Vorgang("Vorgangsnummer")) Then
            Me.SFDataDataSet.VorgangsPositionen.Clear()
            ' No row can meet this condition, so the hidden lock grid shows no lock.
            NetLocksBindingSource.Filter = "LockPC IS NULL AND LockPC IS NOT NULL"
            NetlockCheckBox.Checked = False
            Exit Sub
        End If
        ' Loads only this Vorgang's positions. VorgLöschButton and VorgangUebertragen rely on the
        ' table holding exactly these rows.
        Me.VorgangsPositionenTableAdapter.FillByVorgNrArt(Me.SFDataDataSet.VorgangsPositionen, Vorgang("Vorgangsnummer"), Vorgang("Vorgangsart"))
        ' AndAlso stops on DBNull before the comparison with True, so a NULL in RO or
        ' abgeschlossen counts as False.
        ROW = (Vorgang("RO") Is DBNull.Value = False) AndAlso Vorgang("RO") = True
        VorgAbgeschlossen = (Vorgang("abgeschlossen") Is DBNull.Value = False) AndAlso Vorgang("abgeschlossen") = True
        ' abschließen geht nur in eine Richtung
        AbgeschlossenCheckBox.Enabled = Not VorgAbgeschlossen
        ' gesperrt ist ein Vorgang, den ein anderer PC in Bearbeitung hat
        NetLocksBindingSource.Filter = "Vorgangsnummer = " & Vorgang("Vorgangsnummer") & " AND Vorgangsart = '" & Vorgang("Vorgangsart") &
            "' AND LockPC <> '" & Replace(My.Computer.Name, "'", "''") & "'"
        ' The filter set just above keeps only lock rows for this number and type whose PC name
        ' differs from this PC's, with quotes in the name doubled. Any such row, from the NetLocks
        ' load in VorgaengeFuellen, marks the Vorgang as locked.
        NetLock = NetLocksBindingSource.Count > 0
        NetlockCheckBox.Checked = NetLock
        ' Ertrag is the discounted sales sum minus the purchase sum, and the factor is their
        ' ratio: VKSummeRab 150 and EKSumme 100 give 50.00 and 1.50. With EKSumme 0 the factor box
        ' stays empty instead of dividing by zero.
        If Not IsDBNull(Vorgang("VKSummeRab")) And Not IsDBNull(Vorgang("EKSumme")) Then
            ErtragTextBox.Text = Format(Vorgang("VKSummeRab") - Vorgang("EKSumme"), "0.00")
            If Vorgang("EKSumme") <> 0 Then KFTextBox.Text = Format(Vorgang("VKSummeRab") / Vorgang("EKSumme"), "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Both selection changes and plain clicks refresh the details, the positions and the lock
    ''' state.
    ''' </summary>
    Private Sub DataGridViewVorg_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridViewVorg.SelectionChanged, DataGridViewVorg.CellClick
        VorgangAnzeigen()
    End Sub

    ''' <summary>
    ''' A double-click opens the Vorgang just as the edit button does.
    ''' </summary>
    Private Sub DataGridViewVorg_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewVorg.CellDoubleClick
        VorgBearbButton.PerformClick()
    End Sub

    ''' <summary>
    ''' The checkbox and each change of the search text both refill the list, keeping the current
    ''' Vorgang if it still passes the filter.
    ''' </summary>
    Private Sub CheckBoxOhneAbgeschl_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxOhneAbgeschl.CheckedChanged, FragmentTextBox.TextChanged
        VorgaengeFuellen(AktuelleID())
    End Sub

    ''' <summary>
    ''' Selects the whole search text so the next typing replaces it.
    ''' </summary>
    Private Sub FragmentTextBox_Click(sender As Object, e As System.EventArgs) Handles FragmentTextBox.Click
        FragmentTextBox.SelectAll()
    End Sub

    ' Neuer Vorgang der gewählten Vorgangsart
    Private Sub VorgNeuButton_Click(sender As System.Object, e As System.EventArgs) Handles VorgNeuButton.Click
        ' The new row is inserted in the database and the list reloaded. The row with the largest
        ' ID of this Vorgangsart in the loaded table is then selected as the new one.
        ' Positionserfassung opens in new mode while this form is disabled.
        Me.VorgaengeTableAdapter.InsertVorgangNeu(VArt)
        VorgaengeFuellen()
        VorgangWaehlen(Me.SFDataDataSet.Vorgaenge.Compute("Max(ID)", "Vorgangsart = '" & VArt & "'"))
        Positionserfassung.VorgangModusneu = True
        Me.Enabled = False
        Positionserfassung.Show()
    End Sub

    ' Aktuellen Vorgang bearbeiten, für andere PCs sperren
    Private Sub VorgBearbButton_Click(sender As System.Object, e As System.EventArgs) Handles VorgBearbButton.Click
        Dim Vorgang As DataRowView = VorgaengeBindingSource.Current
        If Vorgang Is Nothing OrElse IsDBNull(Vorgang("Vorgangsnummer")) Then Exit Sub
        ' Positionserfassung takes the number and type of the Vorgang to edit.
        Positionserfassung.VorgangsnummerAktuell = Vorgang("Vorgangsnummer")
        Positionserfassung.VorgangsartAktuell = Vorgang("Vorgangsart")
        Positionserfassung.VorgangModusneu = False
        ' This PC writes its own lock row only when no other PC holds one. Otherwise no lock is
        ' added, and the Vorgang still opens.
        If NetLock = False Then
            Me.SFDataDataSet.NetLocks.AddNetLocksRow(Vorgang("Vorgangsnummer"), Vorgang("Vorgangsart"), My.Computer.Name)
            Me.NetLocksTableAdapter.Update(Me.SFDataDataSet.NetLocks)
        End If
        Me.Enabled = False
        Positionserfassung.Show()
    End Sub

    ' Sperren dieses PCs aufheben
    Private Sub NetLocksFreigeben()
        ' The locks are reloaded first so the deletes match the database's current rows. Select
        ' escapes quotes in the PC name, Delete only marks the rows, and Update sends the deletes.
        Me.NetLocksTableAdapter.Fill(Me.SFDataDataSet.NetLocks)
        For Each Sperre As SFDataDataSet.NetLocksRow In Me.SFDataDataSet.NetLocks.Select("LockPC = '" & Replace(My.Computer.Name, "'", "''") & "'")
            Sperre.Delete()
        Next
        Me.NetLocksTableAdapter.Update(Me.SFDataDataSet.NetLocks)
    End Sub

    Private Sub ButtonAkualisieren_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAkualisieren.Click, ButtonRefreshNachNeu.Click
        ' Drops all of this PC's locks before reloading, then reselects the current Vorgang.
        NetLocksFreigeben()
        VorgaengeFuellen(AktuelleID())
    End Sub

    Private Sub ButtonVorgSpeichern_Click(sender As System.Object, e As System.EventArgs) Handles ButtonVorgSpeichern.Click
        ' The ID is taken before saving because VorgaengeFuellen resets the position. EndEdit
        ' commits the pending edit into its row before UpdateAll writes all changed tables.
        Dim ID As Object = AktuelleID()
        Me.Validate()
        Me.VorgaengeBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
        VorgaengeFuellen(ID)
    End Sub

    ' Vorgang mit seinen Positionen löschen
    Private Sub VorgLöschButton_Click(sender As System.Object, e As System.EventArgs) Handles VorgLöschButton.Click
        Dim Vorgang As DataRowView = VorgaengeBindingSource.Current
        If Vorgang Is Nothing Then Exit Sub
        ' was Bearbeiten nur lesend öffnet, wird nicht gelöscht
        If NetLock Or ROW Or VorgAbgeschlossen Then
            MsgBox("Löschen nicht möglich - Vorgang ist schreibgeschützt, abgeschlossen oder auf einem anderen PC in Bearbeitung!")
            Exit Sub
        End If
        ' The question names the Vorgangsart and number; only Yes continues.
        If MsgBox(VArt & " " & Vorgang("Vorgangsnummer").ToString & " löschen ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        ' The positions table holds only the current Vorgang's positions, or none for a Vorgang
        ' without a number, so all its rows are marked deleted. Select() returns an array, so
        ' marking rows does not disturb the loop.
        For Each Position As DataRow In Me.SFDataDataSet.VorgangsPositionen.Select()
            Position.Delete()
        Next
        Me.VorgangsPositionenTableAdapter.Update(Me.SFDataDataSet.VorgangsPositionen)
        ' A Vorgang without a number is removed by its ID; any other by number and type, with a
        ' missing KundenNr passed as an empty Integer?.
        If IsDBNull(Vorgang("Vorgangsnummer")) Then
            Me.VorgaengeTableAdapter.DeleteNeuUndLeer(Vorgang("ID"))
        Else
            Me.VorgaengeTableAdapter.LoeschenVorgang(CInt(Vorgang("Vorgangsnummer")), Vorgang("Vorgangsart"), If(IsDBNull(Vorgang("KundenNr")), New Integer?, CInt(Vorgang("KundenNr"))))
        End If
        ' Reloads without reselecting, since the deleted row is gone.
        VorgaengeFuellen()
    End Sub

    ''' <summary>
    ''' On Click the checkbox already shows its new state. That state is written for the current ID,
    ''' and the list is reloaded with the same row selected.
    ''' </summary>
    Private Sub ROCheckBox_Click(sender As Object, e As System.EventArgs) Handles ROCheckBox.Click
        If AktuelleID() Is Nothing Then Exit Sub
        Me.VorgaengeTableAdapter.ROSetzen(ROCheckBox.Checked, AktuelleID())
        VorgaengeFuellen(AktuelleID())
    End Sub

    ''' <summary>
    ''' Marks the current Vorgang as closed in the database. After the reload, VorgangAnzeigen
    ''' disables the checkbox, so this cannot be undone here.
    ''' </summary>
    Private Sub AbgeschlossenCheckBox_Click(sender As Object, e As System.EventArgs) Handles AbgeschlossenCheckBox.Click
        If AktuelleID() Is Nothing Then Exit Sub
        Me.VorgaengeTableAdapter.VorgangAbgeschlossenSetzen(AktuelleID())
        VorgaengeFuellen(AktuelleID())
    End Sub

    ' Kopieren in einen neuen Vorgang derselben Art
    Private Sub VorgKopierenButton_Click(sender As System.Object, e As System.EventArgs) Handles VorgKopierenButton.Click
        ' A copy keeps the Vorgangsart, and with ModusFortführen False it records no origin.
        ModusFortführen = False
        VArtQuelle = VArt
        VArtZiel = VArt
        VorgangUebertragen()
    End Sub

    ' Fortführen in die nächste Vorgangsart: Angebot, Auftrag, Lieferschein, Rechnung
    Private Sub ButtonFortführen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFortführen.Click
        ' The position of VArt in this sequence picks the next type: Auftrag (index 1) continues
        ' as Lieferschein. A type not in the list, or Rechnung at the end, does nothing.
        Dim Folge() As String = {"Angebot", "Auftrag", "Lieferschein", "Rechnung"}
        Dim i As Integer = Array.IndexOf(Folge, VArt)
        If i < 0 Or i = Folge.Length - 1 Then Exit Sub
        ModusFortführen = True
        VArtQuelle = VArt
        VArtZiel = Folge(i + 1)
        VorgangUebertragen()
    End Sub

    ' Kopf und Positionen über VorgTemp und VorgPosTemp in einen neuen Vorgang der Art VArtZiel
    Private Sub VorgangUebertragen()
        ' Head and positions are first copied into the temp tables, which DataGridViewTempVorg and
        ' DataGridViewTempPos can show. They are changed there and then copied again into new
        ' rows.
        Dim Quelle As DataRowView = VorgaengeBindingSource.Current
        If Quelle Is Nothing OrElse IsDBNull(Quelle("Vorgangsnummer")) Then Exit Sub
        Me.SFDataDataSet.VorgTemp.Clear()
        Me.SFDataDataSet.VorgPosTemp.Clear()
        Dim Kopf As DataRow = Me.SFDataDataSet.VorgTemp.NewRow
        ZeileKopieren(Quelle.Row, Kopf)
        Me.SFDataDataSet.VorgTemp.Rows.Add(Kopf)
        For Each Position As DataRow In Me.SFDataDataSet.VorgangsPositionen.Rows
            Dim TempPos As DataRow = Me.SFDataDataSet.VorgPosTemp.NewRow
            ZeileKopieren(Position, TempPos)
            Me.SFDataDataSet.VorgPosTemp.Rows.Add(TempPos)
        Next

        'Nummer holen und hochzählen wie in der Positionserfassung
        Dim Nummer As Short
        ' Reads the target type's counter and writes it back increased by one. CShort throws an
        ' OverflowException when the counter is 32767. For a type not named here, Nummer stays 0
        ' and no counter changes.
        If VArtZiel = "Angebot" Then
            Nummer = FirmaTableAdapter.HolenANGNummer
            FirmaTableAdapter.SchreibenANGNummer(CShort(Nummer + 1))
        ElseIf VArtZiel = "Auftrag" Then
            Nummer = FirmaTableAdapter.HolenAUNummer
            FirmaTableAdapter.SchreibenAUNummer(CShort(Nummer + 1))
        ElseIf VArtZiel = "Lieferschein" Then
            Nummer = FirmaTableAdapter.HolenLSNummer
            FirmaTableAdapter.SchreibenLSNummer(CShort(Nummer + 1))
        ElseIf VArtZiel = "Rechnung" Then
            Nummer = FirmaTableAdapter.HolenRENummer
            FirmaTableAdapter.SchreibenRENummer(CShort(Nummer + 1))
        ElseIf VArtZiel = "Gutschrift" Then
            Nummer = FirmaTableAdapter.HolenGSNummer
            FirmaTableAdapter.SchreibenGSNummer(CShort(Nummer + 1))
        End If

        ' The copy starts as a fresh Vorgang: dated today, not printed, writable, not booked, open
        ' and without an official number.
        Kopf("Vorgangsart") = VArtZiel
        Kopf("Vorgangsnummer") = Nummer
        Kopf("VorgangsDatum") = Today
        Kopf("gedruckt") = False
        Kopf("DruckDatum") = DBNull.Value
        Kopf("RO") = False
        Kopf("imRABuch") = False
        Kopf("Gebucht") = False
        Kopf("abgeschlossen") = False
        Kopf("offizielleVorgangsnummer") = DBNull.Value
        ' Only a continuation records the source number and type.
        If ModusFortführen = True Then
            Kopf("HerkunftNr") = Quelle("Vorgangsnummer")
            Kopf("HerkunftArt") = VArtQuelle
        End If
        ' Positions take the new type and number so they belong to the new head.
        For Each TempPos As DataRow In Me.SFDataDataSet.VorgPosTemp.Rows
            TempPos("Vorgangsart") = VArtZiel
            TempPos("Vorgangsnummer") = Nummer
        Next

        ' ZeileKopieren leaves out ID, so the new row gets its key from the table. Update(Ziel)
        ' writes only this row.
        Dim Ziel As DataRow = Me.SFDataDataSet.Vorgaenge.NewRow
        ZeileKopieren(Kopf, Ziel)
        Me.SFDataDataSet.Vorgaenge.Rows.Add(Ziel)
        Me.VorgaengeTableAdapter.Update(Ziel)
        ' The source positions are still unchanged in VorgangsPositionen, so Update inserts only
        ' the rows added here.
        For Each TempPos As DataRow In Me.SFDataDataSet.VorgPosTemp.Rows
            Dim Position As DataRow = Me.SFDataDataSet.VorgangsPositionen.NewRow
            ZeileKopieren(TempPos, Position)
            Me.SFDataDataSet.VorgangsPositionen.Rows.Add(Position)
        Next
        Me.VorgangsPositionenTableAdapter.Update(Me.SFDataDataSet.VorgangsPositionen)
        ' The temp rows are never written to the database; AcceptChanges marks them unchanged.
        Me.SFDataDataSet.VorgTemp.AcceptChanges()
        Me.SFDataDataSet.VorgPosTemp.AcceptChanges()

        'neuen Vorgang in der Liste wählen
        VArt = VArtZiel
        ' Clearing first makes the next line raise SelectedIndexChanged, which reloads the list of
        ' the target type. The new row is then picked as the largest ID with its number and type.
        ListBox1.ClearSelected()
        ListBox1.SelectedItem = VArtZiel
        VorgangWaehlen(Me.SFDataDataSet.Vorgaenge.Compute("Max(ID)", "Vorgangsnummer = " & Nummer & " AND Vorgangsart = '" & VArtZiel & "'"))
    End Sub

    ' gleichnamige Spalten übernehmen, ohne ID
    Private Sub ZeileKopieren(ByVal Quelle As DataRow, ByVal Ziel As DataRow)
        ' Walks the target's columns. Columns missing in the source keep their value, and ID is
        ' skipped so the target keeps its own key.
        For Each Spalte As DataColumn In Ziel.Table.Columns
            If Spalte.ColumnName <> "ID" And Quelle.Table.Columns.Contains(Spalte.ColumnName) Then
                Ziel(Spalte.ColumnName) = Quelle(Spalte.ColumnName)
            End If
        Next
    End Sub

    ' Einkaufssummen, Ertrag und Kalkfaktor ein- und ausblenden
    Private Sub AusblendButton_Click(sender As System.Object, e As System.EventArgs) Handles AusblendButton.Click
        ' ErtragTextBox's current visibility decides the direction, so all six controls switch
        ' together.
        Dim Zeigen As Boolean = Not ErtragTextBox.Visible
        Label1.Visible = Zeigen
        Label2.Visible = Zeigen
        ErtragTextBox.Visible = Zeigen
        KFTextBox.Visible = Zeigen
        EKSummeLabel.Visible = Zeigen
        EKSummeTextBox.Visible = Zeigen
    End Sub

    Private Sub ButtonTempPos_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTempPos.Click
        ' Both temp grids follow the first grid's new visibility.
        DataGridViewTempVorg.Visible = Not DataGridViewTempVorg.Visible
        DataGridViewTempPos.Visible = DataGridViewTempVorg.Visible
    End Sub

    Private Sub ButtonNetLocks_Click(sender As System.Object, e As System.EventArgs) Handles ButtonNetLocks.Click
        ' Shows or hides the grid of locks held by other PCs.
        NetLocksDataGridView.Visible = Not NetLocksDataGridView.Visible
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        Dim liefert As String = ""
        ' An empty or missing value (Nothing compares equal to "") opens nothing.
        liefert = ComboBox1.SelectedValue
        If liefert = "" Then
            Exit Sub
        End If
        Oeffnen.Anzeigen(liefert)
    End Sub

    Private Sub ButtonEnde_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEnde.Click
        ' Close raises FormClosing, which releases this PC's locks.
        Me.Close()
    End Sub

End Class
