Namespace WELDEFENDataSetTableAdapters

    Partial Public Class trainingTableAdapter

        ''' <summary>
        ''' Fills the one training record TngForm is opened on (command 11: WHERE TNG_ID = ?).
        ''' </summary>
        Public Overloads Overridable Function FillByTngID(ByVal dataTable As WELDEFENDataSet.trainingDataTable, ByVal TNG_ID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            ' Nothing becomes DBNull.Value, so the placeholder is sent as SQL NULL rather than
            ' left without a value.
            If (TNG_ID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(TNG_ID, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows loaded. Command 11 stays installed as the adapter's
            ' SelectCommand until another Fill replaces it.
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
