Partial Public Class Druckerkonfig

    Public Sub New()
        InitializeComponent()
        NeueZeile.Anmelden(PrintConfigDataGridView)
        Zahlenfeld.Anmelden(Me)
    End Sub

End Class
