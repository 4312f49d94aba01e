''' <summary>
''' Lets the user pick earlier bookings of the current customer and transaction and attach their
''' amounts as deductions to the invoice being entered. Loading fills the deductions and bookings
''' grids using keys read from text boxes on Positionserfassung and Faktura. Adding or deleting a
''' deduction writes through the table adapter, refills the deductions table and recomputes the
''' total. The total is kept in Gesamtsumme and built by moving the deductions binding source row by
''' row, so the deductions grid's current row changes after each recomputation.
''' </summary>
Public Class Abschläge
    ''' <summary>
    ''' Holds the deduction total; ButtonÜbernahme_Click adds the selected booking's amount to it
    ''' before comparing with the invoice amount.
    ''' </summary>
    Dim Gesamtsumme As Double = 0

    Private Sub Abschläge_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.AbschlägeTableAdapter.Fill(Me.SFDataDataSet.Abschläge, Positionserfassung.KNrTextBox.Text, Positionserfassung.VorgangsnummerTextBox.Text, Faktura.VorgangsnummerTextBox.Text)
        Me.BuchungenTableAdapter.FillByKnrRechnung(Me.SFDataDataSet.Buchungen, CInt(Positionserfassung.KNrTextBox.Text), CShort(Positionserfassung.VorgangsnummerTextBox.Text))
        ' Current is Nothing when no booking matched, so the text box is left unchanged.
        If BuchungenBindingSource.Current IsNot Nothing Then TextBoxOberbegriff.Text = BuchungenBindingSource.Current("oberbegriff")
        AbschlägeBindingSource.MoveFirst()
        GesamtsummeErmitteln()
    End Sub

    Private Sub BuchungenDataGridView_SelectionChanged(sender As Object, e As System.EventArgs) Handles BuchungenDataGridView.SelectionChanged
        ' Any error while reading the current booking is discarded, so a selection change never
        ' raises.
        Try

            TextBoxOberbegriff.Text = BuchungenBindingSource.Current("oberbegriff")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonÜbernahme_Click(sender As System.Object, e As System.EventArgs) Handles ButtonÜbernahme.Click

        Dim i As Integer

        ' Walks every deduction row and compares its VorgangsnummerAb with the selected booking's
        ' Vorgangsnummer, so the same invoice cannot be added twice.
        AbschlägeBindingSource.MoveFirst()
        Dim counter As Integer = AbschlägeBindingSource.Count
        For i = 1 To counter
            If AbschlägeDataGridView.CurrentRow.Cells.Item("VorgangsnummerAb").Value = BuchungenDataGridView.CurrentRow.Cells.Item("Vorgangsnummer").Value Then
                MsgBox("Diese Rechnung wurde bereits ausgewählt.")
                Exit Sub
            End If
            AbschlägeBindingSource.MoveNext()

        Next i
        GesamtsummeErmitteln()
        ' With existing deductions of 300 and a selected booking of 250, the total is 550; if
        ' VKSummeRabatt is 500, the insert is refused.
        Gesamtsumme = Gesamtsumme + BuchungenDataGridView.CurrentRow.Cells.Item("VKSummeRab").Value
        If Gesamtsumme > Positionserfassung.VKSummeRabatt Then
            MsgBox("Die Summe der Abschläge : " & Gesamtsumme & "€ würde den Rechnungsbetrag der aktuellen Rechnung übersteigen. Übernehmen nicht möglich.")
            Exit Sub
        End If

        AbschlägeTableAdapter.InsertSatzNeu(CInt(BuchungenDataGridView.CurrentRow.Cells.Item("KundenNr").Value), CInt(BuchungenDataGridView.CurrentRow.Cells.Item("Vorgangsnummer").Value), CDec(BuchungenDataGridView.CurrentRow.Cells.Item("VKSummeRab").Value), BuchungenDataGridView.CurrentRow.Cells.Item("rechnungsnummer").Value, Positionserfassung.VorgangsnummerTextBox.Text)
        ' Refills so the grid shows the inserted row before the total is recomputed.
        AbschlägeTableAdapter.Fill(Me.SFDataDataSet.Abschläge, Positionserfassung.KNrTextBox.Text, Positionserfassung.VorgangsnummerTextBox.Text, Faktura.VorgangsnummerTextBox.Text)
        GesamtsummeErmitteln()


    End Sub

    Private Sub ButtonLöschen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLöschen.Click
        AbschlägeTableAdapter.DeleteAktZeile(AbschlägeDataGridView.CurrentRow.Cells.Item("IDAb").Value)
        AbschlägeTableAdapter.Fill(Me.SFDataDataSet.Abschläge, Positionserfassung.KNrTextBox.Text, Positionserfassung.VorgangsnummerTextBox.Text, Faktura.VorgangsnummerTextBox.Text)
        GesamtsummeErmitteln()


    End Sub

    Private Sub ButtonEnde_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEnde.Click
        Close()
    End Sub

    ''' <summary>
    ''' Zero rows leave the total at 0; the last row stays current afterwards.
    ''' </summary>
    Private Sub GesamtsummeErmitteln()
        Gesamtsumme = 0
        AbschlägeBindingSource.MoveFirst()
        Dim counter As Integer = AbschlägeBindingSource.Count
        For i = 1 To counter
            Gesamtsumme = Gesamtsumme + AbschlägeDataGridView.CurrentRow.Cells.Item("VKSummeRabAb").Value
            AbschlägeBindingSource.MoveNext()
        Next i

        Label7.Text = "Summe : " & Gesamtsumme
    End Sub
End Class
