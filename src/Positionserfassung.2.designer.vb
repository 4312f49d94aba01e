Partial Class Positionserfassung
    Inherits System.Windows.Forms.Form

End Class
