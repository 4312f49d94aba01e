''' <summary>
''' Answers the program's message boxes while a test runs: a timer clicks the named button of every
''' open message box (Mono's MessageBox is a form of its own, its text in the field msgbox_text) and keeps the texts it saw.
''' </summary>
Public Class Dialoge
    Implements IDisposable

    Private ReadOnly Zeitgeber As New Timer With {.Interval = 100}
    Public ReadOnly Texte As New List(Of String)

    Public Sub New(ByVal Knopf As String)
        AddHandler Zeitgeber.Tick,
            Sub()
                For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Dialog.GetType().Name <> "MessageBoxForm" Then Continue For
                    Texte.Add(Dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Dialog))
                    Dim Ziel = Dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = Knopf)
                    If Ziel Is Nothing Then
                        Texte.Add("kein Knopf " & Knopf)
                        Ziel = Dialog.Controls.OfType(Of Button).First()
                    End If
                    Ziel.PerformClick()
                Next
            End Sub
        Zeitgeber.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Zeitgeber.Dispose()
    End Sub

End Class
