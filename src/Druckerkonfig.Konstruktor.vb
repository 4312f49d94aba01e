Partial Public Class Druckerkonfig

    Public Sub New()
        InitializeComponent()
        ' The grid exists only after InitializeComponent, so these registrations must follow it.
        NeueZeile.Anmelden(PrintConfigDataGridView)
        Eingaben.Anzeigen(PrintConfigDataGridView)
        Zahlenfeld.Anmelden(Me)
    End Sub

End Class
