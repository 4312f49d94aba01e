''' <summary>
''' The designers bind check boxes through CheckState to Yes/No columns. .NET turns the column's
''' Boolean into a CheckState; Mono's Binding throws InvalidCastException instead. Anmelden gives
''' every such binding of a form the conversion (the way back, CheckState to Boolean, Mono does).
''' </summary>
Friend Module CheckStateBindung

    Friend Sub Anmelden(ByVal Behaelter As Control)
        For Each Element As Control In Behaelter.Controls
            For Each Bindung As Binding In Element.DataBindings
                If Bindung.PropertyName = "CheckState" Then AddHandler Bindung.Format, AddressOf Formatieren
            Next
            Anmelden(Element)
        Next
    End Sub

    Private Sub Formatieren(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub

End Module
