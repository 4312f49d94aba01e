Partial Class Mailer

    Public Sub New()
        InitializeComponent()
        CheckStateBindung.Anmelden(Me)
        ' Runs after InitializeComponent, because Anmelden takes the grid's BindingSource from its
        ' DataSource.
        NeueZeile.Anmelden(MailDataGridView)
    End Sub

End Class
