Partial Public Class KundenArtikel
    Inherits System.Windows.Forms.Form

    'Bei Enter in das nächste Eingabefeld
    Private Sub Keypressed(ByVal o As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Enter (character 13) moves the focus to the next tab stop, entering containers and
        ' wrapping at the end.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    'Gewählten Stammartikel für den Kunden übernehmen, vorhandene nur auf Nachfrage als weiteren Artikel
    Private Sub UebernahmeButton_Click(sender As System.Object, e As System.EventArgs) Handles UebernahmeButton.Click, ArtKopierenButton.Click
        ' Without a selected master article nothing happens. PrüfenObKundenartikel returns Nothing
        ' when the number is not yet a customer article, and then it is taken over at once.
        ' Otherwise a sound plays, and Label2 with ButtonÜbernehmen asks to confirm it as another
        ' article.
        If ArtikelBindingSource.Current Is Nothing Then Exit Sub
        If KundenartikelTableAdapter.PrüfenObKundenartikel(NrTextBox.Text, Kundenstamm.KundeNr) Is Nothing Then
            ArtikelÜbernehmen()
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            Label2.Visible = True
            ButtonÜbernehmen.Visible = True
        End If
    End Sub

    Private Sub ButtonÜbernehmen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonÜbernehmen.Click
        ArtikelÜbernehmen()
    End Sub

    Private Sub ArtikelÜbernehmen()
        Dim Stamm As DataRowView = ArtikelBindingSource.Current
        ' Hides the confirmation shown by UebernahmeButton_Click.
        Label2.Visible = False
        ButtonÜbernehmen.Visible = False
        NeuGeclickt = True
        'als fertige Zeile anfügen: ein AddNew der BindingSource verliert unter Mono seine Werte an das Grid
        Dim Artikel As SFDataDataSet.KundenartikelRow = SFDataDataSet.Kundenartikel.NewKundenartikelRow()
        ' Copies the listed columns from the selected master article into the new row.
        For Each Spalte As String In New String() {"Nr", "Oberbegriff", "Bezeichnung1", "Bezeichnung2", "Langtext", "Mengeneinheit", "SteuersatzNr", "EKNetto", "KalkFaktor", "VKNetto", "VKBrutto", "Ertrag", "EAN"}
            Artikel(Spalte) = Stamm(Spalte)
        Next
        ' The row belongs to the current customer, with quantity 1.
        Artikel("Kunde") = Kundenstamm.KundeNr
        Artikel("Menge") = 1
        SFDataDataSet.Kundenartikel.AddKundenartikelRow(Artikel)
        ' Moves the binding source to the new row by its ID so the bound boxes show it.
        KundenartikelBindingSource.Position = KundenartikelBindingSource.Find("ID", Artikel.ID)
        Bearbeiten()
    End Sub

    'Kundenartikel zum Bearbeiten freigeben
    Private Sub Bearbeiten()
        ' Enables saving and the unit and tax lookups. The focus goes to EK Netto, so leaving that
        ' box runs the price calculation.
        KArtSpeichernButton.Enabled = True
        KMESuchButton.Enabled = True
        KSTSuchButton.Enabled = True
        KMengeneinheitTextBox.Enabled = True
        KSteuersatzNrTextBox.Enabled = True
        KEKNettoTextBox.Focus()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' Sets Modusneu and hides the article search.
        Modusneu = True
        SuchBox.Visible = False
    End Sub

    Private Sub DataGridView3_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        ' Clicking a customer article hides the search and the confirmation, then opens the row
        ' for editing.
        Suchbox2.Visible = False
        Label2.Visible = False
        ButtonÜbernehmen.Visible = False
        Bearbeiten()
    End Sub

    Private Sub DataGridView3_RowStateChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewRowStateChangedEventArgs) Handles DataGridView3.RowStateChanged
        ' Row changes recompute the prices only when EK Netto is a nonzero number and a factor is
        ' present.
        If KEKNettoTextBox.Text <> "" AndAlso Zahl(KEKNettoTextBox.Text) <> 0 AndAlso KKalkFaktorTextBox.Text <> "" Then
            PreiseNachEK()
        End If
    End Sub

    'VK Netto, VK Brutto und Ertrag aus EK Netto und Kalkulationsfaktor
    Private Sub KEKNettoTextBox_LostFocus(sender As Object, e As System.EventArgs) Handles KEKNettoTextBox.LostFocus, KKalkFaktorTextBox.LostFocus
        ' Empty boxes get defaults first: factor 1 and EK 0. Without a tax rate, the tax lookup
        ' opens instead. A nonzero EK recomputes VK and Brutto; with EK 0 only the Ertrag is
        ' updated.
        If KKalkFaktorTextBox.Text = "" Then KKalkFaktorTextBox.Text = 1
        If KEKNettoTextBox.Text = "" Then KEKNettoTextBox.Text = 0
        If KStSatzTextBox.Text = "" Then
            KSTSuchButton.PerformClick()
        ElseIf CDbl(KEKNettoTextBox.Text) <> 0 Then
            PreiseNachEK()
        Else
            ErtragSetzen()
        End If
    End Sub

    Private Sub PreiseNachEK()
        ' EK is rounded to cents, and VK Netto is EK times the factor. EK 12.50 and factor 1.6
        ' give 20; BruttoSetzen at 19 % then gives 23.8, and ErtragSetzen gives 7.5.
        KEKNettoTextBox.Text = Math.Round(CDbl(KEKNettoTextBox.Text), 2)
        KVKNettoTextBox.Text = Math.Round(CDbl(KEKNettoTextBox.Text) * CDbl(KKalkFaktorTextBox.Text), 2)
        BruttoSetzen()
        ErtragSetzen()
    End Sub

    'Kalkulationsfaktor aus VK Netto
    Private Sub KVKNettoTextBox_LostFocus(sender As Object, e As System.EventArgs) Handles KVKNettoTextBox.LostFocus
        ' Without a tax rate the lookup opens and nothing is computed.
        If KStSatzTextBox.Text = "" Then
            KSTSuchButton.PerformClick()
            Exit Sub
        End If
        ' A VK of zero, or no number, changes nothing. The factor becomes VK over EK, unrounded:
        ' VK 30 and EK 20 give 1.5. With EK 0 the factor stays as it is.
        If Zahl(KVKNettoTextBox.Text) = 0 Then Exit Sub
        If Zahl(KEKNettoTextBox.Text) <> 0 Then KKalkFaktorTextBox.Text = CDbl(KVKNettoTextBox.Text) / CDbl(KEKNettoTextBox.Text)
        BruttoSetzen()
        ErtragSetzen()
    End Sub

    'VK Netto und Faktor aus dem eingegebenen VK Brutto
    Private Sub KVKBruttoTextBox_TextChanged(sender As Object, e As System.EventArgs) Handles KVKBruttoTextBox.TextChanged
        ' Reacts only to typing in the focused box, so the writes made by BruttoSetzen do not loop
        ' back. It also needs a tax rate and a numeric text.
        If KVKBruttoTextBox.Focused = False Or KStSatzTextBox.Text = "" Or Not IsNumeric(KVKBruttoTextBox.Text) Then Exit Sub
        KArtSpeichernButton.Enabled = True
        ' Netto is Brutto divided by 1 plus the rate: 119 at 19 % gives 100.
        KVKNettoTextBox.Text = Math.Round(CDbl(KVKBruttoTextBox.Text) / (CDbl(KStSatzTextBox.Text) / 100 + 1), 2)
        If Zahl(KEKNettoTextBox.Text) <> 0 Then KKalkFaktorTextBox.Text = CDbl(KVKNettoTextBox.Text) / CDbl(KEKNettoTextBox.Text)
        ErtragSetzen()
    End Sub

    Private Sub KPreise_TextChanged(sender As Object, e As System.EventArgs) Handles KEKNettoTextBox.TextChanged, KVKNettoTextBox.TextChanged
        ' Only typing by the user enables saving. Values written by the calculations, while the
        ' box has no focus, do not.
        If CType(sender, TextBox).Focused Then KArtSpeichernButton.Enabled = True
    End Sub

    Private Sub BruttoSetzen()
        ' Zahl turns an empty rate into 0, so Brutto then equals Netto.
        KVKBruttoTextBox.Text = Math.Round(CDbl(KVKNettoTextBox.Text) * (Zahl(KStSatzTextBox.Text) / 100 + 1), 2)
    End Sub

    'Zahl eines Eingabefelds, leer = 0 (Val liest kein Dezimalkomma)
    Private Function Zahl(ByVal Text As String) As Double
        ' IsNumeric and CDbl follow the current culture, so a German "1,5" reads as 1.5. Empty or
        ' non-numeric text gives 0.
        If IsNumeric(Text) Then Return CDbl(Text)
        Return 0
    End Function

    'Ertrag einfärben , Wenn negativ dann Rot
    Private Sub ErtragSetzen()
        ' Ertrag is VK minus EK, unrounded; zero counts as green.
        Dim Ertrag As Double = Zahl(KVKNettoTextBox.Text) - Zahl(KEKNettoTextBox.Text)
        If Ertrag < 0 Then
            KErtragTextBox.ForeColor = Color.Red
        Else
            KErtragTextBox.ForeColor = Color.Green
        End If
        KErtragTextBox.Text = Ertrag
    End Sub

    Private Sub KSTSuchButton_Click(sender As System.Object, e As System.EventArgs) Handles KSTSuchButton.Click
        ' Shows the tax rate grid, where a double-click picks the rate.
        DataGridView8.Visible = True
    End Sub

    Private Sub KMESuchButton_Click(sender As System.Object, e As System.EventArgs) Handles KMESuchButton.Click
        ' Shows the unit grid, where a double-click picks the unit.
        DataGridView2.Visible = True
    End Sub

    Private Sub DataGridView8_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellDoubleClick
        ' The number from the first cell goes into the box, whose TextChanged loads the rate and
        ' tax text. Focusing VK and then EK makes VK lose the focus, so its LostFocus recomputes
        ' with the new rate, and the cursor ends in EK.
        KSteuersatzNrTextBox.Text = SteuerSaetzeTableAdapter.NrHolen(DataGridView8.CurrentRow.Cells(0).Value)
        DataGridView8.Visible = False
        KVKNettoTextBox.Focus()
        KEKNettoTextBox.Focus()
    End Sub

    Private Sub DataGridView2_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellDoubleClick
        ' Setting the unit number loads its text through KMengeneinheitTextBox_TextChanged. The
        ' focus then moves on to the tax number.
        KMengeneinheitTextBox.Text = MEinheitenTableAdapter.NrHolen(DataGridView2.CurrentRow.Cells(0).Value)
        DataGridView2.Visible = False
        KSteuersatzNrTextBox.Focus()
    End Sub

    Private Sub KMengeneinheitTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles KMengeneinheitTextBox.TextChanged
        ' An empty number clears the text without a lookup.
        If KMengeneinheitTextBox.Text = "" Then
            KMETextBox.Text = ""
        Else
            KMETextBox.Text = MEinheitenTableAdapter.METextHolen(KMengeneinheitTextBox.Text)
        End If
    End Sub

    Private Sub KSteuersatzNrTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles KSteuersatzNrTextBox.TextChanged
        Dim R As Nullable(Of Double)
        ' An empty number clears rate and text without a lookup.
        If KSteuersatzNrTextBox.Text = "" Then
            KStSatzTextBox.Text = ""
            KSteuerTextBox.Text = ""
            Exit Sub
        End If
        ' StSatzHolen gives no value for an unknown number. In that case a sound and a message
        ' follow, both boxes are cleared and the tax grid opens.
        R = SteuerSaetzeTableAdapter.StSatzHolen(KSteuersatzNrTextBox.Text)
        If R.HasValue Then
            KStSatzTextBox.Text = R
            KSteuerTextBox.Text = SteuerSaetzeTableAdapter.SteuerTextHolen(KSteuersatzNrTextBox.Text)
        Else
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Kein gültiger Steuersatz!")
            KStSatzTextBox.Text = ""
            KSteuerTextBox.Text = ""
            KSTSuchButton.PerformClick()
        End If
    End Sub

    Private Sub KArtSpeichernButton_Click(sender As System.Object, e As System.EventArgs) Handles KArtSpeichernButton.Click
        Try
            ' Any error while saving is shown with its message; the steps after the Try run either
            ' way.
            Me.Validate()
            'auch die berechneten Preisfelder übernehmen (EndEdit tut das unter Mono nicht)
            For Each Bindung As Binding In KundenartikelBindingSource.CurrencyManager.Bindings
                Bindung.WriteValue()
            Next
            Me.KundenartikelBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Speichern OK")
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MessageBox.Show("Speichern fehlgeschlagen : " & ex.Message)
        End Try
        ' Saving ends in either case: the button is disabled and the customer's articles are
        ' reloaded, showing what the database holds.
        NeuGeclickt = False
        KArtSpeichernButton.Enabled = False
        Me.KundenartikelTableAdapter.Fill(Me.SFDataDataSet.Kundenartikel, Kundenstamm.KundeNr)
    End Sub

    Private Sub KArtLöschButton_Click(sender As System.Object, e As System.EventArgs) Handles KArtLöschButton.Click
        ' Asks first. RemoveCurrent marks the row deleted, UpdateAll sends the delete, and the
        ' list is reloaded whether that succeeded or not.
        If KundenartikelBindingSource.Current Is Nothing Then Exit Sub
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        If MsgBox("Wirklich löschen?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Exit Sub
        KundenartikelBindingSource.RemoveCurrent()
        Try
            Me.Validate()
            Me.KundenartikelBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SFDataDataSet)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
            MsgBox("Löschen fehlgeschlagen")
        End Try
        Me.KundenartikelTableAdapter.Fill(Me.SFDataDataSet.Kundenartikel, Kundenstamm.KundeNr)
    End Sub

    'Suche in den Artikeln des Kunden
    Private Sub KArtSuchButton_Click(sender As System.Object, e As System.EventArgs) Handles KArtSuchButton.Click
        ' Opens the search and puts the cursor in it.
        Suchbox2.Visible = True
        FragmentTextBox2.Focus()
    End Sub

    Private Sub FragmentTextBox2_TextChanged(sender As System.Object, e As System.EventArgs) Handles FragmentTextBox2.TextChanged
        ' Uses the same escaping as the Vorgang search. Empty text removes the filter; otherwise a
        ' match in any of the five text columns keeps the row.
        Dim Fragment As String = Replace(Replace(Replace(FragmentTextBox2.Text, "'", "''"), "[", "[[]"), "*", "[*]")
        If Fragment = "" Then
            KundenartikelBindingSource.RemoveFilter()
        Else
            KundenartikelBindingSource.Filter = "Nr LIKE '%" & Fragment & "%' OR Oberbegriff LIKE '%" & Fragment & "%' OR Bezeichnung1 LIKE '%" & Fragment &
                "%' OR Bezeichnung2 LIKE '%" & Fragment & "%' OR Langtext LIKE '%" & Fragment & "%'"
        End If
    End Sub

    Private Sub KOKButton_Click(sender As System.Object, e As System.EventArgs) Handles KOKButton.Click
        ' Hides the search but keeps its filter.
        Suchbox2.Visible = False
    End Sub

    Private Sub KAbbruchButton_Click(sender As System.Object, e As System.EventArgs) Handles KAbbruchButton.Click
        ' Clearing the text removes the filter through FragmentTextBox2_TextChanged before the
        ' search is hidden.
        FragmentTextBox2.Text = ""
        Suchbox2.Visible = False
    End Sub

End Class
