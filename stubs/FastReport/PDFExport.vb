' Stand-in for FastReport.Export.ExportBase and FastReport.Export.Pdf.PDFExport. Writes the
' report's text lines as a small PDF: A4 pages of 60 lines, Helvetica 10 pt in WinAnsi encoding,
' the text uncompressed.
Imports System.IO
Imports System.Text

Namespace Global.FastReport.Export

    Public MustInherit Class ExportBase
        Friend MustOverride Sub Schreiben(Zeilen As List(Of String), fileName As String)
    End Class

End Namespace

Namespace Global.FastReport.Export.Pdf

    Public Class PDFExport
        Inherits Global.FastReport.Export.ExportBase

        ''' <summary>
        ''' FastReport exports the prepared pages with their layout, fonts and pictures; this
        ''' override writes only the plain text lines it is given.
        ''' </summary>
        Friend Overrides Sub Schreiben(Zeilen As List(Of String), fileName As String)
            Dim Objekte As New List(Of String)
            Dim Seiten As New List(Of String)
            Objekte.Add("<< /Type /Catalog /Pages 2 0 R >>")
            Objekte.Add("")
            Objekte.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >>")
            Dim Erste As Integer = 0
            Do
                Dim Inhalt As New StringBuilder("BT /F1 10 Tf 12 TL 50 800 Td" & vbLf)
                For i As Integer = Erste To Math.Min(Erste + 59, Zeilen.Count - 1)
                    Inhalt.Append("(" & Zeilen(i).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)").Replace(vbTab, " ") & ") Tj T*" & vbLf)
                Next
                Inhalt.Append("ET")
                Objekte.Add("<< /Length " & Inhalt.Length & " >>" & vbLf & "stream" & vbLf & Inhalt.ToString & vbLf & "endstream")
                Objekte.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & Objekte.Count & " 0 R >>")
                Seiten.Add(Objekte.Count & " 0 R")
                Erste += 60
            Loop While Erste < Zeilen.Count
            Objekte(1) = "<< /Type /Pages /Kids [" & String.Join(" ", Seiten) & "] /Count " & Seiten.Count & " >>"

            Dim Pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim Positionen As New List(Of Integer)
            For i As Integer = 0 To Objekte.Count - 1
                Positionen.Add(Pdf.Length)
                Pdf.Append((i + 1) & " 0 obj" & vbLf & Objekte(i) & vbLf & "endobj" & vbLf)
            Next
            Dim Xref As Integer = Pdf.Length
            Pdf.Append("xref" & vbLf & "0 " & (Objekte.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each Position As Integer In Positionen
                Pdf.Append(Position.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            Pdf.Append("trailer" & vbLf & "<< /Size " & (Objekte.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & Xref & vbLf & "%%EOF" & vbLf)

            ' One byte per character: WinAnsi agrees with Latin-1 except for the euro sign.
            Dim Bytes(Pdf.Length - 1) As Byte
            For i As Integer = 0 To Pdf.Length - 1
                Dim Zeichen As Integer = AscW(Pdf(i))
                ' A character outside WinAnsi becomes a question mark here, whereas FastReport's
                ' PDF export embeds the fonts it needs.
                Bytes(i) = If(Zeichen = &H20AC, CByte(128), If(Zeichen < 256, CByte(Zeichen), CByte(63)))
            Next
            File.WriteAllBytes(fileName, Bytes)
        End Sub

    End Class

End Namespace
