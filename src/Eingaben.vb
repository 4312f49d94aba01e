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

End Module
