Partial Public Class Artikelstamm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Under Mono, Validate writes nothing: the boxes are written into the article here (Eingaben).
    ''' </summary>
    Public Shadows Function Validate() As Boolean
        Eingaben.Schreiben(Me)
        Return MyBase.Validate()
    End Function

End Class
