' Handles editing, deleting, saving, reloading and exporting of daily log records on a Windows
' Forms screen whose grid is bound to the Log table of DsDailyLog through LogBindingSource.
' Deletions either prompt the user and mark the current row deleted, or, from the grid, trigger
' the save button, while UpdateDB sends pending changes to the database and then calls fillMe to
' reload the grid for the active FilterType. The three fill procedures share cboLogSelect and the
' LogConnection opened by ConnectToLogDB, closing the connection after each read. The export menu
' items run exportBackup, set the shared exportMessage caption and then call exportUseRecs, which
' walks every bound record and copies it into the database file named by AgyInfo(14).
Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Forces the reference text to upper case as focus leaves the combo box, so references are
    ''' stored in one consistent case whether typed or picked.
    ''' </summary>
    Private Sub Log_ReferenceComboBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Log_ReferenceComboBox.Leave
        Try
            Log_ReferenceComboBox.Text = StrConv(Log_ReferenceComboBox.Text, VbStrConv.Uppercase)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Offers to drop a saved record whose entry type and entry text are both empty; the prompt
    ''' defaults to No, so pressing Enter keeps the record.
    ''' </summary>
    Private Sub checkForBlank()
        'ensure that if the user left the entry type and the entry blank that it gives them
        'the option to delete the record.
        Try
            Dim ans As DialogResult
            If Me.LogBindingSource.Count >= 1 Then
                ' A non-empty ID limits the prompt to a record that has an ID; with no rows in the
                ' binding source nothing is checked at all.
                If Log_IDTextBox.Text <> "" Then
                    If Log_EntryTypeComboBox.Text = "" And Log_EntryTextBox.Text = "" Then
                        ans = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If ans = Windows.Forms.DialogResult.Yes Then
                            ' The row is marked deleted, then Validate and EndEdit commit any
                            ' pending edit before Update writes the deletion to the Log table
                            ' straight away.
                            Me.LogBindingSource.RemoveCurrent()
                            errLevel = 0
                            Me.Validate()
                            Me.LogBindingSource.EndEdit()
                            Me.LogTableAdapter.Update(Me.DsDailyLog.Log)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the error icons on the four validated controls by setting each message to an empty
    ''' string.
    ''' </summary>
    Private Sub clearErrors()
        Try
            ErrorProvider1.SetError(Log_StartTextBox, "")
            ErrorProvider1.SetError(Log_EntryTypeComboBox, "")
            ErrorProvider1.SetError(Log_EntryTextBox, "")
            ErrorProvider1.SetError(Log_ReferenceComboBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every change of the current item recounts the records through countItems.
    ''' </summary>
    Private Sub LogBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogBindingSource.CurrentChanged
        Try
            countItems()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clears validation icons on each move, so a message raised for one record is not left showing
    ''' beside the next one.
    ''' </summary>
    Private Sub LogBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogBindingSource.PositionChanged
        Try
            clearErrors()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Fills cboLogSelect with "All Users" followed by each distinct, non-null Log_User in
    ''' alphabetical order; a user appearing on 50 rows is listed once.
    ''' </summary>
    Private Sub fillLogOfficerList()
        Try
            cboLogSelect.Items.Clear()
            cboLogSelect.Items.Add("All Users")
            ' ExecuteReader needs an open connection, so ConnectToLogDB must leave LogConnection
            ' open before the command is run.
            ConnectToLogDB()
            Dim getData As OleDb.OleDbDataReader = Nothing
            Dim oleDbCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand
            oleDbCommand.Connection = LogConnection
            oleDbCommand.CommandText = "Select DISTINCT Log_User FROM Log WHERE (((Log_User) Is Not Null))ORDER BY Log_User; "

            Try
                getData = oleDbCommand.ExecuteReader
                Do While getData.Read
                    cboLogSelect.Items.Add(getData("Log_User"))
                Loop
            Finally
                If Not getData Is Nothing Then getData.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as fillLogOfficerList, but lists distinct non-null entry types and adds no "All
    ''' Users" item.
    ''' </summary>
    Private Sub fillTypeSelect()
        Try
            cboLogSelect.Items.Clear()
            ConnectToLogDB()
            Dim getData As OleDb.OleDbDataReader = Nothing
            Dim oleDbCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand
            oleDbCommand.Connection = LogConnection

            oleDbCommand.CommandText = "Select DISTINCT Log_EntryType FROM Log WHERE (((Log_EntryType) Is Not Null))ORDER BY Log_EntryType; "

            Try
                getData = oleDbCommand.ExecuteReader
                Do While getData.Read
                    cboLogSelect.Items.Add(getData("Log_EntryType"))
                Loop
            Finally
                If Not getData Is Nothing Then getData.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern again, listing each distinct non-null Log_Reference in sorted order.
    ''' </summary>
    Private Sub fillRefList()
        Try
            cboLogSelect.Items.Clear()
            ConnectToLogDB()
            Dim getData As OleDb.OleDbDataReader = Nothing
            Dim oleDbCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand
            oleDbCommand.Connection = LogConnection

            oleDbCommand.CommandText = "Select DISTINCT Log_Reference FROM Log WHERE (((Log_Reference) Is Not Null))ORDER BY Log_Reference; "

            Try
                getData = oleDbCommand.ExecuteReader
                Do While getData.Read
                    cboLogSelect.Items.Add(getData("Log_Reference"))
                Loop
            Finally
                If Not getData Is Nothing Then getData.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' In the date-based filter modes a double-click copies the current row's
    ''' DataGridViewTextBoxColumn2 value into cboDate; the entered-date modes pass it through Format
    ''' with "Short date", and other modes ignore the double-click.
    ''' </summary>
    Private Sub LogDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LogDataGridView.DoubleClick
        Try

            Select Case FilterType
                Case "ByEnteredAfterAllUser", "ByEnteredAfterAll"
                    Me.cboDate.Text = LogDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn2").Value
                Case "ByEnteredDateHandler", "ByEnteredDateAll"
                    Me.cboDate.Text = Format(CType(LogDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn2").Value, String), "Short date")

            End Select
        Catch ex As Exception
            MessageBox.Show("There are no records showing!", "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' After the grid has removed a row the save button is clicked in code, so a deletion made in
    ''' the grid is written out at once.
    ''' </summary>
    Private Sub LogDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles LogDataGridView.UserDeletedRow
        Try
            Me.LogBindingNavigatorSaveItem.PerformClick()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks before a grid deletion goes ahead; answering No sets e.Cancel, which keeps the row and
    ''' skips UserDeletedRow and its save.
    ''' </summary>
    Private Sub LogDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles LogDataGridView.UserDeletingRow
        Try
            Dim ans As String = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ans = vbNo Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Allows deletion when the record's user equals AgyInfo(3), when the record has no user, or
    ''' when AgyInfo(4) is "3"; any other case is refused with a message.
    ''' </summary>
    Private Sub btnDeleteLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLog.Click
        Try
            If (AgyInfo(3) = CType(Log_UserTextBox.Text, String)) Or (CType(Log_UserTextBox.Text, String) = "") Or (AgyInfo(4) = "3") Then
                Dim Ans As DialogResult
                Ans = MessageBox.Show("Are you sure you want to delete this record?", _
                    "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If Ans = Windows.Forms.DialogResult.Yes Then
                    ' RemoveCurrent only marks the row deleted in DsDailyLog; it reaches the
                    ' database when pending changes are next sent through the table adapter.
                    Me.LogBindingSource.RemoveCurrent()
                    errLevel = 0
                Else
                    MessageBox.Show("Deletion aborted!", _
                                     "CYDERIA 2006")
                End If
            Else
                MessageBox.Show("Deletion denied! Only the officer associated with the record or a supervisor can delete a record.", _
                                "CYDERIA 2006")
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Commits pending edits and sends them to the database in three passes, deletions first, then
    ''' additions, then modifications, each taken as a separate copy of the changed rows.
    ''' </summary>
    Private Sub UpdateDB()
        Me.Validate()
        ' writeBoundValues runs between Validate and EndEdit, so whatever it writes through
        ' LogBindingSource is part of the edit that EndEdit commits.
        writeBoundValues(Me.LogBindingSource)
        Me.LogBindingSource.EndEdit()
        ' GetChanges returns Nothing when no row is in the given state, which is why each Update
        ' below is guarded.
        Dim detable As DsDailyLog.LogDataTable = Me.DsDailyLog.Log.GetChanges(DataRowState.Deleted)
        Dim instable As DsDailyLog.LogDataTable = Me.DsDailyLog.Log.GetChanges(DataRowState.Added)
        Dim updtable As DsDailyLog.LogDataTable = Me.DsDailyLog.Log.GetChanges(DataRowState.Modified)

        Try
            If Not detable Is Nothing Then _
                Me.LogTableAdapter.Update(detable)

            If Not instable Is Nothing Then _
                Me.LogTableAdapter.Update(instable)

            If Not updtable Is Nothing Then _
                Me.LogTableAdapter.Update(updtable)

            ' AcceptChanges is reached only when all three updates succeed, so after a failure the
            ' rows keep their pending state; fillMe then reloads the grid from the database.
            Me.DsDailyLog.AcceptChanges()
            fillMe()
        Catch ex As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            If Not detable Is Nothing Then detable.Dispose()
            If Not instable Is Nothing Then instable.Dispose()
            If Not updtable Is Nothing Then updtable.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid by calling the loader that matches FilterType; "ByUserShift" and
    ''' "ByAllUserShift" both use byShift, and "SelectedShiftAll" and "SelectedShiftUser" both use
    ''' ShowShift.
    ''' </summary>
    Private Sub fillMe()


        Try
            Select Case FilterType
                Case "ByEnteredAfterAllUser"
                    byEnteredAfterSelUser()
                Case "ByEnteredAfterAll"
                    byEnteredAfterAllUsers()
                Case "ByAll"
                    showAll()
                Case "ByUserShift"
                    byShift()
                Case "ByAllUserShift"
                    byShift()
                Case "ByEnteredDateHandler"
                    byEnteredDateHandler()
                Case "ByEnteredDateAll"
                    byEnteredDateAll()
                Case "ByUserSelMonth"
                    ByUserSelMonth()
                Case "ByUserRef"
                    userByReference()
                Case "ByUserType"
                    byUserSelType()
                Case "SelectedShiftAll", "SelectedShiftUser"
                    ShowShift()
                Case "ByOfficer"
                    ByOfficer()
                Case "ByOfficerToday"
                    ByOfficerToday()

                ' Any other FilterType, including an empty one, falls back to today's log and cite
                ' records for the user in AgyInfo(3).
                Case Else
                    Me.LogTableAdapter.FillByUser(Me.DsDailyLog.Log, AgyInfo(3), Date.Today)
                    Me.LogCiteTableTableAdapter.Fill(Me.DsTngReport.LogCiteTable, AgyInfo(3), Date.Today)
                    K9Main.lblStatus.Text = "Displaying all Daily log records for " & AgyInfo(3) & " that were entered today."

            End Select
            ' Agency information and the location list are refreshed after every branch, whichever
            ' filter was used.
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)

            fillLocationCombo()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both radio buttons when the choice moves, so each handler acts only
    ''' when its own button is the checked one.
    ''' </summary>
    Private Sub rbWrapOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWrapOff.CheckedChanged
        Try
            If rbWrapOff.Checked = True Then
                LogDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbWrapOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWrapOn.CheckedChanged
        Try
            If rbWrapOn.Checked = True Then
                LogDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the shared Gpass value to this control's name, then shows the LookUp dialog modally;
    ''' execution resumes here only after the dialog closes.
    ''' </summary>
    Private Sub Log_UserTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Log_UserTextBox.DoubleClick
        Try
            Gpass = "Log_UserTextBox"
            Dim NewLookup As LookUp
            NewLookup = New LookUp()
            NewLookup.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Entering the box opens the same lookup as a double-click, but only when opensList returns
    ''' True for this event.
    ''' </summary>
    Private Sub Log_UserTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Log_UserTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "Log_UserTextBox"
            Dim NewLookup As LookUp
            NewLookup = New LookUp()
            NewLookup.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs exportBackup first, then sets the caption read by exportUseRecs before calling it, so
    ''' the confirmation dialog shows the right title.
    ''' </summary>
    Private Sub ExportNewRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export New Usage Records **"
            exportUseRecs("new")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the new-records export, but in "all" mode backup records with the same
    ''' Log_ID are replaced.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export and Overwrite Usage Records **"
            exportUseRecs("all")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies every record in LogBindingSource, with its Cite rows, into the database file at
    ''' AgyInfo(14); exptype "new" skips IDs already present there, and "all" deletes and re-inserts
    ''' them.
    ''' </summary>
    Private Sub exportUseRecs(ByVal exptype As String)
        Dim drCAD As OleDb.OleDbDataReader
        Dim ocdExport As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim ocdDeleteLog As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim ocdCopyCite As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim Ans As Windows.Forms.DialogResult
        Dim oleDBString As String
        Dim oleDBString2 As String
        Dim ocdCopyLog As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim ocdUpdateLog As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim conBackupDB As OleDb.OleDbConnection
        ' Both connection strings point at the file path held in AgyInfo(14); conBackupDB is
        ' opened and closed again on every pass of the loop.
        oleDBString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AgyInfo(14) & ";Jet OLEDB:Database Password=BACKUP_DB_PASSWORD;"
        conBackupDB = New OleDb.OleDbConnection(oleDBString)
        oleDBString2 = "MS Access;Database=" & AgyInfo(14) & ";pwd=BACKUP_DB_PASSWORD"
        Dim bsCount As Integer = 0
        Dim currID As String
        Try
            ' With no export path set, nothing is exported and the user is told where to set it.
            If AgyInfo(14) <> "" Then
                ' The count offered is LogBindingSource.Count, meaning the records currently bound
                ' to the grid, not the whole table.
                Ans = MessageBox.Show("You have chosen to export (" & LogBindingSource.Count & ") records to " & AgyInfo(14) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                If Ans = Windows.Forms.DialogResult.OK Then

                    Cursor.Current = Cursors.WaitCursor


                    ' The loop starts from the first record and moves one record per pass, so the
                    ' grid's current row is the record being exported, and its
                    ' DataGridViewTextBoxColumn1 cell supplies the ID.
                    Me.LogBindingSource.MoveFirst()
                    For i As Integer = 0 To Me.LogBindingSource.Count - 1
                        currID = LogDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value
                        'open the connection to the database and set the OleDBCommand to the Connection

                        conBackupDB.Open()
                        ocdExport.Connection = conBackupDB

                        'look up the record in the backup database
                        ocdExport.CommandText = "Select * FROM Log WHERE Log_ID = ?; "
                        ocdExport.Parameters.Clear()
                        ocdExport.Parameters.AddWithValue("Log_ID", If(currID, ""))

                        drCAD = ocdExport.ExecuteReader

                        Select Case exptype
                            Case "all"

                                'Determine if the record already exists by reading the DataReader.
                                If drCAD.HasRows Then
                                    ' Application.DoEvents lets the status label repaint during a
                                    ' long export; the item number shown is the zero-based binding
                                    ' position.
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & LogBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    ocdDeleteLog.Connection = conBackupDB
                                    ocdDeleteLog.CommandText = "DELETE Log.* FROM Log WHERE Log_ID = ?; "
                                    ocdDeleteLog.Parameters.Clear()
                                    ocdDeleteLog.Parameters.AddWithValue("Log_ID", If(currID, ""))
                                    ocdDeleteLog.ExecuteNonQuery()

                                End If

                                ' The reader and backup connection are closed before the insert,
                                ' which runs on LogConnection instead.
                                drCAD.Close()
                                conBackupDB.Close()

                                K9Main.lblStatus.Text = "Exporting Item # " & LogBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()


                                'INSERT THE LOG RECORDS

                                ConnectToLogDB()
                                ocdDeleteLog.Connection = LogConnection
                                ' Jet's bracketed DATABASE syntax lets one statement on the local
                                ' connection select the local row and insert it into the backup
                                ' file's Log table.
                                ocdDeleteLog.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(14) & ";PWD=BACKUP_DB_PASSWORD].Log Select * FROM Log WHERE Log_ID = ?; "
                                ocdDeleteLog.Parameters.Clear()
                                ocdDeleteLog.Parameters.AddWithValue("Log_ID", If(currID, ""))
                                ocdDeleteLog.ExecuteNonQuery()
                                ' bsCount counts copied Log records: with 10 records of which 4
                                ' already exist in the backup, "new" reports 6 and "all" reports
                                ' 10.
                                bsCount = bsCount + 1
                                ocdCopyCite.Connection = LogConnection
                                ' Cite rows that share the same Log_ID are copied with their log
                                ' record.
                                ocdCopyCite.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(14) & ";PWD=BACKUP_DB_PASSWORD].Cite Select * FROM Cite WHERE Log_ID = ?; "
                                ocdCopyCite.Parameters.Clear()
                                ocdCopyCite.Parameters.AddWithValue("Log_ID", If(currID, ""))
                                ocdCopyCite.ExecuteNonQuery()


                            ' Records whose ID is already in the backup are left untouched, and
                            ' only missing ones are copied.
                            Case "new"
                                'Determine if the record already exists by reading the DataReader.
                                If Not drCAD.HasRows Then

                                    K9Main.lblStatus.Text = "Exporting Item # " & LogBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()

                                    ConnectToLogDB()
                                    ocdDeleteLog.Connection = LogConnection
                                    ocdDeleteLog.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(14) & ";PWD=BACKUP_DB_PASSWORD].Log Select * FROM Log WHERE Log_ID = ?; "
                                    ocdDeleteLog.Parameters.Clear()
                                    ocdDeleteLog.Parameters.AddWithValue("Log_ID", If(currID, ""))
                                    ocdDeleteLog.ExecuteNonQuery()
                                    bsCount = bsCount + 1

                                    ocdCopyCite.Connection = LogConnection
                                    ocdCopyCite.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(14) & ";PWD=BACKUP_DB_PASSWORD].Cite Select * FROM Cite WHERE Log_ID = ?; "
                                    ocdCopyCite.Parameters.Clear()
                                    ocdCopyCite.Parameters.AddWithValue("Log_ID", If(currID, ""))
                                    ocdCopyCite.ExecuteNonQuery()

                                End If

                                drCAD.Close()
                                conBackupDB.Close()

                        End Select

                        'Now advance to the next record while the counter is still less than the record count.
                        BindingNavigatorMoveNextItem.PerformClick()

                    Next

                    K9Main.lblStatus.Text = "Export complete!"

                    Application.DoEvents()
                    ' Reports how many records were copied, then returns the grid to the first
                    ' record.
                    MessageBox.Show("(" & bsCount & ") Records exported to " & AgyInfo(14), "Exportation Complete!")
                    BindingNavigatorMoveFirstItem.PerformClick()
                    bsCount = 0
                    exptype = Nothing
                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                ' The wait cursor is put back whether the export ran or was cancelled.
                Cursor.Current = Cursors.Default

            Else
                MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            If Not ocdExport Is Nothing Then ocdExport.Dispose()
            If Not ocdDeleteLog Is Nothing Then ocdDeleteLog.Dispose()
            If Not ocdCopyCite Is Nothing Then ocdCopyCite.Dispose()
            If Not conBackupDB Is Nothing Then
                If conBackupDB.State = ConnectionState.Open Then
                    conBackupDB.Close()
                End If
                conBackupDB.Dispose()
            End If
            oleDBString = Nothing
            oleDBString2 = Nothing
            currID = Nothing
            bsCount = Nothing

        End Try

    End Sub
End Class
