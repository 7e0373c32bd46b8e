' Handles the training form's maintenance and report menus. Each report menu item toggles one of
' the report viewers against the record grid. btnPreview.Text ('View Report' or 'Close Report') is
' the shared state that decides whether a click opens or closes a report, and reportOpen mirrors
' it. The second selection list's text drives filtered queries: AgyInfo(19) picks the query mode,
' and AgyInfo(20), (21) and (22) carry the handler, the date or year, and the type, so those slots
' must be set before the query routines run. A blank-record routine loads deletable rows and
' removes them all at once or one by one, saving through SaveList, and setRecCount counts training
' rows into recCount.
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing


Partial Public Class Training
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the rows that FillByDeletable returns and lets the user delete them all at once, one
    ''' at a time, or not at all. Every path reports through a message box, and errors are shown
    ''' rather than raised.
    ''' </summary>
    Private Sub SelectBlankRecordsForDeletionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBlankRecordsForDeletionToolStripMenuItem.Click
        Try
            'Justification - This routine clears all the appropriate fields and selects all fields from the training table 
            'that have blank data in it.  To use this function, the first column of the training table must be left blank

            Dim intX As Integer = 0
            Dim dlgResult As DialogResult
            Dim result As DialogResult

            ' Both selection lists are hidden and the first one is emptied, so no filter choice is
            ' left on screen while the deletable set is displayed.
            CboSelList.Visible = False
            cboSecondList.Visible = False
            CboSelList.Items.Clear()
            CboSelList.Text = ""

            ' Replaces the training table's contents with the possibly blank rows, and
            ' TrainingBindingSource then walks this set, so its Count is the number of candidates.
            Me.TrainingTableAdapter.FillByDeletable(Me.WELDEFENDataSet.training)

            K9Main.lblStatus.Text = "Displaying all possibly blank Training records ."
            'two options of deletion appear to either delete all possibly blank records at once, one at a time, or not at all
            dlgResult = MessageBox.Show("CYDERIA 2006 has selected all records that appear to be blank. Would you like to Delete all records displayed in the list? Click 'No' to Delete the records one at a time or 'Cancel' to Cancel this action altogether.", "** Delete Blank Records **", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            ' Lets pending messages run so the form can repaint after the dialog closes and before
            ' deletion starts.
            Application.DoEvents()

            If dlgResult = Windows.Forms.DialogResult.Yes Then 'all blank records will be removed at once
                ' TrainingBindingSource.Count is read once when the loop starts, so the loop runs
                ' once per candidate, and each RemoveCurrent drops the current row so the next one
                ' becomes current. With 3 candidates, x runs from 0 to 2, three rows are removed
                ' and intX ends at 3.
                Cursor.Current = Cursors.WaitCursor
                For x As Integer = 0 To TrainingBindingSource.Count - 1
                    TrainingBindingSource.RemoveCurrent()
                    intX = intX + 1
                Next x
                ' A single SaveList call persists all removals after the loop, so an error here
                ' lands in the Catch after the rows have already left the binding source.
                SaveList()
                Cursor.Current = Cursors.Default
                MessageBox.Show("Deleted " & intX & " records.", "** Deletions Complete **")  ' alert the user with how many records were deleted
            ElseIf dlgResult = Windows.Forms.DialogResult.No Then 'asks the user is they want to view each record before deleting.
                ' The loop bound is again fixed at the starting Count, giving one prompt per
                ' candidate whether the user deletes or skips.
                For x As Integer = 0 To TrainingBindingSource.Count - 1
                    result = MessageBox.Show("Delete the Selected record?", "CYDERIA 2006", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If result = Windows.Forms.DialogResult.Yes Then 'select (blank record) to delete
                        ' Each deletion is saved at once, so rows deleted before a later Cancel
                        ' stay deleted.
                        TrainingBindingSource.RemoveCurrent()
                        SaveList()
                        intX = intX + 1
                    ElseIf result = Windows.Forms.DialogResult.No Then
                        ' Skipping advances the navigator so the next prompt refers to the
                        ' following row.
                        BindingNavigatorMoveNextItem.PerformClick()
                    ElseIf result = Windows.Forms.DialogResult.Cancel Then
                        MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Leaving here skips both the count message and the completion status text
                        ' below.
                        Exit Sub 'deletion process aborted the form remains open.
                    End If
                Next x
                MessageBox.Show("Deleted " & intX & " records.", "** Deletions Complete **")
            Else
                ' Reached for Cancel or any other result, such as closing the dialog.
                MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            K9Main.lblStatus.Text = "Blank record deletion process complete!."
        Catch ex As Exception
            ' Any exception, including one from the fill or from SaveList, is shown with its
            ' message, and the status label is then left unchanged.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of the second list's text, whether typed or set in code, and dispatches
    ''' on the report mode stored in AgyInfo(19). Each case stores the chosen value in AgyInfo(21)
    ''' or AgyInfo(22) before calling its query. A mode with no matching case does nothing.
    ''' </summary>
    Private Sub cboSecondList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.TextChanged
        Try

            Select Case AgyInfo(19)
                Case "ByTypeSelYear"
                    ' Type modes keep the chosen type in AgyInfo(22) and branch on the handler
                    ' already held in AgyInfo(20).
                    AgyInfo(22) = cboSecondList.Text
                    If AgyInfo(20) = "All Users" Then
                        byTypeSelYearAll()
                    Else
                        TypeSelectedYear()
                    End If
                Case "ByK9SelYear"
                    AgyInfo(21) = cboSecondList.Text
                    K9bySelYear()
                Case "ByHandlerSelYear"
                    ' Because this fires on each keystroke, nothing runs until Val yields a year
                    ' after 1950 and no later than the current year. While a four-digit year is
                    ' typed, the partial values 2 and 20 fail the test, and text such as 'abc'
                    ' gives 0 and is ignored.
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(Date.Now) Then

                        AgyInfo(21) = cboSecondList.Text
                        ' An empty handler list or its prompt text falls back to AgyInfo(3). 'All
                        ' Users' switches to the all-users year query and returns early, so the
                        ' handler query does not also run.
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            bySelYear()
                            Exit Sub
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                        ' Reached with AgyInfo(20) and AgyInfo(21) both set for a single handler
                        ' and a valid year.
                        handlerBySelYear()
                    End If

                Case "BySelYear"
                    AgyInfo(21) = cboSecondList.Text
                    bySelYear()
                Case "ByEnteredDate"
                    AgyInfo(21) = cboSecondList.Text
                    ByEnteredDate()
                Case "ByHandlerSelMonth"
                    ' Partial or invalid month text is ignored until IsDate accepts it, so only a
                    ' complete date triggers a query.
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(21) = cboSecondList.Text
                        ' Handler resolution works as in the year mode, except that 'All Users'
                        ' leads to the all-users month query.
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            bySelMonth()
                            Exit Sub
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If

                        HandlerSelectedMonth()
                    End If
                Case "ByTypeSelMonth"
                    AgyInfo(22) = cboSecondList.Text
                    ' As in the year type mode, 'All Users' in AgyInfo(20) selects the all-users
                    ' type query.
                    If AgyInfo(20) = "All Users" Then
                        byTypeSelMonthAll()
                    Else
                        TypeSelectedMonth()
                    End If
                Case "ByK9SelMonth"
                    AgyInfo(21) = cboSecondList.Text
                    K9SelectedMonth()
                Case "BySelMonth"
                    AgyInfo(21) = cboSecondList.Text
                    bySelMonth()

                Case "ByEnteredDateByHandler"
                    AgyInfo(21) = cboSecondList.Text
                    ' With 'All Users' in AgyInfo(20), the handler filter is dropped and the plain
                    ' entered-date query runs.
                    If AgyInfo(20) = "All Users" Then
                        ByEnteredDate()
                    Else
                        ByEnteredDateByHandler()
                    End If

            End Select
        Catch ex As Exception
            ' Errors from any of the query routines end up here, so a failed query leaves the
            ' AgyInfo slots as they were just set.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the entered-date view, then seeds the second list with today's date. Setting that
    ''' text raises cboSecondList_TextChanged, which queries according to whatever mode AgyInfo(19)
    ''' holds at that moment.
    ''' </summary>
    Private Sub subShowAllEnteredDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subShowAllEnteredDate.Click
        'Sub procedure to show only the records entered date specified by the user on the first list. 
        Try
            setupAllByEnteredDate()

            cboSecondList.Text = Date.Now.Date
            ' The date is also written straight to AgyInfo(21), so the slot holds today's date
            ' after this handler whichever case the change event took.
            AgyInfo(21) = cboSecondList.Text

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the all-records entered-date item but also fills the handler list.
    ''' </summary>
    Private Sub SubEnteredDateSelHandler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubEnteredDateSelHandler.Click
        'Sub procedure to show only the records the entered date specified by the user on the first list and the handler specified

        Try
            setupEnteredDateSelHandler()
            ' The date is set before the handler list, so the query this assignment triggers sees
            ' whatever the handler list held beforehand. The handler list is then set to
            ' AgyInfo(3).
            cboSecondList.Text = Date.Now.Date
            AgyInfo(21) = cboSecondList.Text

            CboSelList.Text = CStr(AgyInfo(3))

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the total number of training rows in recCount. COUNT(*) returns one scalar, which
    ''' CInt converts.
    ''' </summary>
    Public Sub setRecCount()
        'counts the records in the training table.
        Try

            connectToDB()
            ' The command runs on K9Connection after connectToDB, and the connection is closed on
            ' both the success and the error path.
            Dim mycommand As New OleDb.OleDbCommand("SELECT COUNT(*) from training", K9Connection)
            Dim test As Integer = CInt(mycommand.ExecuteScalar())
            recCount = test
            ' If the query throws, execution jumps to the Catch, which closes the connection, and
            ' recCount keeps its previous value.
            K9Connection.Close()

        Catch ex As Exception
            K9Connection.Close()
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only the 'Close Report' text has an effect: all nine viewers are hidden, so whichever report
    ''' is open closes, and the grid and editing buttons come back. With 'View Report' showing, a
    ''' click does nothing, because reports are opened from the menu items.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' Subprocedure that if the Preview button is selected to Close report then the form will
        ' revert to display the training records form.

        Try

            Select Case btnPreview.Text

                Case "Close Report"
                    reportOpen = False
                    ReportViewer1.Visible = False
                    ReportViewer2.Visible = False
                    ReportViewer3.Visible = False
                    ReportViewer4.Visible = False
                    ReportViewer5.Visible = False
                    ReportViewer6.Visible = False
                    ReportViewer7.Visible = False
                    ReportViewer8.Visible = False
                    ReportViewer9.Visible = False
                    TrainingDataGridView.Visible = True
                    ' Restoring this text lets the report menu items open a report again, since
                    ' they branch on it.
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the training activity list as a modal dialog, and Using disposes it when it closes.
    ''' </summary>
    Private Sub TrainingActMaintenanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingActMaintenanceToolStripMenuItem.Click
        Try
            Using tngAct As New TngActList
                tngAct.ShowDialog()
            End Using
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles ReportViewer6 with btnPreview.Text as the state. 'View Report' fills the viewer and
    ''' shows it over the grid, and 'Close Report' hides it and restores the grid. Any other text
    ''' leaves everything as it is.
    ''' </summary>
    Private Sub mnuTngActTotGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngActTotGraph.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    ' Setting the wait cursor and then calling DoEvents lets the cursor change
                    ' appear before ReportFiller and the refresh hold the UI thread.
                    Application.DoEvents()
                    reportOpen = True
                    ' reportOpen is already True during this call, and ReportFiller runs before
                    ' the viewer is shown and refreshed.
                    ReportFiller()

                    ReportViewer6.Visible = True
                    ' Fill docking makes the viewer cover the form's client area in place of the
                    ' hidden grid.
                    ReportViewer6.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer6.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable Training Time Graph"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    ' New and Delete are disabled while a report is shown and enabled again only
                    ' by a close branch.
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                ' Choosing the same menu item while its report is open closes it, just like the
                ' preview button.
                Case "Close Report"
                    reportOpen = False
                    ReportViewer6.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer5, and its close branch also returns the preview button
    ''' to image-only display.
    ''' </summary>
    Private Sub mnuTngActSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngActSummary.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer5.Visible = True
                    ReportViewer5.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer5.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ReportViewer5.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer4, the activity summary graph.
    ''' </summary>
    Private Sub mnuTngActSummGrph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngActSummGrph.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready to show the Activity Summary graph
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer4.Visible = True
                    ReportViewer4.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer4.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable Training Time Graph"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ReportViewer4.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer1, restoring image-only display on close.
    ''' </summary>
    Private Sub mnuTngSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngSummary.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer1.Visible = True
                    ReportViewer1.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer1.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable listing of Training Records."

                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ReportViewer1.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer2, also restoring image-only display on close.
    ''' </summary>
    Private Sub mnuTngTimeSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngTimeSummary.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer2.Visible = True
                    ReportViewer2.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer2.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ReportViewer2.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer3, using the training time graph label.
    ''' </summary>
    Private Sub mnuTngTimeGrph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngTimeGrph.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer3.Visible = True
                    ReportViewer3.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer3.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable Training Time Graph"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ReportViewer3.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle pattern for ReportViewer7, using the same label text as the graph reports.
    ''' </summary>
    Private Sub mnuTngPerform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTngPerform.Click
        Try
            Select Case btnPreview.Text

                Case "View Report"

                    ' Do report view stuff when ready
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()

                    ReportViewer7.Visible = True
                    ReportViewer7.Dock = Windows.Forms.DockStyle.Fill
                    Me.ReportViewer7.RefreshReport()

                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable Training Time Graph"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                ' Closing here hides ReportViewer7 and brings back the grid and the editing
                ' buttons.
                Case "Close Report"
                    reportOpen = False
                    ReportViewer7.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Listing of Training Records."
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

End Class
