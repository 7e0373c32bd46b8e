''' <summary>
''' Used by the record forms before they end an edit and save.
''' </summary>
Module FormBinding

    ''' <summary>
    ''' Writes what each bound control of the binding source shows into its current row. Values
    ''' that code (or LookUp and Names) writes into a bound box are otherwise only taken over when
    ''' the box is validated, and Mono's EndEdit does not take them over at all. Empty boxes are
    ''' left alone: an empty text is not a value for a date or number column.
    ''' </summary>
    Friend Sub writeBoundValues(ByVal bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            If b.Control.Text <> "" Then
                b.WriteValue()
            End If
        Next
    End Sub
End Module
