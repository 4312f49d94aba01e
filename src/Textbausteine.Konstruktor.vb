Partial Class Textbausteine

    ''' <summary>
    ''' Under Mono the grid takes the module's row for its row of new entries: choosing it added an
    ''' empty module (shared NeueZeile turns that row off and makes the first module current).
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        NeueZeile.Anmelden(TextbausteineDataGridView)
    End Sub

End Class
