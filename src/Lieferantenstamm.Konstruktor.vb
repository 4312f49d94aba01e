Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        CheckStateBindung.Anmelden(Me)
        'Mono: verborgene, leer gebundene Grids hingen sonst eine leere Zeile an und hätten keine aktuelle Zeile
        FirmaDataGridView.AllowUserToAddRows = False
        DokArtenDataGridView.AllowUserToAddRows = False
        NeueZeile.Anmelden(LieferantenDataGridView)
    End Sub

End Class
