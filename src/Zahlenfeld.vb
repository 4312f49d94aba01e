''' <summary>
''' .NET's NumericUpDown takes the number typed into it, kept within Minimum and Maximum, when it is
''' left or its Value is read. Mono's misses a number typed over the one the program set last (its
''' text change counts as the program's own), so OK stored the old count. Anmelden makes each number
''' box of a form take its typed text when it is left.
''' </summary>
Friend Module Zahlenfeld

    Friend Sub Anmelden(ByVal Behaelter As Control)
        For Each Element As Control In Behaelter.Controls
            If TypeOf Element Is NumericUpDown Then AddHandler Element.Leave, AddressOf Nehmen
            Anmelden(Element)
        Next
    End Sub

    Private Sub Nehmen(ByVal sender As Object, ByVal e As EventArgs)
        Dim Feld As NumericUpDown = sender
        Dim Zahl As Decimal
        If Decimal.TryParse(Feld.Text, Zahl) Then Feld.Value = Math.Min(Math.Max(Zahl, Feld.Minimum), Feld.Maximum)
    End Sub

End Module
