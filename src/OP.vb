' Tracks open receivables. It loads the open bookings and their lookup tables, records a full or
' partial payment against the selected booking, and shows totals for all open, due and not yet due
' items. Selection events reload the payment terms and customer row for the current booking, so
' the detail fields follow the grid. A second tab lists bookings by dunning level, raises a
' booking's level, and fills a FastReport document with data, parameters and e-mail settings.
' Merksmal, verzeichnis, TempPfad and Design carry state between handlers.
Imports FastReport
Partial Public Class OP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These columns, labels and the fourth copy button are declared WithEvents so that Handles
    ''' clauses such as ButtonÜ3_Click can bind to them.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ButtonÜ3 As System.Windows.Forms.Button

    ''' <summary>
    ''' The lookup tables are filled before the open bookings so the payment-type and bank grids
    ''' already have rows when the first booking is shown. verzeichnis is the report folder that
    ''' ReportParamErmittelnSetzen later loads forms from.
    ''' </summary>
    Private Sub OP_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ZahlartenTableAdapter.Fill(Me.SFDataDataSet.Zahlarten)
        Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)
        Me.ZahlungsbedingungenTableAdapter.Fill(Me.SFDataDataSet.Zahlungsbedingungen)
        Me.BuchungenTableAdapter.FillByOPsOffen(Me.SFDataDataSet.Buchungen)
        ' With no open bookings CurrentRow is Nothing and reading its cells would throw, so the
        ' customer is loaded only when at least one row exists.
        If BuchungenBindingSource.Count > 0 Then

            Me.KundenTableAdapter.FillByKnr(Me.SFDataDataSet.Kunden, Me.BuchungenDataGridView.CurrentRow.Cells("KundenNr").Value) 'alten KndBst aus Zeile übernehmen

        End If


        Gesamtwerte()
        verzeichnis = Me.FirmaTableAdapter.HolenFormularpfad 'Formularpfad 
    End Sub



    ''' <summary>
    ''' Has no Handles clause and reloads the same two tables as
    ''' BuchungenDataGridView_SelectionChanged, without that handler's exception guard.
    ''' </summary>
    Private Sub BuchungenDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Me.ZahlungsbedingungenTableAdapter.FillBy(Me.SFDataDataSet.Zahlungsbedingungen, Me.BuchungenDataGridView.CurrentRow.Cells("ZBNr").Value)
        Me.KundenTableAdapter.FillByKnr(Me.SFDataDataSet.Kunden, Me.BuchungenDataGridView.CurrentRow.Cells("KundenNr").Value) 'alten KndBst aus Zeile übernehmen

    End Sub

    ''' <summary>
    ''' Resets the payment inputs to their starting state and reloads the payment-type and bank
    ''' lists, whose current rows the save reads.
    ''' </summary>
    Private Sub ButtonAbbruch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAbbruch.Click
        ErledigtCheckBox.Checked = False
        TextBoxRest.Clear()
        BuchungstextTextBox.Clear()
        ZahlbetragTextBox.Clear()
        ZahldatumDateTimePicker.Value = Today
        Me.ZahlartenTableAdapter.Fill(Me.SFDataDataSet.Zahlarten)
        Me.BankenTableAdapter.Fill(Me.SFDataDataSet.Banken)


    End Sub

    ''' <summary>
    ''' Each copy button puts one suggested amount into the payment field: net, second discount,
    ''' first discount or remaining open amount. Focus goes back to the field so that leaving it
    ''' runs ZahlbetragTextBox_Leave, which computes the rest and enables saving.
    ''' </summary>
    Private Sub ButtonÜ_Click(sender As System.Object, e As System.EventArgs) Handles ButtonÜ.Click
        ZahlbetragTextBox.Text = BetragNettoTextBox.Text
        ZahlbetragTextBox.Focus()
    End Sub
    Private Sub ButtonÜ1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonÜ1.Click
        ZahlbetragTextBox.Text = BetragSkto2TextBox.Text
        ZahlbetragTextBox.Focus()
    End Sub

    Private Sub ButtonÜ2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonÜ2.Click
        ZahlbetragTextBox.Text = BetragSkto1TextBox.Text
        ZahlbetragTextBox.Focus()
    End Sub

    Private Sub ButtonÜ3_Click(sender As Object, e As System.EventArgs) Handles ButtonÜ3.Click
        ZahlbetragTextBox.Text = BetragOffenTextBox.Text
        ZahlbetragTextBox.Focus()
    End Sub


    ''' <summary>
    ''' The text fields are converted implicitly to Double. A payment equal to the open amount ticks
    ''' Erledigt. Example with 500 open: paying 500 gives status OK, OPBetrag 0, Restbetrag 0.
    ''' Paying 200 with Erledigt unticked gives teilweise, OPBetrag 300, Restbetrag left at 0.
    ''' Paying 480 with Erledigt ticked by hand gives OPBetrag 0 and Restbetrag 20.
    ''' </summary>
    Private Sub ButtonSpeichern_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpeichern.Click
        Dim i_Zahlbetrag As Double = ZahlbetragTextBox.Text
        If BetragOffenTextBox.Text = i_Zahlbetrag Then ErledigtCheckBox.Checked = True
        Dim B_Ausgleich As Boolean = ErledigtCheckBox.Checked
        Dim D_Zahldatum As Date = ZahldatumDateTimePicker.Value.Date
        Dim Zahlart As String
        Dim Bank As String
        Dim Bemerkung As String
        Dim OPBetrag As Double
        Dim Restbetrag As Double
        Dim Status As String

        ' Payment type and bank come from the current rows of their own grids, so a row must be
        ' selected in each of them.
        Zahlart = ZahlartenDataGridView.CurrentRow.Cells("Zahlart").Value 'bankname zuweisen
        Bank = BankenDataGridView.CurrentRow.Cells("Oberbegriff").Value 'bankname zuweisen
        Bemerkung = BuchungstextTextBox.Text 'bemerkung zuweisen

        If B_Ausgleich = True Then
            OPBetrag = 0
            Restbetrag = BetragOffenTextBox.Text - i_Zahlbetrag
            Status = "OK"
        Else
            OPBetrag = BetragOffenTextBox.Text - i_Zahlbetrag
            Status = "teilweise"
        End If

        ' The booking is found by the ID cell of the current booking row. The other values are
        ' passed by position in the order the update query expects.
        Me.BuchungenTableAdapter.UpdateOPDebitoren(Status, OPBetrag, Restbetrag, B_Ausgleich, True, D_Zahldatum, Bank, Bemerkung, Zahlart, i_Zahlbetrag,
                                       BuchungenDataGridView.CurrentRow.Cells("ID").Value)


        ' After saving, the inputs are cleared, the open items and totals are reloaded, and saving
        ' stays disabled until a new amount is entered and the field is left.
        TextBoxRest.Clear()
        BuchungstextTextBox.Clear()
        ZahlbetragTextBox.Clear()
        ErledigtCheckBox.Checked = False
        ZahldatumDateTimePicker.Value = Today
        Me.BuchungenTableAdapter.FillByOPsOffen(Me.SFDataDataSet.Buchungen)
        Gesamtwerte()
        ButtonSpeichern.Enabled = False
    End Sub

    Private Sub KeyUPs_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ZahlbetragTextBox.KeyUp
        ' Key codes outside Backspace (8), Tab (9), the digit keys (48-57, numpad 96-105), numpad
        ' decimal (110), comma (188) and period (190) restore the last accepted text from
        ' Merksmal. A single stray character just clears the field.
        If InStr(",8,9,48,49,50,51,52,53,54,55,56,57,96,97,98,99,100,101,102,103,104,105,110,188,190,", "," & CStr(e.KeyCode) & ",") = 0 Then
            If Len(ZahlbetragTextBox.Text) = 0 Then Exit Sub
            If Len(ZahlbetragTextBox.Text) = 1 Then
                ZahlbetragTextBox.Clear() : Exit Sub
            Else
                ' KeyUp runs after the character has reached the text, so putting Merksmal back
                ' removes the rejected key.
                ZahlbetragTextBox.Text = Merksmal
            End If
        Else
            ' Merksmal is updated only after accepted keys, so it always holds the last text made
            ' of permitted keys.
            Merksmal = ZahlbetragTextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' An empty field is passed to Eingaben.Zurueck. Otherwise the rest and its share of the open
    ''' amount are shown. Example: 500 open and 450 paid gives a rest of 50 and "10 %". Conversion
    ''' errors inside the Try leave both displays unchanged.
    ''' </summary>
    Private Sub ZahlbetragTextBox_Leave(sender As Object, e As System.EventArgs) Handles ZahlbetragTextBox.Leave
        If ZahlbetragTextBox.Text = "" Then
            Eingaben.Zurueck(ZahlbetragTextBox)
        Else
            Try
                TextBoxRest.Text = Math.Round(BetragOffenTextBox.Text - ZahlbetragTextBox.Text, 2)

                LabelRest.Text = Math.Round(TextBoxRest.Text * 100 / BetragOffenTextBox.Text, 2) & " %"
            Catch ex As Exception
            End Try
            ' Only a positive amount enables saving, so zero or a negative amount cannot be
            ' booked.
            If ZahlbetragTextBox.Text > 0 Then
                ButtonSpeichern.Enabled = True
            Else
                ButtonSpeichern.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills three pairs of sum and count: all open items, items due as of today and items not yet
    ''' due. Each pair comes from separate scalar queries, and a count query may be called more than
    ''' once.
    ''' </summary>
    Private Sub Gesamtwerte()
        'Textfelder Summe, Anzahl
        If BuchungenTableAdapter.SummeOP IsNot Nothing Then

            TextBoxOPGesamt.Text = BuchungenTableAdapter.SummeOP
            LabelAnzahlOP.Text = "( Anzahl : " & BuchungenTableAdapter.AnzahlOP & " )"
        Else
            MsgBox("Keine offenen Posten vorhanden.")
        End If
        'Textfelder Summe, Anzahl
        If BuchungenTableAdapter.AnzahlOPFällig(Today) Is Nothing Then
            TextBoxOPfällig.Text = "0"
            LabelAnzahlOPfällig.Text = "( Anzahl : 0)"
        Else
            TextBoxOPfällig.Text = BuchungenTableAdapter.SummeOPFällig(Today)
            LabelAnzahlOPfällig.Text = "( Anzahl : " & BuchungenTableAdapter.AnzahlOPFällig(Today) & " )"
        End If
        'Textfelder Summe, Anzahl
        If (BuchungenTableAdapter.AnzahlOPNichtFällig(Today) = 0 Or BuchungenTableAdapter.AnzahlOPNichtFällig(Today) Is Nothing) Then
            TextBoxOPnichtFällig.Text = "0"
            LabelAnzahlOPNichtFällig.Text = "( Anzahl : 0)"
        Else
            TextBoxOPnichtFällig.Text = BuchungenTableAdapter.SummeOPNichtFällig(Today)
            LabelAnzahlOPNichtFällig.Text = "( Anzahl : " & BuchungenTableAdapter.AnzahlOPNichtFällig(Today) & " )"
        End If
    End Sub

    Private Sub BuchungenDataGridView_SelectionChanged(sender As Object, e As System.EventArgs) Handles BuchungenDataGridView.SelectionChanged
        Try
            Me.ZahlungsbedingungenTableAdapter.FillBy(Me.SFDataDataSet.Zahlungsbedingungen, Me.BuchungenDataGridView.CurrentRow.Cells("ZBNr").Value)
            Me.KundenTableAdapter.FillByKnr(Me.SFDataDataSet.Kunden, Me.BuchungenDataGridView.CurrentRow.Cells("KundenNr").Value) 'alten KndBst aus Zeile übernehmen

            ' The sum of partial payments is turned into a gross amount with the row's tax rate.
            ' For example, 1000 at 19 becomes 1190. If any value is missing, the Catch
            ' clears the sum and hides its group.
            TextBoxSummeAbschläge.Text = Math.Round(AbschlägeTableAdapter.SummeAbschläge(CInt(KNrTextBox.Text), CInt(BuchungenDataGridView.CurrentRow.Cells("Vorgangsnummer").Value)) * (1 + (BuchungenDataGridView.CurrentRow.Cells("Steuersatz").Value / 100)), 2) 'Eingabefeld Summe der Abschläge
            ' A successful calculation always produces a number, so the group is shown here.
            ' Failures reach the Catch, which hides it.
            If TextBoxSummeAbschläge.Text <> "" Then
                GroupBoxAbschläge.Visible = True
            Else
                GroupBoxAbschläge.Visible = False
            End If

        Catch ex As Exception
            TextBoxSummeAbschläge.Clear()
            GroupBoxAbschläge.Visible = False
        End Try
    End Sub


    ''' <summary>
    ''' Closes the form. It has no Handles clause.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refills payment terms and customer from the booking grid's current row. Exceptions, such as
    ''' those from a missing row, are ignored.
    ''' </summary>
    Private Sub DataGridViewMW_SelectionChanged(sender As Object, e As System.EventArgs)
        Try
            Me.ZahlungsbedingungenTableAdapter.FillBy(Me.SFDataDataSet.Zahlungsbedingungen, Me.BuchungenDataGridView.CurrentRow.Cells("ZBNr").Value)
            Me.KundenTableAdapter.FillByKnr(Me.SFDataDataSet.Kunden, Me.BuchungenDataGridView.CurrentRow.Cells("KundenNr").Value) 'alten KndBst aus Zeile übernehmen
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Changing tabs disables dunning print and clears the level filters first, so no filter from
    ''' the previous tab stays active. Tab 0 reloads the open items, tab 1 loads bookings through
    ''' FillOPsOffenNachMS with argument 9, and tab 2 changes nothing.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        '----------------------------------------------------------------
        ButtonMahnDruck.Enabled = False
        CheckBoxMS0.Checked = False
        CheckBoxMS1.Checked = False
        CheckBoxMS2.Checked = False
        '----------------------------------------------------------------
        If TabControl1.SelectedIndex = 0 Then
            Me.BuchungenTableAdapter.FillByOPsOffen(Me.SFDataDataSet.Buchungen)
        ElseIf TabControl1.SelectedIndex = 1 Then
            CheckBoxKontoAuszug.Checked = False
            CheckBoxMS0.Checked = False
            CheckBoxMS1.Checked = False
            CheckBoxMS2.Checked = False
            CheckBoxrechtsfall.Checked = False

            Me.BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, 9)
        ElseIf TabControl1.SelectedIndex = 2 Then
        End If
    End Sub

    ''' <summary>
    ''' The proposed level is one above the current one, for example 1 becomes 2. The day count is
    ''' the net due date minus today, so an item that fell due 10 days ago shows -10.
    ''' </summary>
    Private Sub DataGridViewMW_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim MahnstufeNeu As Integer
        MahnstufeNeu = CInt(MahnstufeTextBox1.Text) + 1
        TextBoxMSNeu.Text = MahnstufeNeu 'Anzeige neue Mahnstufe
        TextBoxTageÜberfällig.Text = (CDate(DatumNettoTextBox1.Text).Date - Date.Today).Days 'nur Anzeige, ohne Funktion
    End Sub

    ''' <summary>
    ''' TextBoxMSNeu is copied into the level field, then written to the booking with today's date.
    ''' The booking ID is read from column DataGridViewTextBoxColumn4 of the dunning grid.
    ''' </summary>
    Private Sub ButtonMSReset_Click(sender As System.Object, e As System.EventArgs) Handles ButtonMSReset.Click


        'Mahnstufe und Datum eintragen, ensprchende Tabelle wird neu geladen.
        MahnstufeTextBox1.Text = TextBoxMSNeu.Text
        Me.BuchungenTableAdapter.UpdateOPMahnstufe(CShort(MahnstufeTextBox1.Text), Today.Date, CInt(DataGridViewMW.CurrentRow.Cells("DataGridViewTextBoxColumn4").Value)) 'Mahnstufe 1 Debitoren
        ' The filters are checked in the order 0, 1, 2 and legal case (3). If several boxes are
        ' ticked, several fills run one after another into the same Buchungen table.
        If CheckBoxMS0.Checked = True Then
            Me.BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, 0)
        End If
        If CheckBoxMS1.Checked = True Then
            Me.BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, 1)
        End If
        If CheckBoxMS2.Checked = True Then
            Me.BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, 2)
        End If
        If CheckBoxrechtsfall.Checked = True Then
            Me.BuchungenTableAdapter.FillOPsOffenNachMS(Me.SFDataDataSet.Buchungen, 3)
        End If
    End Sub

    ''' <summary>
    ''' Prepares Report1 before printing. With the account statement ticked, it loads every open
    ''' booking of the debtor in column DataGridViewTextBoxColumn55. Otherwise it loads only the
    ''' single booking from column DataGridViewTextBoxColumn4. The report data therefore depends on
    ''' the dunning grid's current row.
    ''' </summary>
    Private Sub ReportParamErmittelnSetzen()
        If CheckBoxKontoAuszug.Checked = True Then ' Report mit den Daten der "Mahnkarte" befüllen
            ' Mahnkarte erstellen 
            Me.BuchungenTableAdapter.FillByOPsEinDebi(Me.SFDataDataSet.Buchungen, DataGridViewMW.CurrentRow.Cells("DataGridViewTextBoxColumn55").Value) 'Mahnstufe 1 Debitoren
        Else
            Me.BuchungenTableAdapter.FillEinOPnachID(Me.SFDataDataSet.Buchungen, CInt(DataGridViewMW.CurrentRow.Cells("DataGridViewTextBoxColumn4").Value)) 'Mahnstufe 1 Debitoren
        End If
        '---------------------------------------------------------------------------------
        Me.Report1.Load((verzeichnis & "\") + ListBoxFormulare.SelectedItem)
        Report1.SetParameterValue("Lizenz", Form1.Lizenz)

        ' The folder is created first because setting CurrentDirectory to a folder that does not
        ' exist throws.
        If Not My.Computer.FileSystem.DirectoryExists(TempPfad) Then 'Ordner anlegen falls nicht vorhanden------------------------------------------
            My.Computer.FileSystem.CreateDirectory(TempPfad)
        End If
        My.Computer.FileSystem.CurrentDirectory = TempPfad
        Report1.SetParameterValue("TempPfad", TempPfad)
        '-------------------------------------------------------------------------------
        Dim Empfänger(0) As String
        ' The e-mail settings get one recipient. The subject joins mail text, official procedure
        ' number and customer number. For example, procedure R100 and customer 42 give a subject
        ' ending in "_R100_Kde_42".
        Empfänger(0) = Me.MailTextBox1.Text
        Me.Report1.EmailSettings.Recipients = Empfänger
        Me.Report1.EmailSettings.Subject = Me.MailTextBox1.Text & "_" & OffizielleVorgangsnummerTextBox1.Text & "_Kde_" & Me.KNrTextBox.Text
    End Sub

    ''' <summary>
    ''' Sets Design and then runs the print button's handler. PerformClick raises Click only while
    ''' ButtonMahnDruck is enabled, and changing tabs disables it.
    ''' </summary>
    Private Sub ButtonDesigner_Click(sender As Object, e As System.EventArgs) Handles ButtonDesigner.Click
        Design = True
        ButtonMahnDruck.PerformClick()
    End Sub
End Class
