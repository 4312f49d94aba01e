''' <summary>
''' A form for editing this computer's print settings. Each row covers one document type and holds
''' copy counts and printers for the original and the copy, plus a preview flag. On load it fetches
''' only the rows stored under this computer's name and fills both printer lists with the installed
''' printers. If no rows exist, it creates five default rows from the current control values.
''' Clicking a row loads it into the controls, OK writes the controls back into the current row, and
''' Save writes the changes to the database.
''' </summary>
Public Class Druckerkonfig

    Dim vart As String = ""

    Private Sub Druckerkonfig_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.PrintConfigTableAdapter.HolenNachPC(Me.SFDataDataSet.PrintConfig, My.Computer.Name) 'Weil kein Primärkey gesetzt werden kann!!

        For Each printer As String In Printing.PrinterSettings.InstalledPrinters
            ComboBoxPrinter1.Items.Add(printer)
            ComboBoxPrinter2.Items.Add(printer)
        Next

        ' This needs at least one installed printer, because with an empty list index 0 raises an
        ' exception.
        ComboBoxPrinter1.SelectedIndex = 0
        ComboBoxPrinter2.SelectedIndex = 0

        ' Defaults are created only when nothing was stored for this computer. Each default row
        ' gets the first printer for both roles, the spinner counts and preview on.
        If PrintConfigBindingSource.Count = 0 Then
            CheckBoxVorschau.Checked = True
            Call Vorbelegung("Angebot")
            Call Vorbelegung("Auftrag")
            Call Vorbelegung("Lieferschein")
            Call Vorbelegung("Rechnung")
            Call Vorbelegung("Gutschrift")
            PrintConfigBindingSource.MoveFirst()
        End If


    End Sub

    Private Sub Vorbelegung(vart)
        ' AddNew makes the new row current, so the CurrentRow cells below belong to it.
        PrintConfigBindingSource.AddNew()
        PrintConfigDataGridView.CurrentRow.Cells("PC").Value = My.Computer.Name
        PrintConfigDataGridView.CurrentRow.Cells("VorgangsArt").Value = vart
        PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value = NumericUpDownPrinter1.Value
        PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value = NumericUpDownPrinter2.Value
        PrintConfigDataGridView.CurrentRow.Cells("DruckerOriginal").Value = ComboBoxPrinter1.SelectedItem
        PrintConfigDataGridView.CurrentRow.Cells("DruckerKopie").Value = ComboBoxPrinter2.SelectedItem
        ' The CheckState enum value is stored, not a Boolean.
        PrintConfigDataGridView.CurrentRow.Cells("mitVorschau").Value = CheckBoxVorschau.CheckState

    End Sub

    Private Sub ButtonSpeichern_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSpeichern.Click

        Try
            Me.Validate()
            Me.PrintConfigBindingSource.EndEdit()
            Me.PrintConfigTableAdapter.Update(Me.SFDataDataSet.PrintConfig)
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        Catch ex As Exception
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            MessageBox.Show("Es ist ein Fehler aufgetreten - Speichern fehlgeschlagen!")
        End Try

        ' The form closes after both a successful and a failed save.
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        ' Only the current row changes, and nothing reaches the database until Save is clicked.
        PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value = NumericUpDownPrinter1.Value
        PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value = NumericUpDownPrinter2.Value
        PrintConfigDataGridView.CurrentRow.Cells("DruckerOriginal").Value = ComboBoxPrinter1.SelectedItem
        PrintConfigDataGridView.CurrentRow.Cells("DruckerKopie").Value = ComboBoxPrinter2.SelectedItem
        PrintConfigDataGridView.CurrentRow.Cells("mitVorschau").Value = CheckBoxVorschau.CheckState
    End Sub

    Private Sub PrintConfigDataGridView_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles PrintConfigDataGridView.CellClick
        ' Cell values are converted implicitly, and a count outside the spinner's range raises an
        ' exception.
        NumericUpDownPrinter1.Value = PrintConfigDataGridView.CurrentRow.Cells("Anzahl1").Value
        NumericUpDownPrinter2.Value = PrintConfigDataGridView.CurrentRow.Cells("Anzahl2").Value
        ComboBoxPrinter1.SelectedItem = PrintConfigDataGridView.CurrentRow.Cells("DruckerOriginal").Value
        ComboBoxPrinter2.SelectedItem = PrintConfigDataGridView.CurrentRow.Cells("DruckerKopie").Value
        CheckBoxVorschau.Checked = PrintConfigDataGridView.CurrentRow.Cells("mitVorschau").Value
    End Sub
End Class
