''' <summary>
''' The designers bind check boxes through CheckState to Yes/No columns. .NET turns the column's
''' Boolean into a CheckState; Mono's Binding throws InvalidCastException instead. Anmelden gives
''' every such binding of a form the conversion (the way back, CheckState to Boolean, Mono does).
''' .NET also parses an empty text box bound to a number or date column as an empty value; Mono's
''' Binding fails on it and keeps the form from closing, so the text bindings get that parse too.
''' A text that does not parse (letters, a number too big for its column) leaves the stored value as
''' under .NET; Mono's Binding threw from TextChanged and ended the program.
''' </summary>
Friend Module CheckStateBindung

    Friend Sub Anmelden(ByVal Behaelter As Control)
        For Each Element As Control In Behaelter.Controls
            For Each Bindung As Binding In Element.DataBindings
                If Bindung.PropertyName = "CheckState" Then AddHandler Bindung.Format, AddressOf Formatieren
                If Bindung.PropertyName = "Text" Then AddHandler Bindung.Parse, AddressOf LeerAlsNull
            Next
            Anmelden(Element)
        Next
    End Sub

    Private Sub Formatieren(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is Boolean Then e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
        'ein neuer Satz hat noch keinen Wert: wie unter .NET unbestimmt
        If IsDBNull(e.Value) Then e.Value = CheckState.Indeterminate
    End Sub

    Private Sub LeerAlsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.DesiredType Is GetType(String) OrElse Not TypeOf e.Value Is String Then Exit Sub
        Dim Bindung As Binding = sender
        Try
            e.Value = If(e.Value = "", DBNull.Value, System.ComponentModel.TypeDescriptor.GetConverter(e.DesiredType).ConvertFrom(e.Value))
        Catch
            'wie unter .NET bleibt der gespeicherte Wert (auch wenn die Box schon einen Teil der Eingabe geschrieben hat)
            Dim Zeile As DataRowView = TryCast(Bindung.BindingManagerBase.Current, DataRowView)
            If Zeile IsNot Nothing AndAlso Zeile.Row.HasVersion(DataRowVersion.Original) Then
                e.Value = Zeile.Row(Bindung.BindingMemberInfo.BindingField, DataRowVersion.Original)
            Else
                e.Value = Bindung.BindingManagerBase.GetItemProperties().Find(Bindung.BindingMemberInfo.BindingField, True).GetValue(Bindung.BindingManagerBase.Current)
            End If
        End Try
    End Sub

End Module
