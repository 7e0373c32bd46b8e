' Handles the training form's menu commands that choose a filter mode: all records, by handler, by
' dog or by type, for this month, a chosen month or a chosen year. Each command seeds the filter
' combo boxes and the shared AgyInfo slots with defaults, and some then reload the training table
' through TrainingTableAdapter fill queries. The chosen list value travels in AgyInfo(20) and the
' period text in AgyInfo(21), so those slots must be set before a fill routine reads them. After a
' fill, ReportFiller refreshes the report when reportOpen is set, and K9Main's status label
' describes the filter. The file also deletes records, and exports records after replacing short
' IDs with GUIDs.
Imports System.Data.OleDb
Partial Public Class Training
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches to the all-records-by-year view. The setup routine runs first, then the current
    ''' year is put into both the second combo and AgyInfo(21) before bySelYear is called; in 2024
    ''' both hold "2024".
    ''' </summary>
    Private Sub mnuAllSelectedYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllSelectedYear.Click
        Try
            setupBySelYear()
            cboSecondList.Text = ""
            cboSecondList.Text = CStr(Year(Date.Now))
            AgyInfo(21) = CStr(Year(Date.Now))
            bySelYear()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the second combo with 21 years, newest first. The loop counts down from the current
    ''' year to 20 years earlier, inclusive, so in 2024 the items run from 2024 to 2004. The items
    ''' are added as Integers, not text.
    ''' </summary>
    Private Sub fillYearList()
        Try
            Dim intyear As Integer
            Dim thisYear As Integer = Year(Date.Now)
            cboSecondList.Items.Clear()
            For intyear = thisYear To thisYear - 20 Step -1
                cboSecondList.Items.Add(intyear)
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the handler-by-month view with month-year text built without zero padding, so July
    ''' 2024 gives "7-2024", the format described for HandlerSelectedMonth. The combo's items are
    ''' cleared first, so only the typed text remains.
    ''' </summary>
    Private Sub mnuHandlerSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHandlerSelMonth.Click
        Try
            setupByHandlerSelMonth()
            cboSecondList.Items.Clear()
            cboSecondList.Text = ""
            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            AgyInfo(21) = Month(Date.Now) & "-" & Year(Date.Now)
            ' The handler selection defaults to AgyInfo(3), the value btnDelete_Click compares
            ' with a record's handler cell. It is copied into AgyInfo(20), the slot the fill
            ' routines pass as the handler or dog filter.
            CboSelList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)

            fillHandlerList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the handler-by-year view with the current year in the second combo and in
    ''' AgyInfo(21). No fill is run here.
    ''' </summary>
    Private Sub mnuHandlerSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHandlerSelYear.Click
        Try
            setupByHandlerSelYear()
            cboSecondList.Text = CStr(Year(Date.Now))
            AgyInfo(21) = CStr(Year(Date.Now))
            CboSelList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' AgyInfo(20) must hold the handler before HandlerThisMonth runs, because that method passes
    ''' the slot to FillByHandlerMonthYear.
    ''' </summary>
    Private Sub mnuHandlerThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHandlerThisMonth.Click
        Try
            setupByHandlerThisMonth()
            CboSelList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)

            HandlerThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The dog views default to AgyInfo(5), where the handler views use AgyInfo(3). The value is
    ''' placed in AgyInfo(20) before K9ThisMonth, which filters on that slot.
    ''' </summary>
    Private Sub mnuK9ThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9ThisMonth.Click
        Try
            setupByK9ThisMonth()

            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)
            K9ThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the dog-by-month view with "month-year" text, such as "7-2024", in the second combo
    ''' and AgyInfo(21), and the default dog in AgyInfo(20). No fill is run here.
    ''' </summary>
    Private Sub mnuK9SelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9SelMonth.Click
        Try
            setupK9BySelMonth()
            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            AgyInfo(21) = Month(Date.Now) & "-" & Year(Date.Now)

            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the current year and the default dog in their slots, then loads that dog's records for
    ''' the year through K9bySelYear.
    ''' </summary>
    Private Sub mnuK9SelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9SelYear.Click
        Try
            setupByK9SelYear()
            cboSecondList.Text = CStr(Year(Date.Now))
            AgyInfo(21) = CStr(Year(Date.Now))

            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)
            K9bySelYear()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In the type views the combos change roles. The first combo prompts for a type, and
    ''' AgyInfo(3) is shown in the second combo and stored in AgyInfo(20).
    ''' </summary>
    Private Sub mnuTypeThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeThisMonth.Click
        Try
            setupTypeThisMonth()
            CboSelList.Text = "Select a Type"
            cboSecondList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
            setupTypeThisMonth()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In the type-by-month view, the month-year text goes in the second combo and AgyInfo(3) in
    ''' the third combo and AgyInfo(20). The first combo prompts for a type.
    ''' </summary>
    Private Sub mnuTypeSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeSelMonth.Click
        Try
            setupTypeSelMonth()

            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            CboSelList.Text = "Select a Type"
            cboThirdlist.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In the type-by-year view, the year is kept in AgyInfo(22), and AgyInfo(3) goes to the third
    ''' combo and AgyInfo(20).
    ''' </summary>
    Private Sub mnuTypeSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeSelYear.Click
        Try
            setupTypeSelYear()

            cboSecondList.Text = CStr(Year(Date.Now))
            AgyInfo(22) = CStr(Year(Date.Now))
            cboThirdlist.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
            CboSelList.Text = "Select a Type"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Filters by the type text in the first combo, the current month and year, and AgyInfo(20).
    ''' The status line takes the type wording from AgyInfo(21), not from the combo.
    ''' </summary>
    Private Sub bytypeThisMonth()
        Try
            ' myDate, intMonthNum and intYearNum are not local. Each of these routines overwrites
            ' them with the current date's parts.
            myDate = Date.Now
            intMonthNum = Month(myDate)
            intYearNum = Year(myDate)
            TrainingTableAdapter.FillByTypeMonthYear(Me.WELDEFENDataSet.training, CboSelList.Text, intMonthNum, intYearNum, AgyInfo(20))
            ' The report is rebuilt only while it is open; otherwise only the grid's data changes.
            If reportOpen = True Then
                ReportFiller()
            End If

            K9Main.lblStatus.Text = "Displaying all Training records of type " & AgyInfo(21) & " for " & AgyInfo(20)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the current month's records for the dog held in AgyInfo(20). In July 2024 the query
    ''' gets month 7 and year 2024.
    ''' </summary>
    Private Sub K9ThisMonth()
        Try
            myDate = Date.Now
            intMonthNum = Month(myDate)
            intYearNum = Year(myDate)

            TrainingTableAdapter.FillByK9MonthYear(Me.WELDEFENDataSet.training, AgyInfo(20), intMonthNum, intYearNum)
            If reportOpen = True Then
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for this month."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as K9ThisMonth, but matches AgyInfo(20) against the handler through
    ''' FillByHandlerMonthYear.
    ''' </summary>
    Private Sub HandlerThisMonth()
        Try
            myDate = Date.Now
            intMonthNum = Month(myDate)
            intYearNum = Year(myDate)

            TrainingTableAdapter.FillByHandlerMonthYear(Me.WELDEFENDataSet.training, AgyInfo(20), intMonthNum, intYearNum)
            If reportOpen = True Then
                ReportFiller()
            End If

            K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for this month."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' AgyInfo(21) holds month-year text, for example month 7 of 2024 as "7-2024". Text that IsDate
    ''' rejects leaves the grid and status unchanged.
    ''' </summary>
    Private Sub HandlerSelectedMonth()
        Try
            Dim checkDate As New Date
            ' Assigning Nothing leaves the Date at its default value. The value is replaced only
            ' when IsDate accepts the text.
            checkDate = Nothing
            If IsDate(AgyInfo(21)) = True Then
                checkDate = CType(AgyInfo(21), Date)
                ' Only the month and year of the parsed date reach the query, so the day that the
                ' conversion picks has no effect.
                TrainingTableAdapter.FillByHandlerMonthYear(Me.WELDEFENDataSet.training, AgyInfo(20), Month(checkDate), Year(checkDate))
                If reportOpen = True Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for the month of " & AgyInfo(21)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same as HandlerSelectedMonth, but AgyInfo(20) is passed to FillByK9MonthYear to filter by
    ''' dog. Invalid text is dropped without a message.
    ''' </summary>
    Private Sub K9SelectedMonth()
        Try
            Dim checkDate As New Date
            checkDate = Nothing
            If IsDate(AgyInfo(21)) = True Then
                checkDate = CType(AgyInfo(21), Date)
                ' The check on AgyInfo(21), the report refresh and the status text match
                ' HandlerSelectedMonth. Only the fill query differs.
                TrainingTableAdapter.FillByK9MonthYear(Me.WELDEFENDataSet.training, AgyInfo(20), Month(checkDate), Year(checkDate))
                If reportOpen = True Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for the month of " & AgyInfo(21)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Also runs from the listing menu item. Deletion is allowed when AgyInfo(3) equals the current
    ''' row's handler cell, when that cell is blank, or when AgyInfo(4) is "3". Prefixing "" turns a
    ''' DBNull cell into empty text for the comparisons. With no current row, the cell access throws
    ''' and the Catch shows the message.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click, ListingOfTrainingRecordsToolStripMenuItem.Click
        Try
            If AgyInfo(3) = "" & TrainingDataGridView.CurrentRow.Cells("TNGHandlerDataGridViewTextBoxColumn").Value Or "" & TrainingDataGridView.CurrentRow.Cells("TNGHandlerDataGridViewTextBoxColumn").Value = "" Or AgyInfo(4) = "3" Then
                ' Button2 makes No the default button, so pressing Enter does not delete.
                Dim choice As DialogResult = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If choice = Windows.Forms.DialogResult.Yes Then
                    ' The current row is removed through the binding source, and SaveList is
                    ' called next.
                    TrainingBindingSource.RemoveCurrent()
                    SaveList()
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                    Return
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies every record in the binding source, with its trainingacts rows, into the database
    ''' whose path is in AgyInfo(11). With "all", a matching training row in that database is
    ''' deleted before the copy. With "new", only records whose TNG_ID is absent there are copied.
    ''' Before copying, short IDs in the local trainingacts and training tables are replaced by GUID
    ''' strings.
    ''' </summary>
    Private Sub exportTngRecs(ByVal exptype As String)


        Dim dataReader As OleDbDataReader
        Dim old_ID As String
        Dim strAccessConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AgyInfo(11) & ";Jet OLEDB:Database Password=<db_password>;"
        ' cnSmartApps opens the export database directly. It is used only to test whether a TNG_ID
        ' already exists there and to delete it in "all" mode.
        Dim cnSmartApps As New OleDbConnection(strAccessConn)
        Dim c As String = "MS Access;Database=" & AgyInfo(11) & ";pwd=<db_password>"
        Dim cmdSelect As New OleDbCommand
        Dim cmdUpdate As New OleDbCommand
        Dim cmdExport3 As New OleDbCommand
        Dim oID As String 'This is to hold the old ID (prior to changing it) in the event it is replaced with a new one
        Dim nID As String 'This is to hold the new ID
        ' Counts the training rows inserted into the export database. The count is shown in the
        ' final message.
        Dim exportCtr As Integer = 0
        Dim TNG_ID As String
        Try

            ' With an empty path, only the warning is shown. The Return still passes through the
            ' Finally block.
            If AgyInfo(11) <> "" Then
                Dim rvM As DialogResult = MessageBox.Show("You have chosen to export (" & CStr(TrainingBindingSource.Count) & ") records to " & AgyInfo(11) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If rvM = Windows.Forms.DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor
                    K9Main.lblStatus.Text = "Checking and adjusting record ID's where necessary."
                    ' DoEvents lets the status label repaint during a run that holds the UI
                    ' thread.
                    Application.DoEvents()
                    connectToDB()
                    cmdSelect.Connection = K9Connection
                    ' A GUID string is 36 characters long, so an ID given a new GUID no longer
                    ' matches the under-20 test on later exports.
                    cmdSelect.CommandText = "Select * FROM trainingacts WHERE Len([TngAct_ID]) < 20; "
                    dataReader = cmdSelect.ExecuteReader

                    Do While dataReader.Read()
                        nID = System.Guid.NewGuid.ToString
                        oID = CStr((dataReader("TngAct_ID")))

                        cmdUpdate.Connection = K9Connection
                        cmdUpdate.CommandText = "UPDATE trainingacts SET TngAct_ID = ? WHERE TngAct_ID = ?; "
                        cmdUpdate.Parameters.Clear()
                        cmdUpdate.Parameters.AddWithValue("@newID", nID)
                        ' If(oID, "") sends empty text rather than Nothing as the parameter value.
                        cmdUpdate.Parameters.AddWithValue("@oldID", If(oID, ""))
                        cmdUpdate.ExecuteNonQuery()
                        nID = ""
                        oID = ""
                    Loop
                    dataReader.Close()
                    K9Connection.Close()

                    ' The loop walks the records by clicking the navigator buttons. Each iteration
                    ' reads the grid's current row and then moves next, so 3 records are visited
                    ' at positions 0, 1 and 2.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    For ctr As Integer = 0 To TrainingBindingSource.Count - 1
                        old_ID = CStr(TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value)
                        TNG_ID = old_ID
                        ' Applies the same 20-character test to training rows. TNG_ID takes the
                        ' new GUID, so the lookup, delete and inserts below use the renamed key.
                        If Len(old_ID) < 20 Then
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" & CStr(TrainingBindingNavigator.BindingSource.Position) & "."
                            Application.DoEvents()
                            connectToDB()
                            cmdSelect.Connection = K9Connection
                            nID = System.Guid.NewGuid.ToString
                            TNG_ID = nID
                            cmdSelect.CommandText = "UPDATE training SET TNG_ID = ? WHERE TNG_ID = ?; "
                            cmdSelect.Parameters.Clear()
                            cmdSelect.Parameters.AddWithValue("@newID", nID)
                            cmdSelect.Parameters.AddWithValue("@oldID", If(old_ID, ""))
                            cmdSelect.ExecuteNonQuery()
                            K9Connection.Close()
                            ' The listed row takes the new ID as well, so a later export or save
                            ' finds the record.
                            Dim IDRow As DataRow = CType(TrainingBindingSource.Current, DataRowView).Row
                            ' Saving the row state first lets an unmodified row be set back to
                            ' unchanged after the ID is assigned. A row already edited keeps its
                            ' pending state.
                            Dim IDRowUnchanged As Boolean = (IDRow.RowState = DataRowState.Unchanged)
                            IDRow("TNG_ID") = nID
                            If IDRowUnchanged Then IDRow.AcceptChanges()
                        End If
                        ' Looks up the current TNG_ID in the export database. HasRows on this
                        ' reader chooses what each export mode does.
                        cnSmartApps.Open()
                        cmdSelect.Connection = cnSmartApps
                        cmdSelect.CommandText = "Select * FROM training WHERE TNG_ID = ?; "
                        cmdSelect.Parameters.Clear()
                        cmdSelect.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                        dataReader = cmdSelect.ExecuteReader
                        Select Case exptype

                            Case "all"
                                If dataReader.HasRows = True Then
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & CStr(TrainingBindingNavigator.BindingSource.Position) & "."
                                    Application.DoEvents()
                                    cmdUpdate.Connection = cnSmartApps
                                    ' Deleting the existing row before the insert makes "all"
                                    ' replace the record, not duplicate it.
                                    cmdUpdate.CommandText = "DELETE training.* FROM training WHERE TNG_ID = ?; "
                                    cmdUpdate.Parameters.Clear()
                                    cmdUpdate.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                                    cmdUpdate.ExecuteNonQuery()
                                End If
                                dataReader.Close()
                                cnSmartApps.Close()
                                K9Main.lblStatus.Text = "Exporting Item # " & CStr(TrainingBindingNavigator.BindingSource.Position) & "."
                                Application.DoEvents()
                                connectToDB()
                                cmdUpdate.Connection = K9Connection
                                ' The bracketed DATABASE clause lets one query on the local
                                ' connection insert into the export file's training table. Select
                                ' * relies on both tables having matching columns.
                                cmdUpdate.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=<db_password>].training Select * FROM training WHERE TNG_ID = ?; "
                                cmdUpdate.Parameters.Clear()
                                cmdUpdate.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                                cmdUpdate.ExecuteNonQuery()
                                exportCtr = exportCtr + 1
                                cmdExport3.Connection = K9Connection
                                ' The trainingacts rows that carry the same TNG_ID are copied
                                ' right after their training record.
                                cmdExport3.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=<db_password>].trainingacts Select * FROM trainingacts WHERE TNG_ID = ?; "
                                cmdExport3.Parameters.Clear()
                                cmdExport3.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                                cmdExport3.ExecuteNonQuery()
                                K9Connection.Close()
                            Case "new"
                                ' In "new" mode, records already present in the export database
                                ' are skipped and not counted.
                                If dataReader.HasRows = False Then

                                    K9Main.lblStatus.Text = "Exporting Item# " & CStr(TrainingBindingNavigator.BindingSource.Position) & "."
                                    Application.DoEvents()
                                    connectToDB()
                                    cmdUpdate.Connection = K9Connection
                                    cmdUpdate.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=<db_password>].training Select * FROM training WHERE TNG_ID = ?; "
                                    cmdUpdate.Parameters.Clear()
                                    cmdUpdate.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                                    cmdUpdate.ExecuteNonQuery()
                                    exportCtr = exportCtr + 1
                                    cmdExport3.Connection = K9Connection
                                    cmdExport3.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=<db_password>].trainingacts Select * FROM trainingacts WHERE TNG_ID = ?; "
                                    cmdExport3.Parameters.Clear()
                                    cmdExport3.Parameters.AddWithValue("@tngID", If(TNG_ID, ""))
                                    cmdExport3.ExecuteNonQuery()
                                    K9Connection.Close()
                                End If
                                dataReader.Close()
                                cnSmartApps.Close()
                        End Select

                        ' Moves to the next record, so the next iteration reads the next grid row.
                        BindingNavigatorMoveNextItem.PerformClick()
                    Next
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & CStr(exportCtr) & ") Records exported to " & AgyInfo(11), "Exportation Complete!")
                    ' Returns to the first record after the walk, and resets the counter for the
                    ' next run.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    exportCtr = 0
                    exptype = Nothing
                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                ' Restores the cursor whether the export ran or was cancelled.
                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs after success, errors and the early Return. It disposes the commands, closes
            ' the shared K9Connection and closes the export connection only if it is still open.
            If Not cmdSelect Is Nothing Then cmdSelect.Dispose()
            If Not cmdUpdate Is Nothing Then cmdUpdate.Dispose()
            If Not cmdExport3 Is Nothing Then cmdExport3.Dispose()
            If Not K9Connection Is Nothing Then K9Connection.Close()
            If Not cnSmartApps Is Nothing Then
                If cnSmartApps.State = ConnectionState.Open Then
                    cnSmartApps.Close()
                End If
                cnSmartApps.Dispose()
            End If
            strAccessConn = Nothing
            c = Nothing
            old_ID = Nothing
            nID = Nothing
            oID = Nothing
            TNG_ID = Nothing
            exportCtr = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' exportBackup runs before anything else. exportMessage is set before exportTngRecs because it
    ''' becomes the confirmation dialog's caption.
    ''' </summary>
    Private Sub ExportNewRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export New Training Records **"
            exportTngRecs("new")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the new-records export, but "all" makes exportTngRecs replace matching
    ''' records in the export database.
    ''' </summary>
    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export and Overwrite Training Records **"
            exportTngRecs("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
