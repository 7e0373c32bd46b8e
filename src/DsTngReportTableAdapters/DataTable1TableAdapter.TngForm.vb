Namespace DsTngReportTableAdapters

    Partial Public Class DataTable1TableAdapter

        ''' <summary>
        ''' Fills the report rows of one training record (TngForm's View Report): the FillByAll query
        ''' narrowed to that TNG_ID.
        ''' </summary>
        Public Overloads Overridable Function FillByTngID(ByVal dataTable As DsTngReport.DataTable1DataTable, ByVal TNG_ID As String) As Integer
            Dim byIdCommand As New Global.System.Data.OleDb.OleDbCommand(Me.CommandCollection(0).CommandText & " WHERE (training.TNG_ID = ?)", Me.Connection)
            byIdCommand.Parameters.AddWithValue("TNG_ID", If(TNG_ID, ""))
            Me.Adapter.SelectCommand = byIdCommand
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
