''' <summary>
''' The code opens links and documents with Process.Start, which .NET hands to the desktop. Mono 6.8
''' no longer does: a URL gives "Cannot find the specified file", a document "Access denied". Anzeigen
''' hands them under Mono to the desktop's opener xdg-open, a path with its backslashes as the file
''' system needs them and a link without scheme (www.…) as a web address, as Windows takes it.
''' </summary>
Friend Module Oeffnen

    Friend Sub Anzeigen(ByVal Ziel As String)
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Process.Start(Ziel)
            Exit Sub
        End If
        If Not Ziel.Contains(":") Then
            Dim Pfad As String = Ziel.Replace("\", "/")
            Ziel = If(IO.Path.IsPathRooted(Pfad) OrElse IO.File.Exists(Pfad) OrElse IO.Directory.Exists(Pfad), IO.Path.GetFullPath(Pfad), "http://" & Ziel)
        End If
        Process.Start(New ProcessStartInfo("xdg-open", """" & Ziel.Replace("""", "%22") & """") With {.UseShellExecute = False})
    End Sub

End Module
