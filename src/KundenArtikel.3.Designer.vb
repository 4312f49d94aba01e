Partial Class KundenArtikel
    Inherits System.Windows.Forms.Form

End Class
