Partial Public Class Stammdaten
    Inherits System.Windows.Forms.Form

End Class
