' Copies the training records listed on this form from the local OleDb database into an Oracle
' database, and switches the form among its record filters. exportOracle first gives a new GUID to
' each trainingacts row and each listed training row whose ID is shorter than 20 characters. It
' then walks the grid by clicking the binding navigator. In "all" mode it deletes the Oracle
' training row with the same ID and re-inserts it, with its trainingacts rows, inside one Oracle
' transaction per record. Both databases are reached through the shared K9Connection and
' OracleConnection1, which are opened and closed repeatedly along the way. The setup routines
' store a filter mode string in AgyInfo(19) and show or hide the three selection combo boxes.
' bySelMonth refills the training table for the month held in AgyInfo(21).
Imports System.Data.OleDb
Imports Oracle.DataAccess.Client

Partial Public Class Training
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The export stops at the confirmation dialog unless all three Oracle settings are filled in.
    ''' Each pass of the main loop handles whatever row the grid currently shows and then clicks
    ''' Next, so the grid's current row must follow the binding source position. An exception stops
    ''' the loop part way through. Records committed before that point stay in Oracle, and the
    ''' record in progress is rolled back in the Finally block.
    ''' </summary>
    Private Sub exportOracle(ByVal exptype As String)
        Dim cmdGetRecords As New OleDbCommand
        Dim cmdSendInfoOracle As New OleDbCommand
        Dim cmdPullByIDAccess As New OleDbCommand
        Dim cmdGetRecordsOracle As New OracleCommand
        Dim cmdDeleteRecordsOracle As New OracleCommand
        Dim cmdSendInfoOra As New OracleCommand
        ' Counts the training records processed in "all" mode, and is shown in the closing message
        ' box.
        Dim recordCount As Integer = 0

        Dim strPostGUID As String
        Dim oledbReader As OleDbDataReader
        Dim TNG_ID As String
        Dim TngAct_ID As String
        Dim TNG_ID_oracle As String
        Dim oledbReaderMain As OleDbDataReader
        Dim oraReader As OracleDataReader
        ' Starts as Nothing, and is set back to Nothing after each commit. The Finally block only
        ' rolls back when this still holds a transaction that was begun and not committed.
        Dim oraTrans As OracleTransaction = Nothing
        Dim intTngActLocated As Integer
        Dim intTngActReleased As Integer
        Dim intTngActTrackScentItemNotUsed As Integer

        Dim reply As DialogResult

        Try
            ' The And operator evaluates all three comparisons. The export proceeds only if none
            ' of the three settings is an empty string.
            If My.Settings.OrDsource <> "" And My.Settings.OrPass <> "" And My.Settings.OrUserId <> "" Then
                ' exportMessage is used as the dialog caption, so callers set it before calling
                ' this method. The count shown is the number of rows currently in
                ' TrainingBindingSource.
                reply = MessageBox.Show("You have chosen to export (" & TrainingBindingSource.Count & ") records to " & AgyInfo(11) & ". " & "This process may take a couple of minutes. Do you want to proceed?", _
                   exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If reply = Windows.Forms.DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor     'Needed to change the cursor to the Wait cursor to indicate the program is working on (or acomplishing) a LengthyProcess
                    K9Main.lblStatus.Text = "Checking and adjusting record ID's where necessary."
                    Application.DoEvents()

                    'First cycle through the training activities and give any of the current TngAct_ID's that are shorter than 20 characters a GUID
                    Call connectToDB()
                    cmdGetRecords.Connection = K9Connection
                    ' The Len test catches IDs that are not GUIDs: a GUID string is 36 characters
                    ' long, while an ID such as "1234" has 4.
                    cmdGetRecords.CommandText = "Select * FROM trainingacts WHERE Len([TngAct_ID]) < 20; "
                    oledbReader = cmdGetRecords.ExecuteReader
                    While oledbReader.Read()
                        strPostGUID = System.Guid.NewGuid.ToString()
                        TngAct_ID = CStr(oledbReader.Item("TngAct_ID"))
                        cmdSendInfoOracle.Connection = K9Connection
                        ' Each row is updated by its old ID to a freshly generated GUID. SqlText
                        ' doubles any single quote in the old ID so the literal stays intact.
                        cmdSendInfoOracle.CommandText = "UPDATE trainingacts SET TngAct_ID = '" & strPostGUID & "' WHERE TngAct_ID = '" & SqlText(TngAct_ID) & "'; "
                        cmdSendInfoOracle.ExecuteNonQuery()
                        strPostGUID = ""
                        TngAct_ID = ""
                    End While
                    oledbReader.Close()
                    K9Connection.Close()

                    'Cylce through and update Training id's in the main Local DB
                    BindingNavigatorMoveFirstItem.PerformClick()
                    ' The loop runs Count times, but it never indexes the list directly. It always
                    ' reads TrainingDataGridView.CurrentRow, which the Next click at the bottom of
                    ' the loop advances.
                    For i_PR As Integer = 0 To TrainingBindingSource.Count - 1
                        ' TNG_ID_oracle keeps the ID as it was read from the grid, so the UPDATE
                        ' below can still find the local row after TNG_ID is replaced by the new
                        ' GUID.
                        TNG_ID_oracle = CStr(TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value)
                        TNG_ID = TNG_ID_oracle
                        'First make sure record is GUID 
                        If Len(TNG_ID_oracle) < 20 Then
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" & TrainingBindingNavigator.BindingSource.Position.ToString() & "."
                            Application.DoEvents()
                            Call connectToDB()
                            cmdGetRecords.Connection = K9Connection
                            strPostGUID = System.Guid.NewGuid.ToString()
                            TNG_ID = strPostGUID
                            ' From here on, TNG_ID holds the new GUID. The Oracle lookup and the
                            ' local reads below use it.
                            cmdGetRecords.CommandText = "UPDATE training SET TNG_ID = '" & strPostGUID & "' WHERE TNG_ID = '" & SqlText(TNG_ID_oracle) & "'; "
                            ' This rewrites only the training table. Any trainingacts rows that
                            ' still hold the old short TNG_ID are not matched by the later
                            ' trainingacts query, which searches by the new GUID.
                            cmdGetRecords.ExecuteNonQuery()
                            K9Connection.Close()
                            ' The listed row takes the new ID as well, so a later export or save
                            ' finds the record.
                            Dim IDRow As DataRow = CType(TrainingBindingSource.Current, DataRowView).Row
                            ' If the row had no pending edits, AcceptChanges clears the Modified
                            ' state that the assignment below creates. The database already holds
                            ' the new ID, so the row should not look like an unsaved change. A row
                            ' that already had edits is left Modified.
                            Dim IDRowUnchanged As Boolean = (IDRow.RowState = DataRowState.Unchanged)
                            IDRow("TNG_ID") = strPostGUID
                            If IDRowUnchanged Then IDRow.AcceptChanges()

                        End If

                        Call connectToOracle()

                        'Now that we know the records are GUID format, check to see if records needs to be inserted/overwritten or deleted and update

                        cmdGetRecordsOracle.Connection = OracleConnection1
                        ' This looks for an existing Oracle copy of the record. In "all" mode that
                        ' copy is deleted and then re-inserted, which gives the export its
                        ' overwrite behaviour.
                        cmdGetRecordsOracle.CommandText = "Select * FROM training WHERE TNG_ID = '" & SqlText(TNG_ID) & "' "
                        oraReader = cmdGetRecordsOracle.ExecuteReader()

                        ' Only the "all" value leads to any Oracle writes. For any other value,
                        ' the loop only adjusts IDs, runs the lookup and moves to the next row.
                        Select Case exptype
                            Case "all"
                                ' The delete and all the inserts for this record run on
                                ' OracleConnection1 while this transaction is open. The Commit
                                ' further down makes them permanent together.
                                oraTrans = OracleConnection1.BeginTransaction()
                                If oraReader.HasRows Then
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & TrainingBindingNavigator.BindingSource.Position.ToString() & "."
                                    Application.DoEvents()
                                    cmdDeleteRecordsOracle.Connection = OracleConnection1
                                    ' Only the Oracle training row is removed here. Oracle
                                    ' trainingacts rows with this TNG_ID are not deleted before
                                    ' the activity inserts further down.
                                    cmdDeleteRecordsOracle.CommandText = "DELETE FROM training WHERE TNG_ID = '" & SqlText(TNG_ID) & "' "
                                    cmdDeleteRecordsOracle.ExecuteNonQuery()
                                End If
                                oraReader.Close()

                                'Now begin cycling through both tables and exporting the desired records

                                K9Main.lblStatus.Text = "Exporting Item # " & TrainingBindingNavigator.BindingSource.Position.ToString() & "."
                                Application.DoEvents()

                                Call connectToDB()
                                cmdSendInfoOracle.Connection = K9Connection
                                ' Reads the local training row again by the ID in force now, which
                                ' is the new GUID when one was just assigned.
                                cmdSendInfoOracle.CommandText = "Select * FROM training WHERE TNG_ID = '" & SqlText(TNG_ID) & "'; "
                                oledbReaderMain = cmdSendInfoOracle.ExecuteReader
                                If oledbReaderMain.HasRows = True Then
                                    While oledbReaderMain.Read()
                                        With oledbReaderMain
                                            cmdGetRecordsOracle.Connection = OracleConnection1
                                            ' Each date column is turned into text by SqlText and
                                            ' parsed by Oracle's to_date. The text must therefore
                                            ' match the mask MM-DD-YYYY:hh:mi:ssam, for example
                                            ' "03-14-2007:09:05:00AM". Every other column is sent
                                            ' as a quoted string literal, so Oracle converts
                                            ' numeric columns itself.
                                            cmdGetRecordsOracle.CommandText = "INSERT INTO training (TNG_ID, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, TNG_Handler, TNG_K9, TNG_Location, TNG_City, TNG_District, TNG_Summary, TNG_HandlerComments, TNG_TeamType, TNG_StartMiles, TNG_EndMiles, TNG_TotalMiles, TNG_GroundCond, TNG_Weather1, TNG_Weather2, TNG_Temp, TNG_WindDir, TNG_DutyStat, TNG_Type, TNG_TeamID, TNG_CompTime, TNG_NonComp, TNG_ClassName, TNG_Classinfo, TNG_AgyNumber)" & _
                                                                        "VALUES ('" & SqlText(.Item("TNG_ID")) & "', to_date('" & SqlText(.Item("TNG_Date")) & "', 'MM-DD-YYYY:hh:mi:ssam'), to_date('" & SqlText(.Item("TNG_Start")) & "', 'MM-DD-YYYY:hh:mi:ssam'), to_date('" & SqlText(.Item("TNG_Finish")) & "', 'MM-DD-YYYY:hh:mi:ssam')" & _
                                                                            ", '" & SqlText(.Item("TNG_TotalTime")) & "', '" & SqlText(.Item("TNG_Handler")) & "', '" & SqlText(.Item("TNG_K9")) & "', '" & SqlText(.Item("TNG_Location")) & "', '" & SqlText(.Item("TNG_City")) & "', '" & SqlText(.Item("TNG_District")) & "'" & _
                                                                            ", '" & SqlText(.Item("TNG_Summary")) & "', '" & SqlText(.Item("TNG_HandlerComments")) & "', '" & SqlText(.Item("TNG_TeamType")) & "', '" & SqlText(.Item("TNG_StartMiles")) & "'" & _
                                                                            ", '" & SqlText(.Item("TNG_EndMiles")) & "', '" & SqlText(.Item("TNG_TotalMiles")) & "', '" & SqlText(.Item("TNG_GroundCond")) & "', '" & SqlText(.Item("TNG_Weather1")) & "', '" & SqlText(.Item("TNG_Weather2")) & "', '" & SqlText(.Item("TNG_Temp")) & "'" & _
                                                                            ", '" & SqlText(.Item("TNG_WindDir")) & "', '" & SqlText(.Item("TNG_DutyStat")) & "', '" & SqlText(.Item("TNG_Type")) & "', '" & SqlText(.Item("TNG_TeamID")) & "', '" & SqlText(.Item("TNG_CompTime")) & "'" & _
                                                                            ", '" & SqlText(.Item("TNG_NonComp")) & "', '" & SqlText(.Item("TNG_ClassName")) & "', '" & SqlText(.Item("TNG_Classinfo")) & "', '" & SqlText(.Item("TNG_AgyNumber")) & "') "
                                            cmdGetRecordsOracle.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                oledbReaderMain.Close()
                                ' The count goes up once per training record handled in "all"
                                ' mode, even when no local training row was found to insert.
                                recordCount = recordCount + 1

                                'Export training activity locate records
                                cmdSendInfoOracle.Connection = K9Connection
                                cmdSendInfoOracle.CommandText = "Select * FROM trainingacts WHERE TNG_ID = '" & SqlText(TNG_ID) & "'; "
                                oledbReaderMain = cmdSendInfoOracle.ExecuteReader
                                If oledbReaderMain.HasRows = True Then
                                    While oledbReaderMain.Read()
                                        With oledbReaderMain
                                            ' The three flag columns are passed through
                                            ' trueFalseConvert. The integer results go into the
                                            ' insert below, still wrapped in quotes.
                                            intTngActLocated = trueFalseConvert(CStr(.Item("TngAct_Located")))
                                            intTngActReleased = trueFalseConvert(CStr(.Item("TngAct_Released")))
                                            ' Despite its name, this variable holds the converted
                                            ' TngAct_TrackScentItemUsed value. It is written to
                                            ' the Oracle column of that same name.
                                            intTngActTrackScentItemNotUsed = trueFalseConvert(CStr(.Item("TngAct_TrackScentItemUsed")))
                                            cmdGetRecordsOracle.Connection = OracleConnection1
                                            cmdGetRecordsOracle.CommandText = "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type, TngAct_Amount, TngAct_Unit, TngAct_Date, TngAct_Wgt, TngAct_WgtUnit, TngAct_WgtLbs, TngAct_BakeTime, TngAct_EngProperly, TngAct_HideLoc, TngAct_NarcLoc, TngAct_Performance, TngAct_Hgt, TngAct_Depth, TngAct_Note, TngAct_TrackScentItem, TngAct_DistractionExpl, TngAct_SearchEval, TngAct_IndicateEval, TngAct_DifficultyEval, TngAct_TrackDistFt, TngAct_Located, TngAct_Released, TngAct_TrackScentItemUsed)" & _
                                                                                "VALUES ('" & SqlText(.Item("TngAct_ID")) & "', '" & SqlText(.Item("TNG_ID")) & "', '" & SqlText(.Item("TngAct_Type")) & "'," & _
                                                                                " '" & SqlText(.Item("TngAct_Amount")) & "', '" & SqlText(.Item("TngAct_Unit")) & "', to_date('" & SqlText(.Item("TngAct_Date")) & "', 'MM-DD-YYYY:hh:mi:ssam')," & _
                                                                                " '" & SqlText(.Item("TngAct_Wgt")) & "', '" & SqlText(.Item("TngAct_WgtUnit")) & "', '" & SqlText(.Item("TngAct_WgtLbs")) & "', '" & SqlText(.Item("TngAct_BakeTime")) & "', '" & SqlText(.Item("TngAct_EngProperly")) & "', '" & SqlText(.Item("TngAct_HideLoc")) & "'," & _
                                                                                " '" & SqlText(.Item("TngAct_NarcLoc")) & "', '" & SqlText(.Item("TngAct_Performance")) & "', '" & SqlText(.Item("TngAct_Hgt")) & "', '" & SqlText(.Item("TngAct_Depth")) & "', '" & SqlText(.Item("TngAct_Note")) & "', '" & SqlText(.Item("TngAct_TrackScentItem")) & "', '" & SqlText(.Item("TngAct_DistractionExpl")) & "'," & _
                                                                                " '" & SqlText(.Item("TngAct_SearchEval")) & "', '" & SqlText(.Item("TngAct_IndicateEval")) & "', '" & SqlText(.Item("TngAct_DifficultyEval")) & "', '" & SqlText(.Item("TngAct_TrackDistFt")) & "', '" & intTngActLocated & "', '" & intTngActReleased & "', '" & intTngActTrackScentItemNotUsed & "') "
                                            cmdGetRecordsOracle.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                oledbReaderMain.Close()

                                ' Commits once per training record. An error on a later record
                                ' cannot undo this record's delete and inserts.
                                oraTrans.Commit()
                                ' Clearing the reference stops the Finally block from rolling back
                                ' a transaction that has already been committed.
                                oraTrans = Nothing

                                ' Both connections are closed at the end of every record and
                                ' reopened at the top of the next pass.
                                K9Connection.Close()
                                OracleConnection1.Close()
                        End Select

                        BindingNavigatorMoveNextItem.PerformClick()
                    Next i_PR

                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & recordCount & ") Records exported to " & AgyInfo(11), _
                        "Exportation Complete!")
                    ' Returns the grid to its first row, which the Next clicks inside the loop had
                    ' moved away from.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    recordCount = 0
                    exptype = Nothing

                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                Cursor.Current = Cursors.Default    'Make sure to return the cursor to a normal status 
            Else
                MessageBox.Show("You must first set the Oracle UserId, Password and datasource. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            'Housekeeping
            If cmdGetRecords IsNot Nothing Then
                cmdGetRecords.Dispose()
            End If
            If cmdSendInfoOracle IsNot Nothing Then
                cmdSendInfoOracle.Dispose()
            End If
            If cmdPullByIDAccess IsNot Nothing Then
                cmdPullByIDAccess.Dispose()
            End If
            If cmdGetRecordsOracle IsNot Nothing Then
                cmdGetRecordsOracle.Dispose()
            End If
            If cmdDeleteRecordsOracle IsNot Nothing Then
                cmdDeleteRecordsOracle.Dispose()
            End If
            If cmdSendInfoOra IsNot Nothing Then
                cmdSendInfoOra.Dispose()
            End If

            'Close and destroy the connection to the Oracle Environment
            If OracleConnection1 IsNot Nothing Then
                If OracleConnection1.State = ConnectionState.Open Then
                    ' The rollback runs only when an error left a transaction begun but not
                    ' committed, and only while the connection is still open.
                    If oraTrans IsNot Nothing Then oraTrans.Rollback()
                    OracleConnection1.Close()
                End If
                ' Disposes the form-level Oracle connection after every export, whether it
                ' succeeded or failed.
                OracleConnection1.Dispose()
            End If
            'Close and destroy the connection to the Access db
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
            TNG_ID_oracle = Nothing
            strPostGUID = Nothing
            TngAct_ID = Nothing
            TNG_ID = Nothing
            recordCount = 0
        End Try
    End Sub

    ''' <summary>
    ''' Turns any value into SQL literal text by concatenating it onto an empty string, so Nothing
    ''' becomes "". It then doubles each single quote, so O'Brien becomes O''Brien. It adds no
    ''' surrounding quotes; callers place the result between their own quote marks.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Replace("" & value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs exportBackup first, then sets the caption that exportOracle's confirmation dialog
    ''' reads, and then starts the export in "all" mode. exportMessage must be set before
    ''' exportOracle runs.
    ''' </summary>
    Private Sub ExportAndOverwriteAllToOracleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAndOverwriteAllToOracleToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export and Overwrite Training Records **"
            Call exportOracle("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSynchHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSynchHome.Click
        Try
            ' This only ever makes the export menu item visible. It never hides the item again
            ' when the setting is False.
            If My.Settings.ShowOracleFunc = True Then
                ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Stores "ShowAll" as the filter mode in AgyInfo(19), then hides all three selection combo
    ''' boxes. The first list is also emptied, so no stale choice remains in it.
    ''' </summary>
    Private Sub setupShowAllRecords()
        Try
            AgyInfo(19) = "ShowAll"
            CboSelList.Visible = False
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
            CboSelList.Items.Clear()
            CboSelList.Text = ""
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Visibility is decided each time the dropdown opens, so a change in AgyInfo(4) takes effect
    ''' the next time the menu is opened.
    ''' </summary>
    Private Sub ChangeFilterToolStripMenuItem_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFilterToolStripMenuItem.DropDownOpened
        Try
            If AgyInfo(4) = "1" Then        '1 signifies that this is a clerical section and not a certified K9 team
                ShowAllToolStripMenuItem.Visible = False
                subShowAllEnteredDate.Visible = False
            Else
                ShowAllToolStripMenuItem.Visible = True
                subShowAllEnteredDate.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Like setupShowAllRecords, it hides all three lists. Unlike it, it leaves CboSelList's items
    ''' and text untouched.
    ''' </summary>
    Private Sub setupAllThisMonth()
        Try
            AgyInfo(19) = "All current month"
            CboSelList.Visible = False
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The second list is shown, enabled and emptied here, and nothing is loaded into it. The first
    ''' list is hidden and emptied, and the third is hidden.
    ''' </summary>
    Private Sub setupAllSelMonth()
        Try
            AgyInfo(19) = "BySelMonth"
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboSecondList.Items.Clear()
            CboSelList.Visible = False
            CboSelList.Items.Clear()
            cboThirdlist.Visible = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the chosen month from AgyInfo(21). If that text does not parse as a date, nothing
    ''' happens: the table, report and status line keep their previous contents.
    ''' </summary>
    Private Sub bySelMonth()
        Try
            Dim dtSelScanDate As Date = Nothing

            If IsDate(AgyInfo(21)) = True Then
                dtSelScanDate = CDate(AgyInfo(21))
                ' Only the month number and year of the parsed date are passed to the table
                ' adapter. Any date in March of a given year therefore loads all of that March's
                ' training records.
                TrainingTableAdapter.FillByMonthYear(WELDEFENDataSet.training, Month(dtSelScanDate), Year(dtSelScanDate))
                ' The report is refilled only while reportOpen is set, so an open report shows the
                ' same month as the grid.
                If reportOpen Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for the month of " & AgyInfo(21)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows and enables the second list and calls fillYearList. Unlike setupAllSelMonth, it does
    ''' not clear cboSecondList itself before doing so.
    ''' </summary>
    Private Sub setupBySelYear()
        Try
            AgyInfo(19) = "BySelYear"
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            CboSelList.Visible = False
            cboThirdlist.Visible = False
            CboSelList.Items.Clear()
            fillYearList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
