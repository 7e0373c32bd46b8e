' Copies one training session, and each activity attached to it, to every handler ticked in a
' grid. The session is the one whose TNG_ID equals myGuid. On load the grid is filled from
' handlerinfo and its checkboxes are made editable. The first click of the button walks the grid
' rows. For each ticked handler it reads the source session into a shared string array, inserts a
' copy under a new GUID with that handler, and then inserts a copy of each source activity keyed
' to the new session. Progress is appended to a text box as the work runs. When the run finishes,
' the button is relabelled so that the next click closes the form.
Imports System.Data.OleDb

Public Class TrainingDuplicate

    Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicate.Click
        Dim recCounter As Integer
        Dim checkQuery As New OleDbCommand
        Dim insertTrngQuery As New OleDbCommand
        Dim OQuery As New OleDbCommand
        ' There are 32 slots, 0 to 31, reused for both record kinds. For the session, slot 0 is
        ' the new key and slots 2-6 and 8-31 follow the column order. For an activity, slots 1-8
        ' and 11-25 are filled; slot 0 still holds the session copy's key and slot 25 holds the
        ' activity's own new key.
        Dim inputs(31) As String
        ' The readers start as Nothing so that the Finally block can tell whether either one was
        ' ever opened before it closes it.
        Dim TrngReader3 As OleDbDataReader = Nothing
        Dim reader As OleDbDataReader = Nothing

        Try
            'check closure flag
            If btnDuplicate.Text = "Exit Record Duplication Utility" Then
                Me.Close()
                Exit Sub
            End If

            ' DoEvents is called repeatedly during the run, which processes queued clicks.
            ' Disabling the button and grid stops a second click or a checkbox change from
            ' starting or disturbing a run already in progress.
            btnDuplicate.Enabled = False
            HandlerinfoDataGridView.Enabled = False
            connectToDB()
            txtDupResults.Text += "Connected to the database" & vbNewLine
            Application.DoEvents()

            'get list of handlers to duplicate to
            HandlerinfoBindingSource.MoveFirst()

            ' The counter only bounds the number of passes. Each pass reads the grid's CurrentRow,
            ' and the MoveNext at the bottom advances the position, including for unticked rows,
            ' so the rows are visited in binding order.
            For count As Integer = 0 To HandlerinfoBindingSource.Count - 1
                Dim curHandler As String
                Dim trngActCount As Integer

                ' The cell value becomes the TNG_Handler value of both the copy and the progress
                ' messages.
                curHandler = HandlerinfoDataGridView.CurrentRow.Cells.Item("DataGridViewTextBoxColumn1").Value

                'determine which rows are checked
                If HandlerinfoDataGridView.CurrentRow.Cells.Item("SelectHandler").Value = True Then
                    txtDupResults.Text += "Beginning import process for " & curHandler.ToString & vbNewLine

                    Application.DoEvents()
                    'Get applicable record from trng table
                    Dim Period As DateTime

                    checkQuery.Connection = K9Connection
                    ' The same command is reused for every handler and again for the session
                    ' insert, so its parameters are cleared before each new statement.
                    checkQuery.Parameters.Clear()
                    checkQuery.CommandText = "Select * From training WHERE TNG_ID = ?; "
                    checkQuery.Parameters.AddWithValue("?", myGuid)
                    ' The source session is read again for each ticked handler. Nothing is cached
                    ' from the previous handler's pass.
                    TrngReader3 = checkQuery.ExecuteReader()

                    ' Every column overwrites its slot, so if more than one row matched, the
                    ' values of the last row read are the ones inserted.
                    While TrngReader3.Read
                        If IsDate(TrngReader3.Item("TNG_Date")) = True Then inputs(2) = CStr(TrngReader3.Item("TNG_Date"))
                        ' Period keeps the session date as a DateTime. Activities with no valid
                        ' date of their own fall back to it later.
                        Period = CDate(inputs(2))

                        inputs(3) = CStr(TrngReader3.Item("TNG_Start"))

                        inputs(4) = CStr(TrngReader3.Item("TNG_Finish"))
                        inputs(5) = CStr(TrngReader3.Item("TNG_TotalTime"))

                        inputs(6) = curHandler

                        If IsDBNull(TrngReader3.Item("TNG_Location")) = False Then
                            inputs(8) = CStr(TrngReader3.Item("TNG_Location"))
                        Else
                            inputs(8) = " "
                        End If
                        ' Apostrophes are stripped from text columns, so a location stored as
                        ' O'Hare is copied as OHare. Numeric columns such as TotalMiles and
                        ' CompTime are copied unchanged.
                        inputs(8) = Replace(inputs(8), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_City")) = False Then
                            inputs(9) = CStr(TrngReader3.Item("TNG_City"))
                        Else
                            inputs(9) = " "
                        End If
                        inputs(9) = Replace(inputs(9), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_District")) = False Then
                            inputs(10) = CStr(TrngReader3.Item("TNG_District"))
                        Else
                            inputs(10) = " "
                        End If
                        inputs(10) = Replace(inputs(10), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_Summary")) = False Then
                            inputs(11) = CStr(TrngReader3.Item("TNG_Summary"))
                        Else
                            inputs(11) = " "
                        End If
                        inputs(11) = Replace(inputs(11), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_HandlerComments")) = False Then
                            inputs(12) = CStr(TrngReader3.Item("TNG_HandlerComments"))
                        Else
                            inputs(12) = " "
                        End If
                        inputs(12) = Replace(inputs(12), "'", "")
                        If IsDBNull(TrngReader3.Item("TNG_TeamType")) = False Then
                            inputs(13) = CStr(TrngReader3.Item("TNG_TeamType"))
                        Else
                            inputs(13) = " "
                        End If
                        inputs(13) = Replace(inputs(13), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_StartMiles")) = False Then
                            inputs(14) = CStr(TrngReader3.Item("TNG_StartMiles"))
                        Else
                            ' Missing numeric values default to "0" and missing text values to a
                            ' single space, so most slots always carry some value into the insert.
                            inputs(14) = "0"
                        End If
                        inputs(14) = Replace(inputs(14), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_TotalMiles")) = False Then
                            inputs(15) = CStr(TrngReader3.Item("TNG_TotalMiles"))
                        Else
                            inputs(15) = "0"
                        End If

                        If IsDBNull(TrngReader3.Item("TNG_GroundCond")) = False Then
                            inputs(16) = CStr(TrngReader3.Item("TNG_GroundCond"))
                        Else
                            inputs(16) = " "
                        End If
                        inputs(16) = Replace(inputs(16), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_Weather1")) = False Then
                            inputs(17) = CStr(TrngReader3.Item("TNG_Weather1"))
                        Else
                            inputs(17) = " "
                        End If
                        inputs(17) = Replace(inputs(17), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_Weather2")) = False Then
                            inputs(18) = CStr(TrngReader3.Item("TNG_Weather2"))
                        Else
                            inputs(18) = " "
                        End If
                        inputs(18) = Replace(inputs(18), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_Temp")) = False Then
                            inputs(19) = CStr(TrngReader3.Item("TNG_Temp"))
                        Else
                            inputs(19) = "0"
                        End If
                        inputs(19) = Replace(inputs(19), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_WindDir")) = False Then
                            inputs(20) = CStr(TrngReader3.Item("TNG_WindDir"))
                        Else
                            inputs(20) = " "
                        End If
                        inputs(20) = Replace(inputs(20), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_DutyStat")) = False Then
                            inputs(21) = CStr(TrngReader3.Item("TNG_DutyStat"))
                        Else
                            ' A missing duty status defaults to "1" rather than "0".
                            inputs(21) = "1"
                        End If
                        inputs(21) = Replace(inputs(21), "'", "")

                        If Not TrngReader3.Item("TNG_HandlerTraining") = Nothing Then : inputs(22) = CStr(TrngReader3.Item("TNG_HandlerTraining"))
                        Else
                            inputs(22) = CStr(0)
                        End If

                        If IsDBNull(TrngReader3.Item("TNG_Type")) = False Then
                            inputs(23) = CStr(TrngReader3.Item("TNG_Type"))
                        Else
                            inputs(23) = " "
                        End If
                        inputs(23) = Replace(inputs(23), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_TeamID")) = False Then
                            inputs(24) = CStr(TrngReader3.Item("TNG_TeamID"))
                        Else
                            inputs(24) = " "
                        End If
                        inputs(24) = Replace(inputs(24), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_CompTime")) = False Then
                            inputs(25) = CStr(TrngReader3.Item("TNG_CompTime"))
                        Else
                            inputs(25) = "0"
                        End If

                        If IsDBNull(TrngReader3.Item("TNG_NonComp")) = False Then
                            inputs(26) = CStr(TrngReader3.Item("TNG_NonComp"))
                        Else
                            inputs(26) = "0"
                        End If

                        If IsDBNull(TrngReader3.Item("TNG_ClassName")) = False Then
                            inputs(27) = CStr(TrngReader3.Item("TNG_ClassName"))
                        Else
                            inputs(27) = " "
                        End If
                        inputs(27) = Replace(inputs(27), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_ClassInfo")) = False Then
                            inputs(28) = CStr(TrngReader3.Item("TNG_ClassInfo"))
                        Else
                            inputs(28) = " "
                        End If
                        inputs(28) = Replace(inputs(28), "'", "")

                        If Not TrngReader3.Item("TNG_ClassToResume") = Nothing Then
                            inputs(29) = CStr(TrngReader3.Item("TNG_ClassToResume"))
                        Else
                            inputs(29) = CStr(0)
                        End If

                        If IsDBNull(TrngReader3.Item("TNG_AgyNumber")) = False Then
                            inputs(30) = CStr(TrngReader3.Item("TNG_AgyNumber"))
                        Else
                            inputs(30) = " "
                        End If
                        inputs(30) = Replace(inputs(30), "'", "")

                        If IsDBNull(TrngReader3.Item("TNG_EndMiles")) = False Then
                            inputs(31) = CStr(TrngReader3.Item("TNG_EndMiles"))
                        Else
                            inputs(31) = "0"
                        End If

                    End While
                    ' The reader is closed here because checkQuery is reused for the insert just
                    ' below.
                    TrngReader3.Close()

                    ' The copy gets a fresh GUID. Slot 0 is not cleared afterwards, so every
                    ' activity copied for this handler is keyed to this new session.
                    inputs(0) = System.Guid.NewGuid().ToString
                    txtDupResults.Text += "Duplicating Training record data to " & curHandler & vbNewLine
                    Application.DoEvents()

                    checkQuery.Connection = K9Connection
                    checkQuery.Parameters.Clear()
                    checkQuery.CommandText = "INSERT INTO training " & _
                        "(TNG_ID, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, " & _
                        "TNG_Handler, TNG_Location, TNG_City, TNG_District, TNG_Summary, " & _
                        "TNG_HandlerComments, TNG_TeamType, TNG_StartMiles, TNG_TotalMiles, " & _
                        "TNG_GroundCond, TNG_Weather1, TNG_Weather2, TNG_Temp, TNG_WindDir, " & _
                        "TNG_DutyStat, TNG_HandlerTraining, TNG_Type, " & _
                        "TNG_TeamID, TNG_CompTime, TNG_NonComp, TNG_ClassName, TNG_ClassInfo, TNG_ClassToResume, TNG_AgyNumber, Tng_EndMiles) " & _
                        "VALUES (?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, ?, ?); "

                    ' The parameters are positional, so their order must match the 30 columns.
                    ' Slot 0 comes first, then slots 2-5, then curHandler in place of slot 6, then
                    ' slots 8-31. Slot 7 is skipped. That gives 1 + 4 + 1 + 24 = 30 values.
                    AddTextParameter(checkQuery, inputs(0))
                    For p As Integer = 2 To 5
                        AddTextParameter(checkQuery, inputs(p))
                    Next p
                    AddTextParameter(checkQuery, curHandler)
                    For p As Integer = 8 To 31
                        AddTextParameter(checkQuery, inputs(p))
                    Next p

                    checkQuery.ExecuteNonQuery()
                    txtDupResults.Text += "Training record duplication complete." & vbNewLine
                    Application.DoEvents()
                    'clear "inputs" string array
                    For l As Integer = 1 To 31
                        inputs(l) = Nothing

                    Next l

                    'Check for attached training acts
                    insertTrngQuery.Connection = K9Connection
                    insertTrngQuery.Parameters.Clear()
                    insertTrngQuery.CommandText = "Select * From trainingacts WHERE TNG_ID = ?; "
                    ' Activities are read from the source session's key, while their copies are
                    ' inserted under the new session key. The rows being added therefore never
                    ' match this query and are not read back.
                    insertTrngQuery.Parameters.AddWithValue("?", myGuid)
                    reader = insertTrngQuery.ExecuteReader()
                    While reader.Read
                        ' The counter numbers the progress lines only. It is reset after each
                        ' handler, so numbering restarts at 1 for every handler.
                        trngActCount += 1

                        If IsDBNull(reader.Item("TngAct_Type")) = False Then
                            inputs(1) = reader.Item("TngAct_Type").ToString
                        Else
                            inputs(1) = " "
                        End If
                        inputs(1) = Replace(inputs(1), "'", "")

                        If IsDBNull(reader.Item("TngAct_Amount")) = False Then
                            inputs(2) = reader.Item("TngAct_Amount").ToString
                        Else
                            ' A missing amount defaults to "1".
                            inputs(2) = "1"
                        End If

                        If IsDBNull(reader.Item("TngAct_Unit")) = False Then
                            inputs(3) = reader.Item("TngAct_Unit").ToString
                        Else
                            inputs(3) = " "
                        End If
                        inputs(3) = Replace(inputs(3), "'", "")

                            If IsDate(reader.Item("TngAct_Date")) = True Then
                                inputs(4) = reader.Item("TngAct_Date").ToString
                            Else
                                ' Period is converted to text in this slot. An activity with no
                                ' usable date therefore takes the date of the session it belongs
                                ' to.
                                inputs(4) = Period
                            End If

                        If IsDBNull(reader.Item("TngAct_Wgt")) = False Then
                            inputs(5) = reader.Item("TngAct_Wgt").ToString
                        Else
                            inputs(5) = "0"
                        End If

                        If IsDBNull(reader.Item("TngAct_WgtUnit")) = False Then
                            inputs(6) = reader.Item("TngAct_WgtUnit").ToString
                        Else
                            inputs(6) = " "
                        End If
                        inputs(6) = Replace(inputs(6), "'", "")

                        If IsDBNull(reader.Item("TngAct_WgtLbs")) = False Then
                            inputs(7) = reader.Item("TngAct_WgtLbs").ToString
                        Else
                            inputs(7) = "0"
                        End If

                        If IsDBNull(reader.Item("TngAct_BakeTime")) = False Then
                            inputs(8) = reader.Item("TngAct_BakeTime").ToString
                        Else
                            inputs(8) = " "
                        End If
                        inputs(8) = Replace(inputs(8), "'", "")

                        If IsDBNull(reader.Item("TngAct_EngProperly")) = False Then
                            inputs(11) = reader.Item("TngAct_EngProperly").ToString
                        Else
                            ' Some missing text values default to "N/A" rather than a blank.
                            inputs(11) = "N/A"
                        End If
                        inputs(11) = Replace(inputs(11), "'", "")

                        If IsDBNull(reader.Item("TngAct_HideLoc")) = False Then
                            inputs(12) = reader.Item("TngAct_HideLoc").ToString
                        Else
                            inputs(12) = " "
                        End If
                        inputs(12) = Replace(inputs(12), "'", "")

                        If IsDBNull(reader.Item("TngAct_NarcLoc")) = False Then
                            inputs(13) = reader.Item("TngAct_NarcLoc").ToString
                        Else
                            inputs(13) = "N/A"
                        End If
                        inputs(13) = Replace(inputs(13), "'", "")

                        If IsDBNull(reader.Item("TngAct_Performance")) = False Then
                            inputs(14) = reader.Item("TngAct_Performance").ToString
                        Else
                            inputs(14) = "N/A"
                        End If
                        inputs(14) = Replace(inputs(14), "'", "")

                        If IsDBNull(reader.Item("TngAct_Hgt")) = False Then
                            inputs(15) = reader.Item("TngAct_Hgt").ToString
                        Else
                            inputs(15) = " "
                        End If
                        inputs(15) = Replace(inputs(15), "'", "")

                        If IsDBNull(reader.Item("TngAct_Depth")) = False Then
                            inputs(16) = reader.Item("TngAct_Depth").ToString
                        Else
                            inputs(16) = " "
                        End If
                        inputs(16) = Replace(inputs(16), "'", "")

                        If IsDBNull(reader.Item("TngAct_Note")) = False Then
                            inputs(17) = reader.Item("TngAct_Note").ToString
                        Else
                            inputs(17) = " "
                        End If
                        inputs(17) = Replace(inputs(17), "'", "")

                        If IsDBNull(reader.Item("TngAct_SearchEval")) = False Then
                            inputs(18) = reader.Item("TngAct_SearchEval").ToString
                        Else
                            inputs(18) = "0"
                        End If

                        If IsDBNull(reader.Item("TngAct_IndicateEval")) = False Then
                            inputs(19) = reader.Item("TngAct_IndicateEval").ToString
                        Else
                            inputs(19) = "0"
                        End If

                        If IsDBNull(reader.Item("TngAct_DifficultyEval")) = False Then
                            inputs(20) = reader.Item("TngAct_DifficultyEval").ToString
                        Else
                            inputs(20) = "0"
                        End If

                        If IsDBNull(reader.Item("TngAct_TrackDistFt")) = False Then
                            inputs(21) = reader.Item("TngAct_TrackDistFt").ToString
                        Else
                            inputs(21) = "0"
                        End If

                        If Not reader.Item("TngAct_TrackScentItemUsed") = Nothing Then
                            inputs(22) = CStr(reader.Item("TngAct_TrackScentItemUsed"))
                            ' CStr of a Boolean gives "True" or "False", and these are turned into
                            ' 1 and 0. For example, a ticked scent item is sent as the text "1".
                            If inputs(22) = "True" Then inputs(22) = CStr(1)
                            If inputs(22) = "False" Then inputs(22) = CStr(0)
                        Else
                            inputs(22) = CStr(0)
                        End If

                        If IsDBNull(reader.Item("TngAct_TrackScentItem")) = False Then
                            inputs(23) = reader.Item("TngAct_TrackScentItem").ToString
                        Else
                            inputs(23) = " "
                        End If
                        inputs(23) = Replace(inputs(23), "'", "")

                        If IsDBNull(reader.Item("TngAct_DistractionExpl")) = False Then
                            inputs(24) = reader.Item("TngAct_DistractionExpl").ToString
                        Else
                            inputs(24) = " "
                        End If
                        inputs(24) = Replace(inputs(24), "'", "")
                        ' Each activity copy gets its own new key. Slots 9 and 10 are never filled
                        ' here, and the activity insert does not send them.
                        inputs(25) = System.Guid.NewGuid().ToString
                        txtDupResults.Text += "Exporting Attached Training act record #" & trngActCount.ToString & vbNewLine
                        Application.DoEvents()

                        'insert trng activity record

                        OQuery.Connection = K9Connection
                        OQuery.Parameters.Clear()
                            OQuery.CommandText = "INSERT INTO trainingacts " & _
                        "(TngAct_ID, TNG_ID, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, " & _
                        "TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, " & _
                        "TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, " & _
                        "TngAct_Performance, TngAct_Hgt, TngAct_Depth, TngAct_Note, " & _
                        "TngAct_SearchEval, TngAct_IndicateEval, TngAct_DifficultyEval, " & _
                        "TngAct_TrackDistFt, TngAct_TrackScentItemUsed, TngAct_TrackScentItem, TngAct_DistractionExpl) " & _
                        "VALUES (?, ?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, " & _
                        "?, ?, ?, ?, ?, " & _
                        "?, ?, ?, " & _
                        "?, ?, ?, ?, ?); "

                        ' This is the positional order for the 24 columns above. The new activity
                        ' key comes first, then the new session key in slot 0 (which ties the
                        ' activity to this handler's copy), then slots 1-8 and 11-24.
                        For Each p As Integer In New Integer() {25, 0, 1, 2, 3, 4, 5, 6, 7, 8, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
                            AddTextParameter(OQuery, inputs(p))
                        Next


                        ' This insert runs on the same connection while the activity reader is
                        ' still open over its query.
                        OQuery.ExecuteNonQuery()
                        txtDupResults.Text += "Activity Record exported" & vbNewLine
                        Application.DoEvents()

                    End While
                    ' At this point every activity of the source session has been copied for the
                    ' current handler.
                    reader.Close()
                    txtDupResults.Text += "All training activity records duplicated." & vbNewLine
                    Application.DoEvents()
                End If
                ' The reset also runs for unticked rows, where it has no effect because the
                ' counter is already zero.
                trngActCount = 0

                HandlerinfoBindingSource.MoveNext()
            Next
            ' The connection is closed only after every row has been visited. On an error, the
            ' Finally block closes it instead.
            K9Connection.Close()

            txtDupResults.Text += "Record duplication process complete." & vbNewLine
            Application.DoEvents()
            ' Locking the grid and relabelling the button means the next click takes the close
            ' branch at the top instead of copying again. Until a run completes, the button keeps
            ' its original role.
            HandlerinfoDataGridView.ReadOnly = True
            btnDuplicate.Text = "Exit Record Duplication Utility"
        Catch ex As Exception
            ' Any failure ends the whole run at that point. No transaction wraps the inserts, so
            ' copies already written for earlier handlers, or for part of the current one, stay in
            ' the database.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This block also runs after the close branch's Exit Sub. It closes whatever reader or
            ' connection is still open.
            If TrngReader3 IsNot Nothing AndAlso Not TrngReader3.IsClosed Then TrngReader3.Close()
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            If K9Connection IsNot Nothing AndAlso K9Connection.State <> System.Data.ConnectionState.Closed Then K9Connection.Close()
            ' After Me.Close the form may already be disposed, so its controls are only touched if
            ' it is not.
            If Not Me.IsDisposed Then
                btnDuplicate.Enabled = True
                HandlerinfoDataGridView.Enabled = True
            End If
        End Try

    End Sub

    Private Shared Sub AddTextParameter(ByVal command As OleDbCommand, ByVal value As String)
        ' Every value is sent as text. Nothing becomes an empty string so that each positional
        ' placeholder still receives a value. The "?" name is the same for all parameters because
        ' only their order matters.
        If value Is Nothing Then value = String.Empty
        command.Parameters.AddWithValue("?", value)
    End Sub

    Private Sub TrainingDuplicate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The adapter's connection string is taken from settings before any fill, so the grid
            ' reads from the configured database.
            Me.HandlerinfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' The grid is set up before it is filled: a grid still offering a new row would add
            ' one (Mono) as the rows arrive.
            InitializeDataGridView(HandlerinfoDataGridView)
            Me.HandlerinfoTableAdapter.Fill(Me.WELDEFENDataSet.handlerinfo)

            ' New rows are turned off, and ReadOnly is cleared so the SelectHandler checkboxes can
            ' be ticked. A completed run sets ReadOnly back to True.
            HandlerinfoDataGridView.AllowUserToAddRows = False
            HandlerinfoDataGridView.ReadOnly = False

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub HandlerinfoDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles HandlerinfoDataGridView.CellFormatting
        ' A handler without a photo shows none. Mono's grid would hand the empty value to the
        ' image converter, which throws.
        If IsDBNull(e.Value) And e.DesiredType Is GetType(Image) Then
            e.Value = Nothing
            ' Marking formatting as applied makes the grid use the Nothing value as it is instead
            ' of converting the null itself.
            e.FormattingApplied = True
        End If
    End Sub
End Class
