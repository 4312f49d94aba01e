Partial Public Class Druckerkonfig

    Public Sub New()
        InitializeComponent()
        NeueZeile.Anmelden(PrintConfigDataGridView)
    End Sub

End Class
