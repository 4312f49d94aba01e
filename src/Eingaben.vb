''' <summary>
''' The save handlers call Validate before EndEdit and UpdateAll. Under .NET that (and EndEdit)
''' writes what the bound boxes show into their rows, values the code computed into a box too.
''' Mono's ContainerControl.Validate only prints "not yet implemented", and a box reaches its row
''' only when the user leaves it. Schreiben writes every binding of a form's controls.
''' </summary>
Friend Module Eingaben

    Friend Sub Schreiben(ByVal Behaelter As Control)
        For Each Element As Control In Behaelter.Controls
            For Each Bindung As Binding In Element.DataBindings
                If Bindung.IsBinding AndAlso Bindung.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then Bindung.WriteValue()
            Next
            Schreiben(Element)
        Next
    End Sub

End Module
