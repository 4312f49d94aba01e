Imports System.Data.OleDb
Imports System.String
Imports System.Xml    'wirkt wie eine Bibliothekseinbindung

Public Class LizenzSource
    'der Ordner, aus dem der Adapter prs.accdb liest (|DataDirectory|): das Arbeitsverzeichnis steht nach einem Druck im Archiv
    Dim Verzeichnis As String = If(AppDomain.CurrentDomain.GetData("DataDirectory"), AppDomain.CurrentDomain.BaseDirectory)

    Public WithEvents WebC As System.Net.WebClient

    ''' <summary>
    ''' Starts the download and returns at once with 0, before the file is written, so the file may
    ''' still be missing or incomplete when Button1_Click checks for it. Without a network
    ''' connection it only shows the warning and returns Nothing.
    ''' </summary>
    Function Download(ByVal URL As String, ByVal pfad As String)
        If My.Computer.Network.IsAvailable Then
            Dim SichereU As Uri
            Dim SichereV As New System.Net.WebClient
            SichereU = New Uri(URL)
            SichereV.DownloadFileAsync(SichereU, pfad)
            SichereV.Proxy = Nothing
            Return 0
        Else
            MsgBox("!!! Keine Internetverbindung - Preisliste evtl veraltet !!!")
        End If
    End Function

    ''' <summary>
    ''' Loads the company record first, because Button1_Click reads the address fields bound to
    ''' SFDataDataSet.Firma. The price-list file is then requested, but the price list is not filled
    ''' here; Button1_Click fills it later.
    ''' </summary>
    Private Sub LizenzSource_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.FirmaTableAdapter.Fill(Me.SFDataDataSet.Firma)
        Zahlenfeld.Anmelden(Me)
        Download("http://www.software-vendor.example/prs.accdb", Verzeichnis & "\prs.accdb")
        ' The |DataDirectory| placeholder resolves to the same folder that Verzeichnis uses when
        ' DataDirectory is set. That way the adapter opens the file that Download writes and
        ' Button1_Click checks.
        PreislisteTableAdapter.Connection.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\prs.accdb;Persist Security Info=True;" & _
                                                              "Jet OLEDB:Database Password=<DB_PASSWORD>"
    End Sub

    ''' <summary>
    ''' The workstation count is editable only while the network option is checked. Its value is
    ''' kept when the option is unchecked, which matters in Button1_Click.
    ''' </summary>
    Private Sub CheckBoxLAN_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxLAN.CheckedChanged
        If CheckBoxLAN.Checked = False Then
            NumericUpDown1.Enabled = False
        Else
            NumericUpDown1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the options and the generated text, and hides ButtonDesigner so the report cannot be
    ''' opened until Button1_Click builds a new order. Unchecking these boxes triggers no cascade,
    ''' because the CheckedChanged handlers below act only on checking.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        CheckBoxOP.Checked = False
        CheckBoxLieferanten.Checked = False
        CheckBoxBW.Checked = False
        CheckBoxLager.Checked = False
        CheckBoxSNr.Checked = False
        CheckBoxLAN.Checked = False
        CheckBoxAuswertungen.Checked = False
        NumericUpDown1.Value = 0
        TextBoxLizenzSource.Clear()
        ButtonDesigner.Visible = False
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' A missing file only produces a message and does not leave the method. The Count test
        ' below is what stops the order, and it can still pass if an earlier Fill left rows
        ' loaded.
        If My.Computer.FileSystem.FileExists(Verzeichnis & "\prs.accdb") = False Then
            MsgBox("Datei prs.accdb fehlt. Bitte herunterladen und in das Verzeichnis SimplexFAKT speichern.")
        Else
            PreislisteTableAdapter.Fill(PrsDataSet.Preisliste)
        End If
        If PreislisteBindingSource.Count = 0 Then
            MsgBox("Erzeugen einer Bestellung nicht möglich, laden Sie zuerst die Datei prs.accdb herunter und speichern Sie diese in das Verzeichnis SimplexFAKT.")
            Exit Sub
        End If
        ButtonDesigner.Visible = True

        ' Builds the order text from the bound company fields, with each entry ending in CR LF.
        ' The "Grundmodul" heading is written whatever the state of CheckBoxGM.
        TextBoxLizenzSource.Text = "Firma" & Chr(13) & Chr(10) & "*--------------------------------------------" & Chr(13) & Chr(10)
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & Bezeichnung1TextBox.Text & Chr(13) & Chr(10) & Bezeichnung2TextBox.Text _
            & Chr(13) & Chr(10) & StrasseTextBox.Text & Chr(13) & Chr(10)
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & PLZTextBox.Text & " " & OrtTextBox.Text & Chr(13) & Chr(10) & Telefon1TextBox.Text _
            & Chr(13) & Chr(10) & FaxTextBox.Text & Chr(13) & Chr(10)
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & MailTextBox.Text & Chr(13) & Chr(10)
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & Today() & Chr(13) & Chr(10) & "*--------------------------------------------" _
            & Chr(13) & Chr(10) & "Grundmodul" & Chr(13) & Chr(10)

        ' Each option follows the same pattern. When it is checked, a line is appended and
        ' UpdatePreislistenMenge receives "JA" with quantity 1 and that option's code as the third
        ' argument. When it is unchecked, it receives "NEIN" for the same code, so every code from
        ' 9900 to 9908 is written on every run.
        If CheckBoxGM.Checked = True Then
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9900)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9900)
        End If

        If CheckBoxDongle.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Dongle" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9901)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9901)
        End If

        If CheckBoxOP.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Offene Posten" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9904)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9904)
        End If

        If CheckBoxLieferanten.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Lieferanten" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9903)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9903)
        End If

        If CheckBoxBW.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Bestellwesen" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9905)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9905)
        End If

        If CheckBoxLager.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Lagerführung" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9906)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9906)
        End If

        If CheckBoxSNr.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Seriennummern" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9907)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9907)
        End If

        If CheckBoxAuswertungen.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Auswertungen" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9902)
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9902)
        End If

        ' With 3 workstations checked, this appends "Netzwerk - 3 AP", sends code 9908 with
        ' quantity 1 and code 9909 with quantity 3. A value of 0 skips the 9909 call entirely, so
        ' that code is then left untouched in either branch.
        If CheckBoxLAN.Checked = True Then
            TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "Netzwerk - " & NumericUpDown1.Value & " AP" & Chr(13) & Chr(10)
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", 1, 9908)
            If NumericUpDown1.Value > 0 Then
                Me.PreislisteTableAdapter.UpdatePreislistenMenge("JA", NumericUpDown1.Value, 9909)
            End If
        Else
            Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", 1, 9908)
            If NumericUpDown1.Value > 0 Then
                Me.PreislisteTableAdapter.UpdatePreislistenMenge("NEIN", NumericUpDown1.Value, 9909)
            End If
        End If
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & "*--------------------------------------------" & Chr(13) & Chr(10)

        ' Reloads Preisliste after the updates so that PrsDataSet, which ButtonDesigner_Click
        ' hands to the report, reflects the quantities just written.
        Me.PreislisteTableAdapter.Fill(Me.PrsDataSet.Preisliste)

        ' The operating system name and machine name are appended after the closing separator
        ' line, so they are not part of the option list.
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & My.Computer.Info.OSFullName & Chr(13) & Chr(10)
        TextBoxLizenzSource.Text = TextBoxLizenzSource.Text & System.Environment.MachineName & Chr(13) & Chr(10)

    End Sub

    ''' <summary>
    ''' Choosing serial numbers forces the stock option on. Unchecking serial numbers leaves the
    ''' stock option as it is.
    ''' </summary>
    Private Sub CheckBoxSNr_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxSNr.CheckedChanged
        If CheckBoxSNr.Checked = True Then
            CheckBoxLager.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Choosing the ordering option forces the supplier option on, in the same one-way manner as
    ''' the serial number rule.
    ''' </summary>
    Private Sub CheckBoxBW_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxBW.CheckedChanged
        If CheckBoxBW.Checked = True Then
            CheckBoxLieferanten.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Both datasets are registered before the report file is loaded from Verzeichnis, so the
    ''' report can bind to the company data and the refreshed price list. After the report is shown,
    ''' the form is reset through Button2, which hides this button again.
    ''' </summary>
    Private Sub ButtonDesigner_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDesigner.Click
        Report1.RegisterData(Me.SFDataDataSet)
        Report1.RegisterData(Me.PrsDataSet)
        Report1.Load(Verzeichnis & "\Vtrg.frx")
        Report1.Show()
        Button2.PerformClick()
    End Sub

End Class
