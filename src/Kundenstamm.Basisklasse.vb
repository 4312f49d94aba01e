Imports FastReport
Imports FastReport.Data

Partial Public Class Kundenstamm
    Inherits System.Windows.Forms.Form

End Class
