' Lets a user browse and maintain training records in a grid, filtering them through menu items
' and two combo boxes that share a mode key and filter values in the shared AgyInfo array. Each
' filter menu item first calls its setup routine and then usually runs a query routine.
' Afterwards, picks in CboSelList and cboSecondList re-run the query chosen by AgyInfo(19). Filter
' subjects go into AgyInfo(20), and the month, year or type goes into AgyInfo(21), or AgyInfo(22)
' in one case. Deleting a grid row asks for confirmation and then writes the change to the
' database straight away, and the exit and new-entry buttons hand control back to the main window
' or to the entry form.
Imports System.Data.OleDb

Partial Public Class Training
    Inherits System.Windows.Forms.Form

    '****This section of the code sets up the datagrid to wrap or not wrap when 
    '****the column width changes

    'keeps text on a single line within the datagrid
    Private Sub rbWrapOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWrapOff.CheckedChanged
        ' CheckedChanged fires on both radio buttons when the choice moves, once for the button
        ' being unchecked and once for the one being checked, so only the checked one sets the
        ' wrap mode.
        Try
            If rbWrapOff.Checked = True Then
                TrainingDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            End If
        Catch ex As Exception
            ' Each handler in this form catches its own exceptions, shows the message and ends the
            ' handler, so one failure never stops the form.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    'puts text in multiple lines within the datagrid
    Private Sub rbWrapOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWrapOn.CheckedChanged
        Try
            ' Same guard as the wrap-off handler, so the unchecked button's event leaves the grid
            ' alone.
            If rbWrapOn.Checked = True Then
                ' Wrapping works only when row heights are allowed to grow; the setting applies to
                ' every cell that has no style of its own.
                TrainingDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    '############################################################################################
    '****************************GENERAL PROCEEDURES SECTION*************************************
    '############################################################################################


    '****opens the daily training entry screen
    Private Sub btnNewTng_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTng.Click
        Try
            Dim addRec As New TngForm
            ' FirstSave and InfoPass are shared values set before Show, so they already hold these
            ' values when the entry form appears.
            FirstSave = True
            InfoPass = "new"
            addRec.WindowState = FormWindowState.Maximized
            ' Making the entry form a child of K9Main keeps it inside the main window.
            addRec.MdiParent = K9Main
            addRec.Show()
            ' The grid form closes only after the entry form is shown, so the user is never left
            ' without an open screen.
            Me.Close()


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Turns cboSecondList blue with white text while its list is open; the closing routine below
    ''' sets it back to white with black text.
    ''' </summary>
    Private Sub cboFilterSelect_DropDown(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            cboSecondList.BackColor = Color.CornflowerBlue
            cboSecondList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub cboFilterSelect_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            cboSecondList.BackColor = Color.White
            cboSecondList.ForeColor = Color.Black
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click


        Try

            ' Restores the main window's menu layout: the side panel goes back to 200 wide and the
            ' main menu strip is shown again.
            K9Main.Panel1.Width = 200
            K9Main.MnuStripMain.Visible = True
            K9Main.lblStatus.Text = "Select a task from the menu... "
            AgyInfo(18) = "Control" 'tells the K9Main select command where to go
            ' Resetting the info bar to its first entry keeps the bar in step with the menu now
            ' shown.
            frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
            Me.Close()


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Loads the list of training types into CboSelList, one entry for each distinct non-null
    ''' TNG_Type, in sorted order.
    ''' </summary>
    Private Sub fillTngTypes()
        Dim cmd As OleDbCommand
        Dim dr As OleDbDataReader

        Try
            ' Clearing first means repeated calls replace the list instead of adding duplicates.
            CboSelList.Items.Clear()
            ' connectToDB is called before K9Connection is used, since the Finally block below
            ' closes and disposes that connection at the end of every call.
            Call connectToDB()
            cmd = New OleDbCommand
            With cmd
                .Connection = K9Connection
                ' DISTINCT with the Is Not Null test gives each type once with no blank entry, and
                ' ORDER BY keeps the combo list alphabetical.
                .CommandText = "Select DISTINCT TNG_Type FROM training WHERE (((TNG_Type) Is Not Null))ORDER BY TNG_Type; "
            End With
            ' The reader is forward-only, so each Read moves to the next row until none are left.
            dr = cmd.ExecuteReader()
            While dr.Read()
                CboSelList.Items.Add(dr("TNG_Type"))
            End While
            dr.Close()
            K9Connection.Close()
            If (Not (cmd) Is Nothing) Then
                cmd.Dispose()
            End If
            If (Not (dr) Is Nothing) Then

                If (Not dr.IsClosed) Then
                    dr.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally

            ' Finally runs on success and on failure, including after the Return in Catch, so the
            ' connection is closed whichever path was taken.
            If (Not (K9Connection) Is Nothing) Then
                If (K9Connection.State = ConnectionState.Open) Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

        End Try


    End Sub

    '##################################################################################################
    '                                     SAVE PROCEDURE
    '##################################################################################################
    Private Sub SaveList()
        Try
            ' Validate commits any cell still being edited in the grid; without it, the last typed
            ' value could be missed by the save.
            Validate()
            ' EndEdit moves the current row's pending changes into the dataset table. Update only
            ' sees rows already in the table, so this must come before it.
            TrainingBindingSource.EndEdit()
            ' Update sends every added, changed and deleted row of the training table to the
            ' database through the adapter's commands.
            TrainingTableAdapter.Update(Me.WELDEFENDataSet.training)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub
    '##############################################################################################
    '                                   MAINTENANCE SECTION
    '##############################################################################################

    Private Sub TrainingDataGridView_UserDeletedRow(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles TrainingDataGridView.UserDeletedRow
        Try
            ' By the time this event fires, the row is already gone from the bound table, so
            ' saving here writes the delete to the database at once.
            Call SaveList()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub

    Private Sub TrainingDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TrainingDataGridView.UserDeletingRow
        Try
            Dim strYesNo As String
            ' The second button, No, is the default, so pressing Enter keeps the record.
            strYesNo = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' Setting Cancel stops the delete, so UserDeletedRow never fires and nothing is saved.
            If strYesNo = vbNo Then
                e.Cancel = True 'leaves the record alone
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub

    Private Sub mnuAllAllThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllAllThisMonth.Click
        Try
            ' The setup routine runs before the query so the controls and mode are ready when
            ' records load.
            Call setupAllThisMonth()
            Call CurrentMonth()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub CurrentMonth()

        Try
            ' Month and Year split the current date into numbers; a run in the third month of the
            ' year gives intMonthNum 3 with the current year in intYearNum.
            myDate = DateTime.Now
            intMonthNum = Month(myDate)
            intYearNum = Year(myDate)

            ' Refills the training table with only the rows for that month and year, and the grid
            ' shows them through its binding.
            TrainingTableAdapter.FillByMonthYear(Me.WELDEFENDataSet.training, intMonthNum, intYearNum)
            ' When a report is open it is refilled after the grid data, so the report matches the
            ' records now shown.
            If reportOpen = True Then
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records for the current month. "
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub mnuAllShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllShowAll.Click
        Try
            ' Same setup-then-query order as the other filter menu items.
            Call setupShowAllRecords()
            Call ShowAllRecords()


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub ShowAllRecords()
        Try
            ' Fill with no parameters reloads the whole training table, dropping any earlier
            ' filter.
            TrainingTableAdapter.Fill(Me.WELDEFENDataSet.training)
            If reportOpen = True Then
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub

    Private Sub ByTodaysDateToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByTodaysDateToolStripMenuItem.Click
        Try
            ' Runs the today setup before the query, in the same order as the other menu handlers.
            Call setupAllToday()
            Call AllToday()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub mnuHandlerAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHandlerAll.Click
        Try
            Call setupByHandler()
            ' Starts the handler filter on AgyInfo(3), which is also the fallback used when the
            ' handler box holds its placeholder or is empty.
            CboSelList.Text = AgyInfo(3)
            ' AgyInfo(20) holds the current filter subject that byHandler and the combo handlers
            ' read.
            AgyInfo(20) = AgyInfo(3)
            Call byHandler()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub


    Private Sub mnuK9All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9All.Click
        Try
            ' Same pattern as the handler menu item, but starting from AgyInfo(5) as the K9 filter
            ' value.
            Call setupByK9()
            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)
            Call byK9()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try


    End Sub


    Private Sub mnuTypeAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeAll.Click

        Try
            ' No records load here; the grid changes only when a type is picked in CboSelList,
            ' which then reads the AgyInfo(20) value set below.
            Call setupTypeAll()
            CboSelList.Text = "Select a Type"
            ' The second box starts on AgyInfo(3), so a type picked without changing the handler
            ' box filters by that value.
            cboSecondList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    '****************************************************************************************
    '**                        SELECTED AS FILTER CODE
    '****************************************************************************************
    Private Sub CboSelList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDown
        Try
            CboSelList.BackColor = Color.CornflowerBlue
            CboSelList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub CboSelList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDownClosed
        Try
            ' Restores the normal look after the list closes: white background with blue text.
            CboSelList.BackColor = Color.White
            CboSelList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the query for the current mode whenever a new entry is picked in the first filter
    ''' box. AgyInfo(19) holds the mode that the last setup routine left.
    ''' </summary>
    Private Sub CboSelList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboSelList.SelectedIndexChanged

        Try
            Select Case AgyInfo(19) 'checks AgyInfo(19) to see which combo box has been selected
                Case "ByHandler"
                    ' The placeholder text or an empty box falls back to AgyInfo(3). For example,
                    ' leaving "Select a Handler" showing filters by that value.
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf CboSelList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        ' "All Users" runs the unfiltered query and returns early so byHandler
                        ' below does not run afterwards and replace the result.
                        Call ShowAllRecords()
                        Return
                    Else
                        AgyInfo(20) = CboSelList.Text
                    End If
                    Call byHandler()
                Case "ByHandlerSelMonth"
                    ' The month comes from the second box, so nothing runs until that box holds
                    ' text IsDate accepts; otherwise the pick is ignored.
                    If IsDate(cboSecondList.Text) = True Then
                        AgyInfo(21) = cboSecondList.Text ' sets the month
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            Call bySelMonth()
                            Return
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                        Call HandlerSelectedMonth()
                    End If
                Case "ByHandlerSelYear"

                    ' Same three-way choice as ByHandler, but the query is limited to the year
                    ' already stored in AgyInfo(21).
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf CboSelList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        Call bySelYear()
                        Return
                    Else
                        AgyInfo(20) = CboSelList.Text
                    End If
                    Call handlerBySelYear()

                Case "ByK9"
                    ' K9 picks have no placeholder or "All Users" case; the box text is used as
                    ' the filter as it stands.
                    AgyInfo(20) = CboSelList.Text
                    Call byK9()
                Case "ByType"
                    ' In type modes this box holds the type, stored in AgyInfo(21), while
                    ' AgyInfo(20) keeps the handler set earlier from the menu or the second box.
                    AgyInfo(21) = CboSelList.Text
                    ' An "All Users" handler choice sends the type filter to the version that
                    ' ignores the handler.
                    If AgyInfo(20) = "All Users" Then
                        Call byTypeAll()
                    Else
                        Call ByType()
                    End If
                Case "ByTypeSelMonth"
                    AgyInfo(21) = CboSelList.Text
                    If AgyInfo(20) = "All Users" Then
                        Call byTypeSelMonthAll()
                    Else
                        Call TypeSelectedMonth()
                    End If
                Case "ByTypeSelYear"
                    AgyInfo(21) = CboSelList.Text
                    If AgyInfo(20) = "All Users" Then
                        Call byTypeSelYearAll()
                    Else
                        Call TypeSelectedYear()
                    End If
                Case "All current month"
                    ' The current-month mode ignores the picked text and just reloads the month's
                    ' records.
                    Call CurrentMonth()

                Case "K9ThisMonth"
                    AgyInfo(20) = CboSelList.Text
                    Call K9ThisMonth()

                Case "HandlerThisMonth"
                    ' Same placeholder, "All Users" and named-handler rules as ByHandler, limited
                    ' to the current month.
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf CboSelList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        Call CurrentMonth()
                        Return
                    Else
                        AgyInfo(20) = CboSelList.Text
                    End If
                    Call HandlerThisMonth()
                Case "TypeThisMonth"
                    AgyInfo(21) = CboSelList.Text
                    If AgyInfo(20) = "All Users" Then
                        ' Type filtering for the current month follows the same handler choice as
                        ' the ByType case.
                        Call byTypeShowAllThisMonth()
                    Else
                        Call bytypeThisMonth()
                    End If
                Case "ByK9SelMonth"
                    AgyInfo(20) = CboSelList.Text
                    ' The month for this query is already in AgyInfo(21), set from the second box.
                    Call K9SelectedMonth()
                Case "ByK9SelYear"
                    AgyInfo(20) = CboSelList.Text
                    Call K9bySelYear()
                Case "ByEnteredDateByHandler"
                    AgyInfo(20) = CboSelList.Text
                    ' "All Users" lists records by entered date for everyone; any other text
                    ' filters those records to that handler.
                    If AgyInfo(20) = "All Users" Then
                        Call ByEnteredDate()
                    Else
                        Call ByEnteredDateByHandler()
                    End If


            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try




    End Sub
    '****************************************************************************************
    '**                       SELECT AS FILTER CODE (2ND PART)
    '****************************************************************************************

    Private Sub cboSecondList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDown
        Try
            cboSecondList.BackColor = Color.CornflowerBlue
            cboSecondList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub cboSecondList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDownClosed
        Try
            cboSecondList.BackColor = Color.White
            cboSecondList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Handles the second filter box, which holds the handler in type modes and the month or year
    ''' in the selected-month and selected-year modes.
    ''' </summary>
    Private Sub cboSecondList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.SelectedIndexChanged

        Try


            Select Case AgyInfo(19) 'checks AgyInfo(19) to see which combo box has been selected
                ' In type modes this box supplies the handler, so the type in AgyInfo(21) from the
                ' first box is kept and only AgyInfo(20) changes.
                Case "TypeThisMonth"
                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboSecondList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        ' The early Return stops bytypeThisMonth from running after the all-users
                        ' query.
                        Call byTypeShowAllThisMonth()
                        Return
                    Else
                        AgyInfo(20) = cboSecondList.Text
                    End If
                    Call bytypeThisMonth()
                Case "ByType"
                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboSecondList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        Call byTypeAll()
                        Return
                    Else
                        AgyInfo(20) = cboSecondList.Text
                    End If
                    Call ByType()
                Case "ByK9SelMonth"
                    ' The K9 name is already in AgyInfo(20) from the first box, so only the month
                    ' is updated before re-querying.
                    AgyInfo(21) = cboSecondList.Text ' sets the month
                    Call K9SelectedMonth()


                Case "ByK9SelYear"
                    AgyInfo(21) = cboSecondList.Text
                    Call K9bySelYear()

                Case "ByHandlerSelMonth"
                    AgyInfo(21) = cboSecondList.Text ' sets the month
                    ' Unlike the same mode in the first box, this path stores the text without an
                    ' IsDate check and re-queries with the handler already in AgyInfo(20).
                    Call HandlerSelectedMonth()

                Case "ByHandlerSelYear"
                    ' Accepts only years after 1950 and no later than the current year. Val reads
                    ' the leading number, so text such as "abc" gives 0 and is ignored, as is 1950
                    ' itself.
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(DateTime.Now) Then
                        AgyInfo(21) = cboSecondList.Text ' sets the year
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            Call bySelYear()
                            Return
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If

                        Call handlerBySelYear()

                    End If
                Case "BySelMonth"
                    ' Text that IsDate rejects leaves the stored month and the grid unchanged.
                    If IsDate(cboSecondList.Text) = True Then
                        AgyInfo(21) = cboSecondList.Text ' sets the month
                        Call bySelMonth()

                    End If

                Case "ByTypeSelYear"
                    ' The year goes into AgyInfo(22) because AgyInfo(21) already holds the type
                    ' picked in the first box for this mode.
                    AgyInfo(22) = cboSecondList.Text

                    If AgyInfo(20) = "All Users" Then
                        Call byTypeSelYearAll()
                    Else
                        Call TypeSelectedYear()
                    End If

                Case "BySelYear"
                    ' Stored without a range check, unlike the handler-by-year case above.
                    AgyInfo(21) = cboSecondList.Text
                    Call bySelYear()

            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub mnuAllSelectedMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllSelectedMonth.Click
        Try
            Call setupAllSelMonth()
            ' Clearing the text first and then setting it makes sure the new value replaces
            ' whatever the previous mode left in the box.
            Me.cboSecondList.Text = ""
            ' Builds month-dash-year text from today; in the third month this is "3-" followed by
            ' the four-digit year.
            cboSecondList.Text = Month(DateTime.Now) & "-" & Year(DateTime.Now)
            ' The same text goes straight into AgyInfo(21), so bySelMonth has a month even though
            ' no pick event has run.
            AgyInfo(21) = Month(DateTime.Now) & "-" & Year(DateTime.Now)
            Call bySelMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

    End Sub

End Class
