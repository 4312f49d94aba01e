' Stand-in for FastReport.Report, the report engine's report component (FastReport .NET, not
' to be had here). It reads the plainest .frx: <Report><ReportPage> with bands and
' <TextObject Text="..."/>. A band with DataSource="Table" repeats its text objects once per row
' of that table in the registered data. [Table.Column] is filled from the band's row (else the
' table's first row), [Name] from SetParameterValue. Each text object gives one plain text line.
' Show previews the lines (its buttons print them and save them as PDF through Print and Export, or close it),
' Print prints them, Export writes them as a PDF, Design edits the .frx.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Namespace Global.FastReport

    Public Class Report
        Inherits Component
        Implements ISupportInitialize

        Private DataSets As New List(Of DataSet)
        Private Parameter As New Dictionary(Of String, Object)
        Private Datei As String = ""
        Private Zeilen As List(Of String)

        Public Property ReportResourceString As String = ""
        Public Property StoreInResources As Boolean = True
        Public ReadOnly Property PrintSettings As New PrintSettings
        Public ReadOnly Property EmailSettings As New EmailSettings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub RegisterData(data As DataSet)
            DataSets.Add(data)
        End Sub

        ''' <summary>
        ''' The name is ignored here, and a table is found by its own TableName in the registered
        ''' DataSets, taken in order; FastReport registers the data under the given name.
        ''' </summary>
        Public Sub RegisterData(data As DataSet, name As String)
            DataSets.Add(data)
        End Sub

        Public Sub Load(fileName As String)
            Datei = fileName
            Zeilen = Nothing
            ReportResourceString = File.ReadAllText(fileName)
        End Sub

        Public Sub SetParameterValue(complexName As String, value As Object)
            Parameter(complexName) = value
        End Sub

        Public Sub Prepare()
            Zeilen = Rendern()
        End Sub

        Public Sub Export(export As Global.FastReport.Export.ExportBase, fileName As String)
            If Zeilen Is Nothing Then Prepare()
            export.Schreiben(Zeilen, fileName)
        End Sub

        Public Sub Show()
            Prepare()
            Dim Vorschau As New Form With {.Text = "Vorschau", .Width = 800, .Height = 900}
            Vorschau.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 10),
                .Text = String.Join(vbCrLf, Zeilen)})
            Dim Drucken As New Button With {.Text = "Drucken", .Dock = DockStyle.Bottom}
            AddHandler Drucken.Click, Sub() Print()
            Dim Pdf As New Button With {.Text = "Als PDF speichern", .Dock = DockStyle.Bottom}
            AddHandler Pdf.Click,
                Sub()
                    Dim Dialog As New SaveFileDialog With {.Filter = "PDF|*.pdf", .DefaultExt = "pdf"}
                    If Dialog.ShowDialog() = DialogResult.OK Then Export(New Global.FastReport.Export.Pdf.PDFExport, Dialog.FileName)
                End Sub
            Vorschau.Controls.Add(Drucken)
            Vorschau.Controls.Add(Pdf)
            Vorschau.Controls.Add(New Button With {.Text = "Schließen", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel})
            Vorschau.ShowDialog()
        End Sub

        Public Sub Print()
            Dim Druckzeilen As List(Of String) = Rendern()
            Dim Naechste As Integer = 0
            Dim Dokument As New PrintDocument
            If PrintSettings.Printer <> "" Then Dokument.PrinterSettings.PrinterName = PrintSettings.Printer
            If PrintSettings.ShowDialog Then
                Dim Dialog As New PrintDialog With {.Document = Dokument}
                If Dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            End If
            AddHandler Dokument.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim Schrift As New Font(FontFamily.GenericMonospace, 10)
                    Dim y As Single = e.MarginBounds.Top
                    While Naechste < Druckzeilen.Count AndAlso y + Schrift.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
                        e.Graphics.DrawString(Druckzeilen(Naechste), Schrift, Brushes.Black, e.MarginBounds.Left, y)
                        y += Schrift.GetHeight(e.Graphics)
                        Naechste += 1
                    End While
                    e.HasMorePages = Naechste < Druckzeilen.Count
                End Sub
            Dokument.Print()
        End Sub

        ''' <summary>
        ''' FastReport opens its visual designer here; this stub shows the .frx as raw XML text, and
        ''' Speichern stores the text in ReportResourceString and writes it back to the file last
        ''' loaded, if there is one.
        ''' </summary>
        Public Sub Design()
            Dim Editor As New Form With {.Text = "Reporteditor - " & Datei, .Width = 800, .Height = 900}
            Dim Quelltext As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 10), .Text = ReportResourceString}
            Dim Speichern As New Button With {.Text = "Speichern", .Dock = DockStyle.Bottom}
            AddHandler Speichern.Click,
                Sub()
                    ReportResourceString = Quelltext.Text
                    If Datei <> "" Then File.WriteAllText(Datei, Quelltext.Text)
                    Editor.Close()
                End Sub
            Editor.Controls.Add(Quelltext)
            Editor.Controls.Add(Speichern)
            Editor.Controls.Add(New Button With {.Text = "Schließen", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel})
            Editor.ShowDialog()
        End Sub

        Private Function Rendern() As List(Of String)
            Dim Ergebnis As New List(Of String)
            If ReportResourceString <> "" Then Band(XElement.Parse(ReportResourceString), Nothing, Ergebnis)
            Return Ergebnis
        End Function

        Private Sub Band(Element As XElement, Zeile As DataRow, Ergebnis As List(Of String))
            For Each Kind As XElement In Element.Elements
                If Kind.Name.LocalName = "TextObject" Then
                    Ergebnis.AddRange(Fuellen(CStr(Kind.Attribute("Text")), Zeile).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf)))
                ElseIf Kind.Attribute("DataSource") IsNot Nothing Then
                    Dim Tabelle As DataTable = TabelleSuchen(Kind.Attribute("DataSource").Value)
                    If Tabelle IsNot Nothing Then
                        For Each BandZeile As DataRow In Tabelle.Rows
                            If BandZeile.RowState <> DataRowState.Deleted Then Band(Kind, BandZeile, Ergebnis)
                        Next
                    End If
                Else
                    Band(Kind, Zeile, Ergebnis)
                End If
            Next
        End Sub

        Private Function TabelleSuchen(Name As String) As DataTable
            For Each Daten As DataSet In DataSets
                If Daten.Tables.Contains(Name) Then Return Daten.Tables(Name)
            Next
            Return Nothing
        End Function

        Private Function Fuellen(Text As String, Zeile As DataRow) As String
            Return Regex.Replace(If(Text, ""), "\[([^\[\]]+)\]",
                Function(m As Match)
                    Dim Teile As String() = m.Groups(1).Value.Split("."c)
                    Dim Wert As Object = Nothing
                    If Teile.Length = 1 Then
                        Parameter.TryGetValue(Teile(0), Wert)
                    Else
                        Dim Spalte As String = Teile(Teile.Length - 1)
                        Dim Quelle As DataRow = Zeile
                        If Quelle Is Nothing OrElse Quelle.Table.TableName <> Teile(Teile.Length - 2) Then
                            Dim Tabelle As DataTable = TabelleSuchen(Teile(Teile.Length - 2))
                            Quelle = If(Tabelle IsNot Nothing AndAlso Tabelle.Rows.Count > 0, Tabelle.Rows(0), Nothing)
                        End If
                        If Quelle IsNot Nothing AndAlso Quelle.Table.Columns.Contains(Spalte) Then Wert = Quelle(Spalte)
                    End If
                    ' The formats here are fixed: each Double, Single or Decimal gets two decimals
                    ' with grouping and each date its short date, whatever Format the .frx sets on
                    ' the text object, which FastReport would apply.
                    If TypeOf Wert Is Double OrElse TypeOf Wert Is Single OrElse TypeOf Wert Is Decimal Then Return Format(Wert, "#,##0.00")
                    If TypeOf Wert Is Date Then Return CDate(Wert).ToShortDateString
                    Return If(Wert Is Nothing OrElse IsDBNull(Wert), "", Wert.ToString)
                End Function)
        End Function

    End Class

    Public Class PrintSettings
        Public Property Printer As String = ""
        Public Property ShowDialog As Boolean = True
    End Class

    Public Class EmailSettings
        Public Property Recipients As String()
        Public Property Subject As String = ""
    End Class

End Namespace
