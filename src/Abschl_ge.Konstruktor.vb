Partial Class Abschläge

    ''' <summary>
    ''' Under Mono both grids add a row of their own for new entries, which became the current
    ''' invoice whose Oberbegriff Abschläge_Load reads and an empty partial payment in the sum
    ''' (shared NeueZeile turns it off).
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        NeueZeile.Anmelden(BuchungenDataGridView)
        NeueZeile.Anmelden(AbschlägeDataGridView)
    End Sub

End Class
