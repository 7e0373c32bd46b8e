Namespace K9ExpenseDataSetTableAdapters

    Friend Module AutoNumber

        '''<summary>
        '''Joined to the RowUpdated event of the adapters whose table is keyed by an AutoNumber: after
        '''an insert, writes into the added row the number the database gave it (SELECT @@IDENTITY on
        '''the same connection), so that a later update or delete of the row, and a row hung under
        '''it, use that number; the adapter then accepts the row. The key column counts down from -1,
        '''so no number the DataSet gives a new row is one the database holds.
        '''</summary>
        Friend Sub takeAutoNumber(ByVal sender As Object, ByVal e As Global.System.Data.OleDb.OleDbRowUpdatedEventArgs)
            If e.StatementType <> Global.System.Data.StatementType.Insert OrElse e.Status <> Global.System.Data.UpdateStatus.[Continue] Then Return
            e.Row(e.Row.Table.PrimaryKey(0)) = New Global.System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", e.Command.Connection).ExecuteScalar()
        End Sub
    End Module
End Namespace
