Namespace WELDEFENDataSetTableAdapters

    Partial Public Class trainingactsTableAdapter

        ''' <summary>
        ''' Every training activity, for the Training Act Maintenance list (TngActList).
        ''' </summary>
        Public Overloads Overridable Function Fill(ByVal dataTable As WELDEFENDataSet.trainingactsDataTable) As Integer
            ' Swaps in an unfiltered select with the same column list as FillByTngID's command.
            ' FillByTngID reassigns its own command on each call, so the two methods can be called
            ' in any order.
            Me.Adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT TngAct_ID, TNG_ID, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, " & _
                "TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, TngAct_Located, TngAct_Released, " & _
                "TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, TngAct_Performance, TngAct_Hgt, TngAct_Depth, " & _
                "TngAct_Note, TngAct_HasParent, TngAct_IsNew, TngAct_Stamp, TngAct_SearchEval, TngAct_IndicateEval, " & _
                "TngAct_DifficultyEval, TngAct_TrackDistFt, TngAct_TrackScentItemUsed, TngAct_TrackScentItem, " & _
                "TngAct_DistractionExpl, TngAct_TrackDistType, TngAct_TrackDistCommon FROM trainingacts", Me.Connection)
            ' With ClearBeforeFill False, rows from an earlier fill stay in the table.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The adapter opens a closed connection for the call and closes it again afterwards.
            Return Me.Adapter.Fill(dataTable)
        End Function

    End Class

End Namespace
