' Fills the report dataset's UsageReportData and UsageActs tables according to a filter mode read
' from AgyInfo, and swaps report viewers in and out over the main usage grid. The two report menu
' handlers share btnPreview.Text as their open or closed state: "View Report" fills the tables,
' shows a docked viewer and renders it, and "Close Report" hides the viewer and restores the grid.
' ReportFiller must run before RefreshReport so the viewer renders from freshly filled tables.
' SetTotals opens K9Connection through connectToDB, runs three count queries for the handler in
' AgyInfo(3), and writes the results to the month, year and last-month labels.
Imports System.Data.OleDb

Partial Public Class Usage
    Inherits Form

    'Set to the current system date when filtering values by this month.

    'Tracks whether a report is open or not for state.

    Private Sub ReportFiller()

        'Sets enforce constraints to false to attempt to avoid errors.
        Me.DsTngReport.EnforceConstraints = False

        ' Any exception from a fill is shown in a message box and not rethrown, so the calling
        ' menu handler still goes on to show and refresh its viewer.
        Try
            ' AgyInfo(19) names the filter mode, and AgyInfo(20) to AgyInfo(22) carry its
            ' arguments, whose slot meaning changes per mode. Each branch fills UsageReportData
            ' and then UsageActs with the same filter so both tables describe one set of records.
            ' A mode that matches no Case fills nothing.
            Select Case AgyInfo(19)
                Case "ByHandler"
                    ' "All Users" is the value that drops the handler filter; any other value in
                    ' AgyInfo(20) is passed to the query as the handler.
                    If AgyInfo(20) = "All Users" Then
                        Me.UsageReportDataTableAdapter.FillByAll(Me.DsTngReport.UsageReportData)
                        Me.UsageActsTableAdapter.Fill(Me.DsTngReport.UsageActs)
                    Else
                        Me.UsageReportDataTableAdapter.FillByUser(Me.DsTngReport.UsageReportData, AgyInfo(20))
                        Me.UsageActsTableAdapter.FillByUser(Me.DsTngReport.UsageActs, AgyInfo(20))
                    End If
                Case "ByHandlerSelMonth"
                    ' The default Date is never used for a query: if AgyInfo(20) fails IsDate, no
                    ' fill runs in this branch.
                    Dim enteredMonth As Date = New Date()
                    If IsDate(AgyInfo(20)) Then
                        ' IsDate guards this implicit string-to-Date conversion so it cannot
                        ' throw. Only month and year are used, so a value read as 15 March 2024
                        ' and one read as 1 March 2024 both query month 3 of 2024.
                        enteredMonth = AgyInfo(20)
                        ' In the selected-month mode the date sits in AgyInfo(20) and the handler
                        ' moves to AgyInfo(21), unlike ByHandler.
                        If AgyInfo(21) = "All Users" Then
                            ' FillBySelMonth takes the year before the month, while
                            ' FillByMonthHandler below takes month, handler, year; each query
                            ' keeps its own argument order.
                            Me.UsageReportDataTableAdapter.FillBySelMonth(Me.DsTngReport.UsageReportData, Year(enteredMonth), Month(enteredMonth))
                            Me.UsageActsTableAdapter.FillBySelMonth(Me.DsTngReport.UsageActs, Year(enteredMonth), Month(enteredMonth))
                        Else
                            Me.UsageReportDataTableAdapter.FillByMonthHandler(Me.DsTngReport.UsageReportData, Month(enteredMonth), AgyInfo(21), Year(enteredMonth))
                            Me.UsageActsTableAdapter.FillByMonthHandler(Me.DsTngReport.UsageActs, Month(enteredMonth), AgyInfo(21), Year(enteredMonth))
                        End If
                    End If
                ' The year in AgyInfo(20) is passed straight through without an IsDate or numeric
                ' check; the handler is in AgyInfo(21).
                Case "ByHandlerSelYear"
                    If AgyInfo(21) = "All Users" Then
                        Me.UsageReportDataTableAdapter.FillBySelYear(Me.DsTngReport.UsageReportData, AgyInfo(20))
                        Me.UsageActsTableAdapter.FillBySelYear(Me.DsTngReport.UsageActs, AgyInfo(20))
                    Else
                        Me.UsageReportDataTableAdapter.FillByHandlerYEar(Me.DsTngReport.UsageReportData, AgyInfo(21), AgyInfo(20))
                        Me.UsageActsTableAdapter.FillByHandlerYear(Me.DsTngReport.UsageActs, AgyInfo(21), AgyInfo(20))
                    End If
                ' There is no "All Users" test for this mode, so AgyInfo(20) is always used as the
                ' K9 key.
                Case "ByK9"
                    Me.UsageReportDataTableAdapter.FillByK9(Me.DsTngReport.UsageReportData, AgyInfo(20))
                    Me.UsageActsTableAdapter.FillByK9(Me.DsTngReport.UsageActs, AgyInfo(20))
                ' In the type modes the handler stays in AgyInfo(20), the type is in AgyInfo(21),
                ' and the date or year, where one is needed, is in AgyInfo(22).
                Case "ByType"
                    If AgyInfo(20) = "All Users" Then
                        Me.UsageReportDataTableAdapter.FillByType(Me.DsTngReport.UsageReportData, AgyInfo(21))
                        Me.UsageActsTableAdapter.FillByType(Me.DsTngReport.UsageActs, AgyInfo(21))
                    Else
                        Me.UsageReportDataTableAdapter.FillByTypeHandler(Me.DsTngReport.UsageReportData, AgyInfo(21), AgyInfo(20))
                        Me.UsageActsTableAdapter.FillByTypeHandler(Me.DsTngReport.UsageActs, AgyInfo(21), AgyInfo(20))
                    End If
                Case "ByTypeSelMonth"
                    Dim dtEnteredMonth As Date = New Date()
                    If IsDate(AgyInfo(22)) Then
                        dtEnteredMonth = AgyInfo(22)
                        If AgyInfo(20) = "All Users" Then
                            Me.UsageReportDataTableAdapter.FillByTypeMonthlyAll(Me.DsTngReport.UsageReportData, Month(dtEnteredMonth), AgyInfo(21), Year(dtEnteredMonth))
                            ' The UsageActs query takes month, year, type, while the report-data
                            ' query above takes month, type, year; keep each order when editing
                            ' either call.
                            Me.UsageActsTableAdapter.FillByTypeMonthlyAll(Me.DsTngReport.UsageActs, Month(dtEnteredMonth), Year(dtEnteredMonth), AgyInfo(21))
                        Else
                            Me.UsageReportDataTableAdapter.FillByTypeMonthly(Me.DsTngReport.UsageReportData, Month(dtEnteredMonth), AgyInfo(21), Year(dtEnteredMonth), AgyInfo(20))
                            Me.UsageActsTableAdapter.FillByTypeMonthly(Me.DsTngReport.UsageActs, Month(dtEnteredMonth), Year(dtEnteredMonth), AgyInfo(21), AgyInfo(20))
                        End If
                    End If
                Case "ByTypeSelYear"
                    If AgyInfo(20) = "All Users" Then
                        ' The year comes from AgyInfo(22), passed unchecked, after the type in
                        ' AgyInfo(21).
                        Me.UsageReportDataTableAdapter.FillByTypeYearAll(Me.DsTngReport.UsageReportData, AgyInfo(21), AgyInfo(22))
                        Me.UsageActsTableAdapter.FillByTypeYearAll(Me.DsTngReport.UsageActs, AgyInfo(21), AgyInfo(22))
                    Else
                        Me.UsageReportDataTableAdapter.FillByTypeYear(Me.DsTngReport.UsageReportData, AgyInfo(21), AgyInfo(22), AgyInfo(20))
                        Me.UsageActsTableAdapter.FillByTypeYear(Me.DsTngReport.UsageActs, AgyInfo(21), AgyInfo(22), AgyInfo(20))
                    End If
                Case "showAllThisMonth"
                    ' The "ThisMonth" modes ignore any entered date and take the month and year
                    ' from the clock. myDate, intMonthNum and intYearNum are not local to this
                    ' method, so they keep these values after it returns.
                    myDate = Date.Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year

                    Me.UsageReportDataTableAdapter.FillBySelMonth(Me.DsTngReport.UsageReportData, intYearNum, intMonthNum)

                    Me.UsageActsTableAdapter.FillBySelMonth(Me.DsTngReport.UsageActs, intYearNum, intMonthNum)

                Case "K9ThisMonth"
                    myDate = Date.Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year

                    Me.UsageReportDataTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageReportData, AgyInfo(20), intMonthNum, intYearNum)

                    Me.UsageActsTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageActs, AgyInfo(20), intMonthNum, intYearNum)

                Case "HandlerThisMonth"
                    myDate = Date.Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year

                    ' Here AgyInfo(20) holds the handler or "All Users"; "All Users" reuses the
                    ' same month queries as showAllThisMonth.
                    If AgyInfo(20) = "All Users" Then

                        Me.UsageReportDataTableAdapter.FillBySelMonth(Me.DsTngReport.UsageReportData, intYearNum, intMonthNum)

                        Me.UsageActsTableAdapter.FillBySelMonth(Me.DsTngReport.UsageActs, intYearNum, intMonthNum)
                    Else

                        Me.UsageReportDataTableAdapter.FillByMonthHandler(Me.DsTngReport.UsageReportData, intMonthNum, AgyInfo(20), intYearNum)

                        Me.UsageActsTableAdapter.FillByHandlerMonth(Me.DsTngReport.UsageActs, intMonthNum, AgyInfo(20), intYearNum)
                    End If

                Case "TypeThisMonth"
                    myDate = Date.Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year

                    If AgyInfo(20) = "All Users" Then

                        ' Same type queries and argument orders as ByTypeSelMonth, fed from the
                        ' clock instead of AgyInfo(22).
                        Me.UsageReportDataTableAdapter.FillByTypeMonthlyAll(Me.DsTngReport.UsageReportData, intMonthNum, AgyInfo(21), intYearNum)

                        Me.UsageActsTableAdapter.FillByTypeMonthlyAll(Me.DsTngReport.UsageActs, intMonthNum, intYearNum, AgyInfo(21))
                    Else
                        Me.UsageReportDataTableAdapter.FillByTypeMonthly(Me.DsTngReport.UsageReportData, intMonthNum, AgyInfo(21), intYearNum, AgyInfo(20))
                        Me.UsageActsTableAdapter.FillByTypeMonthly(Me.DsTngReport.UsageActs, intMonthNum, intYearNum, AgyInfo(21), AgyInfo(20))
                    End If

                Case "ByK9SelMonth"
                    Dim dtEnteredMonth As Date = New Date()
                    ' For the K9 month mode the K9 key is in AgyInfo(20) and the date is in
                    ' AgyInfo(21); a non-date value skips both fills.
                    If IsDate(AgyInfo(21)) Then
                        dtEnteredMonth = AgyInfo(21)
                        Me.UsageReportDataTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageReportData, AgyInfo(20), Month(dtEnteredMonth), Year(dtEnteredMonth))
                        UsageActsTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageActs, AgyInfo(20), Month(dtEnteredMonth), Year(dtEnteredMonth))

                    End If
                Case "ByK9SelYear"
                    ' The year for the K9 yearly query is taken from AgyInfo(21) without
                    ' validation.
                    Me.UsageReportDataTableAdapter.FillByK9Yearly(Me.DsTngReport.UsageReportData, AgyInfo(20), AgyInfo(21))
                    UsageActsTableAdapter.FillByK9Yearly(Me.DsTngReport.UsageActs, AgyInfo(20), AgyInfo(21))

                Case "ShowAll"
                    ' Loads every row with no filter, the same queries used by ByHandler with "All
                    ' Users".
                    Me.UsageReportDataTableAdapter.FillByAll(Me.DsTngReport.UsageReportData)
                    Me.UsageActsTableAdapter.Fill(Me.DsTngReport.UsageActs)
                Case "K9ThisMonth"
                    myDate = Date.Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year

                    Me.UsageReportDataTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageReportData, AgyInfo(20), intMonthNum, intYearNum)
                    UsageActsTableAdapter.FillByK9Monthly(Me.DsTngReport.UsageActs, AgyInfo(20), intMonthNum, intYearNum)
                Case "AllToday"
                    ' AgyInfo(4) equal to "1" limits today's records to the handler in AgyInfo(3);
                    ' any other value loads everyone's records for today. Date.Now.Date passes
                    ' today's date with its time set to midnight.
                    If AgyInfo(4) = "1" Then
                        Me.UsageReportDataTableAdapter.FillByDateHandler(Me.DsTngReport.UsageReportData, Date.Now.Date, AgyInfo(3))
                        UsageActsTableAdapter.FillByDateHandler(Me.DsTngReport.UsageActs, Date.Now.Date, AgyInfo(3))
                    Else
                        Me.UsageReportDataTableAdapter.FillByToday(Me.DsTngReport.UsageReportData, Date.Now.Date)
                        UsageActsTableAdapter.FillByDate(Me.DsTngReport.UsageActs, Date.Now.Date)
                    End If
                Case "BySelMonth"
                    Dim dtEnteredMonth As Date = New Date()
                    If IsDate(AgyInfo(20)) Then
                        dtEnteredMonth = AgyInfo(20)
                        Me.UsageReportDataTableAdapter.FillBySelMonth(Me.DsTngReport.UsageReportData, Year(dtEnteredMonth), Month(dtEnteredMonth))
                        UsageActsTableAdapter.FillBySelMonth(Me.DsTngReport.UsageActs, Year(dtEnteredMonth), Month(dtEnteredMonth))

                    End If
                Case "ByEnteredDateByHandler"
                    Dim dtEnteredDate As Date = New Date()
                    ' The date is in AgyInfo(21) and the handler in AgyInfo(20); "All Users" falls
                    ' back to the same by-date queries used for all of today.
                    If IsDate(AgyInfo(21)) Then
                        dtEnteredDate = AgyInfo(21)
                        If AgyInfo(20) = "All Users" Then
                            Me.UsageReportDataTableAdapter.FillByToday(Me.DsTngReport.UsageReportData, dtEnteredDate)
                            UsageActsTableAdapter.FillByDate(Me.DsTngReport.UsageActs, dtEnteredDate)
                        Else
                            Me.UsageReportDataTableAdapter.FillByDateHandler(Me.DsTngReport.UsageReportData, dtEnteredDate, AgyInfo(20))
                            UsageActsTableAdapter.FillByDateHandler(Me.DsTngReport.UsageActs, dtEnteredDate, AgyInfo(20))
                        End If


                    End If
                Case "BySelYear"
                    ' The year in AgyInfo(20) is passed through unchecked, with no handler filter.
                    Me.UsageReportDataTableAdapter.FillBySelYear(Me.DsTngReport.UsageReportData, AgyInfo(20))
                    UsageActsTableAdapter.FillBySelYear(Me.DsTngReport.UsageActs, AgyInfo(20))

                Case "ByEnteredDate"
                    Dim dtEnteredDate As Date = New Date()
                    ' Same queries as ByEnteredDateByHandler with "All Users", but no handler slot
                    ' is read at all.
                    If IsDate(AgyInfo(21)) Then
                        dtEnteredDate = AgyInfo(21)
                        Me.UsageReportDataTableAdapter.FillByToday(Me.DsTngReport.UsageReportData, dtEnteredDate)

                        UsageActsTableAdapter.FillByDate(Me.DsTngReport.UsageActs, dtEnteredDate)
                    End If
            End Select
        Catch myEx As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ' BEGIN REPORT CODING
    'REPORT LIST-
    'Usage Act Maint.
    'Original Weights
    'Usage by Requesting Agency
    'Usage by Act.
    'Usage by Act by Requesting Agency
    'Usage by Time
    Private Sub UsageActMaintenanceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsageActMaintenanceToolStripMenuItem.Click
        Dim myForm As UseActList
        Try
            myForm = New UseActList
            ' ShowDialog blocks until the act list form closes, so this form is not usable while
            ' it is open.
            myForm.ShowDialog()
        Catch myEx As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub UsageActivityWeightsValuesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsageActivityWeightsValuesToolStripMenuItem.Click
        'REPORT LIST-
        'Usage Act Maint.
        'Original Weights
        'Usage by Requesting Agency
        'Usage by Act.
        'Usage by Act by Requesting Agency
        'Usage by Time
        Try
            ' btnPreview.Text is the shared open or closed state for both report menu items; a
            ' caption other than the two handled here makes the click do nothing.
            Select Case btnPreview.Text
                Case "View Report"

                    ' DoEvents lets the wait cursor paint before the fill blocks the UI thread.
                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                    Application.DoEvents()
                    Dim myResult As New DialogResult
                    myResult = MessageBox.Show("Would you like to limit report results to only those activities where a weight or value has been entered? Doing so will show all entries for all officers where a narcotics or monetary find is greater than 0 LBS or $0.00", "Limit report results?", MessageBoxButtons.YesNo)
                    Application.DoEvents()
                    ' Answering Yes loads only UsageActs through FillByWeightVal and skips
                    ' ReportFiller, so UsageReportData keeps whatever it held before and
                    ' reportOpen is left unchanged.
                    If myResult = Windows.Forms.DialogResult.Yes Then
                        Me.UsageActsTableAdapter.FillByWeightVal(Me.DsTngReport.UsageActs)
                    Else
                        reportOpen = True
                        Me.ReportFiller()
                    End If

                    ' Docking to Fill makes the viewer take over the client area where the grid
                    ' sat; RefreshReport then renders from the tables just filled.
                    Me.ReportViewer8.Visible = True
                    Me.ReportViewer8.Dock = DockStyle.Fill
                    Me.ReportViewer8.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    ' Changing the caption flips the shared state, so the next click on either
                    ' report menu item takes the Close Report path.
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Finds Report."
                    ' Adding and deleting usage records stay disabled while a report covers the
                    ' grid, and are enabled again on close.
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    ' Closing only hides the viewer and restores the grid; the report tables stay
                    ' filled until the next fill.
                    reportOpen = False
                    Me.ReportViewer8.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True

            End Select
        Catch myEx As Exception
            ' The cursor is reset here because an exception skips the reset at the end of the View
            ' Report path.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ' BEGIN REPORT CODING
    'REPORT LIST-
    'Usage Act Maint.
    'Original Weights
    'Usage by Requesting Agency
    'Usage by Act.
    'Usage by Act by Requesting Agency
    'Usage by Time
    Private Sub UsageByRequestingAgencyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsageByRequestingAgencyToolStripMenuItem.Click
        Try
            ' Same open and close flow as the weights report, but it always fills through
            ' ReportFiller and shows ReportViewer9.
            Select Case btnPreview.Text
                Case "View Report"

                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    Me.ReportFiller()
                    Me.ReportViewer9.Visible = True
                    Me.ReportViewer9.Dock = DockStyle.Fill
                    ' RefreshReport runs after ReportFiller so the viewer renders the rows the
                    ' current AgyInfo filter just loaded.
                    Me.ReportViewer9.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Usage Alert Report."
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    ' Because the caption is shared, this path runs whenever either report is
                    ' open, and it hides only ReportViewer9.
                    reportOpen = False
                    Me.ReportViewer9.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True

            End Select
        Catch myEx As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ' BEGIN REPORT CODING
    'REPORT LIST-
    'Usage Act Maint.
    'Original Weights
    'Usage by Requesting Agency
    'Usage by Act.
    'Usage by Act by Requesting Agency
    'Usage by Time
    Private Sub SetTotals()
        Dim oleMyCommand As New OleDbCommand
        Dim oleMyCommand2 As New OleDbCommand
        Dim oleMyCommand3 As OleDbCommand
        Dim oleMyCommand4 As OleDbCommand
        ' ExecuteScalar returns an Object, and the COUNT(*) result is converted implicitly into
        ' this Double before it is shown.
        Dim dblMyCount As Double = 0
        Dim intMyCount As Integer = 0
        Dim intYear As Integer = 0
        Dim dtMyDate As Date = Date.Now
        Dim tempDate As Date
        Try
            ' The commands below run on K9Connection, so it must be open once this call
            ' returns.
            Call connectToDB()

            oleMyCommand.Connection = K9Connection
            ' Counts the handler's records in the current month that have a USE_TotTime value.
            ' Month and year are written into the SQL text as quoted numbers; only the handler is
            ' bound, and OleDb binds ? placeholders by position, so the name "@Handler" is not
            ' used for matching.
            oleMyCommand.CommandText = "SELECT COUNT(*) FROM USEMain WHERE USE_Handler = ? AND (Month(USE_Date) = '" & Month(Date.Now) & "') AND (Year(USE_Date) = '" & Year(Date.Now) & "') AND (((USE_TotTime) Is Not Null)); "
            ' When AgyInfo(3) is Nothing an empty string is bound instead, so the query compares
            ' against "" rather than binding a null.
            oleMyCommand.Parameters.AddWithValue("@Handler", If(AgyInfo(3), String.Empty))
            dblMyCount = oleMyCommand.ExecuteScalar
            lblTngMonth.Text = "This Month- " & dblMyCount.ToString
            dblMyCount = 0

            ' Same handler and non-null total time filter as above, limited by year only.
            oleMyCommand3 = New OleDbCommand("SELECT COUNT(*) FROM USEMain WHERE USE_Handler = ? AND (Year(USE_Date) = '" & Year(Date.Now) & "') AND (((USE_TotTime) Is Not Null)); ", K9Connection)
            oleMyCommand3.Parameters.AddWithValue("@Handler", If(AgyInfo(3), String.Empty))
            dblMyCount = oleMyCommand3.ExecuteScalar
            lblTngYear.Text = "This Year- " & dblMyCount.ToString
            dblMyCount = 0

            ' DateAdd moves back one calendar month and rolls the year, so in January 2024
            ' tempDate falls in December 2023 and both Month and Year are taken from it, giving
            ' month 12 of 2023.
            tempDate = DateAdd(DateInterval.Month, -1, Date.Now)
            oleMyCommand4 = New OleDbCommand("SELECT COUNT(*) FROM USEMain WHERE USE_Handler = ? AND (Month(USE_Date) = '" & Month(tempDate) & "') AND (Year(USE_Date) = '" & Year(tempDate) & "') AND (((USE_TotTime) Is Not Null)); ", K9Connection)
            oleMyCommand4.Parameters.AddWithValue("@Handler", If(AgyInfo(3), String.Empty))
            dblMyCount = oleMyCommand4.ExecuteScalar
            lblLastMonth.Text = "Last Month- " & dblMyCount.ToString
            dblMyCount = 0

            ' The connection is closed here on success, and Finally closes it again on every path;
            ' closing an OleDbConnection that is already closed does not throw.
            K9Connection.Close()
        Catch myEx As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            K9Connection.Close()
            oleMyCommand.Dispose()
            oleMyCommand2.Dispose()
            ' oleMyCommand3 and oleMyCommand4 are created inside Try, so they are still Nothing if
            ' an earlier step threw; the first two commands exist from their declarations and need
            ' no check.
            If oleMyCommand3 IsNot Nothing Then oleMyCommand3.Dispose()
            If oleMyCommand4 IsNot Nothing Then oleMyCommand4.Dispose()
        End Try
    End Sub
End Class
