Partial Class Vorgangstexte

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, so the designer's controls already exist.
        CheckStateBindung.Anmelden(Me)
    End Sub

End Class
