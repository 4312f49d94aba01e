Partial Public Class Lieferantenstamm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        CheckStateBindung.Anmelden(Me)
    End Sub

End Class
