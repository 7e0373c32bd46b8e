''' <summary>
''' Used by the record forms as they add a row, show it and save it.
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

    ''' <summary>
    ''' Adds a row to the binding source and makes it current, so that what is written into the
    ''' bound boxes lands in it (Mono's AddNew leaves the position where it was). Returns the row.
    ''' </summary>
    Friend Function addCurrentRow(ByVal bs As BindingSource) As DataRowView
        Dim row As DataRowView = CType(bs.AddNew(), DataRowView)
        bs.Position = bs.IndexOf(row)
        Return row
    End Function

    ''' <summary>
    ''' Binds the binding source of a grid, bound through a data relation, to the relation's child
    ''' table instead: Mono's BindingSource does not follow a relation. The form filters it by the
    ''' current parent. The grid is let go meanwhile, or Mono's grid loses its bound columns.
    ''' </summary>
    Friend Sub bindToTable(ByVal grid As DataGridView, ByVal table As DataTable)
        Dim bs As BindingSource = CType(grid.DataSource, BindingSource)
        grid.DataSource = Nothing
        bs.DataMember = ""
        bs.DataSource = table
        grid.DataSource = bs
    End Sub

    ''' <summary>
    ''' Lets the check boxes bound by CheckState to a Yes/No column of the binding source show and
    ''' write it. Mono's Binding converts neither way, and an empty value (a new row) throws; it
    ''' shows unchecked.
    ''' </summary>
    Friend Sub bindCheckStates(ByVal bs As BindingSource)
        For Each b As Binding In bs.CurrencyManager.Bindings
            If b.PropertyName = "CheckState" Then
                AddHandler b.Format, AddressOf checkStateFormat
                AddHandler b.Parse, AddressOf checkStateParse
            End If
        Next
    End Sub

    Private Sub checkStateFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = If(TypeOf e.Value Is Boolean AndAlso CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub

    Private Sub checkStateParse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
    End Sub
End Module
