Partial Class Mailer

    Public Sub New()
        InitializeComponent()
        CheckStateBindung.Anmelden(Me)
    End Sub

End Class
