''' <summary>
''' The save handlers call Validate before EndEdit and UpdateAll. Under .NET that (and EndEdit)
''' writes what the bound boxes show into their rows, values the code computed into a box too.
''' Mono's ContainerControl.Validate only prints "not yet implemented", and a box reaches its row
''' only when the user leaves it. Schreiben writes every binding of a form's controls.
''' .NET's EndEdit and a move to another row write the bindings whose box changed since the binding
''' filled it; Verfolgen notes those changes for a form, Schreiben(…, True) writes only them. It turns
''' on the bindings' formatting as the designer asks (Mono's constructor drops it): a binding then
''' reports each fill and write (BindingComplete), and a text that does not parse leaves the row as is.
''' </summary>
Friend Module Eingaben

    Private ReadOnly Geaendert As New HashSet(Of Binding)

    Friend Sub Schreiben(ByVal Behaelter As Control, Optional ByVal NurGeaenderte As Boolean = False)
        For Each Element As Control In Behaelter.Controls
            For Each Bindung As Binding In Element.DataBindings
                If NurGeaenderte AndAlso Not Geaendert.Contains(Bindung) Then Continue For
                If Bindung.IsBinding AndAlso Bindung.DataSourceUpdateMode <> DataSourceUpdateMode.Never Then Bindung.WriteValue()
            Next
            Schreiben(Element, NurGeaenderte)
        Next
    End Sub

    Friend Sub Verfolgen(ByVal Behaelter As Control)
        For Each Element As Control In Behaelter.Controls
            For Each Bindung As Binding In Element.DataBindings
                Dim Eine As Binding = Bindung
                System.ComponentModel.TypeDescriptor.GetEvents(Element)(Eine.PropertyName & "Changed")?.AddEventHandler(Element, New EventHandler(Sub() Geaendert.Add(Eine)))
                AddHandler Eine.BindingComplete, Sub() Geaendert.Remove(Eine)
                AddHandler Element.Disposed, Sub() Geaendert.Remove(Eine)
                Eine.FormattingEnabled = True
            Next
            Verfolgen(Element)
        Next
    End Sub

    ''' <summary>
    ''' A Leave (or LostFocus) handler that refuses an entry gives the box the focus back with
    ''' Focus. Mono goes on to the next control afterwards (a click into a text box tries twice), the
    ''' box is left again and the refusal comes once more, for ever. Zurueck lets that move end
    ''' without checking the box, then gives it the focus. A message box shown from a click leaves
    ''' the mouse caught by the clicked control under Mono, which took the next click: it is let go.
    ''' </summary>
    Friend Sub Zurueck(ByVal Feld As Control)
        Feld.CausesValidation = False
        Feld.BeginInvoke(New Action(Sub()
                                        Feld.CausesValidation = True
                                        Dim Formular As Form = Feld.FindForm()
                                        If Formular Is Nothing Then Exit Sub
                                        If Formular.ActiveControl IsNot Nothing Then Formular.ActiveControl.Capture = False
                                        Feld.Focus()
                                    End Sub))
    End Sub

    ''' <summary>
    ''' The code writes values into a bound grid's current row through its cells. Under .NET the row then
    ''' tells its bindings, and the boxes bound to that column show the value at once; Mono's bindings
    ''' read the row only when the position moves. Anzeigen has them read the written column.
    ''' </summary>
    Friend Sub Anzeigen(ByVal Tabelle As DataGridView)
        AddHandler Tabelle.CellValueChanged,
            Sub(sender As Object, e As DataGridViewCellEventArgs)
                Dim Verwalter As BindingManagerBase = Tabelle.BindingContext(Tabelle.DataSource, Tabelle.DataMember)
                If e.ColumnIndex < 0 OrElse e.RowIndex <> Verwalter.Position Then Exit Sub
                For Each Bindung As Binding In Verwalter.Bindings
                    If String.Equals(Bindung.BindingMemberInfo.BindingField, Tabelle.Columns(e.ColumnIndex).DataPropertyName, StringComparison.OrdinalIgnoreCase) Then Bindung.ReadValue()
                Next
            End Sub
    End Sub

End Module
