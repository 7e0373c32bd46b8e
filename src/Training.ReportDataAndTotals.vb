' Fills the training report's dataset, switches the report viewer on and off over the grid, and
' works out the current handler's training-time totals for three labels. The report menu click
' calls ReportFiller. ReportFiller reads a mode string from AgyInfo(19) and its arguments from
' AgyInfo(20) to AgyInfo(22), picks one DataTable1TableAdapter fill query, and then ReportViewer8
' is refreshed. The click handler uses btnPreview's caption as the open/closed state, together
' with reportOpen. SetTotals runs three OleDb queries on the shared K9Connection and sums
' TNG_TotalTime for this month, this year and last month.
Imports System.Data.OleDb

Partial Public Class Training
    Inherits System.Windows.Forms.Form

    'Report variables

    Private Sub ReportFiller()
        Try
            ' Constraints are switched off before filling, so rows from the custom fill queries
            ' that break the dataset's keys or non-null columns load instead of throwing. Nothing
            ' here turns them back on.
            Me.DsTngReport.EnforceConstraints = False
            ' AgyInfo(19) names the report mode. AgyInfo(20) holds a handler, a K9 or the literal
            ' "All Users", and AgyInfo(21) and (22) hold the date, year or type the mode needs. A
            ' mode that matches no Case leaves DataTable1 untouched.
            Select Case AgyInfo(19)
                Case "ByHandler"
                    ' "All Users" picks the query with no handler filter instead of passing that
                    ' text as a handler.
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByAll(Me.DsTngReport.DataTable1)
                    Else
                        Me.DataTable1TableAdapter.FillByHandler(Me.DsTngReport.DataTable1, AgyInfo(20))
                    End If
                Case "ByHandlerSelMonth"
                    Dim intMyDate As Date = Nothing
                    ' Text that is not a date ends the method with no fill, so the report then
                    ' shows whatever DataTable1 already held.
                    If IsDate(AgyInfo(21)) = False Then Exit Sub
                    intMyDate = CDate(AgyInfo(21))
                    If AgyInfo(20) = "All Users" Then
                        ' Only the month and year of the parsed date are used, so any day in the
                        ' same month gives the same rows; a date in March passes 3 and its year.
                        Me.DataTable1TableAdapter.FillByMonthYear(Me.DsTngReport.DataTable1, Month(intMyDate), Year(intMyDate))
                    Else
                        Me.DataTable1TableAdapter.FillByHandlerMonthYear(Me.DsTngReport.DataTable1, AgyInfo(20), Month(intMyDate), Year(intMyDate))
                    End If
                Case "ByHandlerSelYear"
                    If AgyInfo(20) = "All Users" Then
                        ' AgyInfo(21) goes to the query as the year unchecked; if it can't be
                        ' converted, the error lands in the Catch below.
                        Me.DataTable1TableAdapter.FillByYear(Me.DsTngReport.DataTable1, AgyInfo(21))
                    Else
                        Me.DataTable1TableAdapter.FillByHandlerYear(Me.DsTngReport.DataTable1, AgyInfo(20), AgyInfo(21))
                    End If
                Case "ByK9"
                    Me.DataTable1TableAdapter.FillByK9(Me.DsTngReport.DataTable1, AgyInfo(20))
                ' In the type modes AgyInfo(21) is the type, and AgyInfo(22), where used, carries
                ' the date or year.
                Case "ByType"
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByType(Me.DsTngReport.DataTable1, AgyInfo(21))
                    Else
                        Me.DataTable1TableAdapter.FillByTypeHandler(Me.DsTngReport.DataTable1, AgyInfo(21), AgyInfo(20))
                    End If
                Case "ByTypeSelMonth"
                    Dim intMyDate As Date = Nothing
                    ' The date here comes from AgyInfo(22), not from AgyInfo(21) as in the handler
                    ' and K9 month modes.
                    If IsDate(AgyInfo(22)) = False Then Exit Sub
                    intMyDate = AgyInfo(22)
                    'Print by type
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByTypeMonthYear(Me.DsTngReport.DataTable1, AgyInfo(21), Month(intMyDate), Year(intMyDate))
                    Else
                        ' This query takes its arguments as type, month, year, then handler last.
                        Me.DataTable1TableAdapter.FillByTypeMonthHandler(Me.DsTngReport.DataTable1, AgyInfo(21), Month(intMyDate), Year(intMyDate), AgyInfo(20))
                    End If
                Case "ByTypeSelYear"
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByTypeYear(Me.DsTngReport.DataTable1, AgyInfo(21), AgyInfo(22))
                    Else
                        Me.DataTable1TableAdapter.FillByTypeYearHandler(Me.DsTngReport.DataTable1, AgyInfo(21), AgyInfo(22), AgyInfo(20))
                    End If
                Case "All current month"
                    ' The this-month cases read the clock into the form fields myDate, intMonthNum
                    ' and intYearNum, overwriting what they held.
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    ' This branch also empties CboSelList and puts the mode name in its text, so
                    ' the selector shows what is listed.
                    CboSelList.Items.Clear()
                    CboSelList.Text = "All current month"
                    Me.DataTable1TableAdapter.FillByMonthYear(Me.DsTngReport.DataTable1, intMonthNum, intYearNum)
                Case "K9ThisMonth"
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    Me.DataTable1TableAdapter.FillByK9MonthYear(Me.DsTngReport.DataTable1, AgyInfo(20), intMonthNum, intYearNum)
                Case "HandlerThisMonth"
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByMonthYear(Me.DsTngReport.DataTable1, intMonthNum, intYearNum)
                    Else
                        Me.DataTable1TableAdapter.FillByHandlerMonthYear(Me.DsTngReport.DataTable1, AgyInfo(20), intMonthNum, intYearNum)
                    End If
                Case "TypeThisMonth"
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    If AgyInfo(20) = "All Users" Then
                        Me.DataTable1TableAdapter.FillByTypeMonthYear(Me.DsTngReport.DataTable1, AgyInfo(21), intMonthNum, intYearNum)
                    Else
                        Me.DataTable1TableAdapter.FillByTypeMonthHandler(Me.DsTngReport.DataTable1, AgyInfo(21), intMonthNum, intYearNum, AgyInfo(20))
                    End If
                Case "ByK9SelMonth"
                    Dim intMyDate As Date = Nothing
                    If IsDate(AgyInfo(21)) = False Then Exit Sub
                    intMyDate = CDate(AgyInfo(21))
                    Me.DataTable1TableAdapter.FillByK9MonthYear(Me.DsTngReport.DataTable1, AgyInfo(20), Month(intMyDate), Year(intMyDate))
                Case "ByK9SelYear"
                    Me.DataTable1TableAdapter.FillByK9Year(Me.DsTngReport.DataTable1, AgyInfo(20), AgyInfo(21))
                Case "ByEnteredDateByHandler"
                    Dim theDate As Date = Nothing
                    If IsDate(AgyInfo(21)) = False Then Exit Sub
                    theDate = CDate(AgyInfo(21))
                    If AgyInfo(20) = "All Users" Then
                        ' theDate keeps any time of day parsed from the text, whereas AllToday
                        ' below passes today at midnight.
                        Me.DataTable1TableAdapter.FillByDate(Me.DsTngReport.DataTable1, CDate(theDate))
                    Else
                        Me.DataTable1TableAdapter.FillByDateHandler(Me.DsTngReport.DataTable1, CDate(theDate), AgyInfo(20))
                    End If
                Case "ShowAll"
                    Me.DataTable1TableAdapter.FillByAll(Me.DsTngReport.DataTable1)
                ' Unlike the lower-case branch above, this one leaves CboSelList as it is.
                Case "All Current Month"
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    Me.DataTable1TableAdapter.FillByMonthYear(Me.DsTngReport.DataTable1, intMonthNum, intYearNum)
                Case "K9ThisMonth"
                    myDate = DateTime.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    Me.DataTable1TableAdapter.FillByK9MonthYear(Me.DsTngReport.DataTable1, AgyInfo(20), intMonthNum, intYearNum)
                Case "AllToday"
                    ' Date.Now.Date drops the time, so the fill receives today's date at midnight.
                    Me.DataTable1TableAdapter.FillByDate(Me.DsTngReport.DataTable1, Date.Now.Date)
                Case "BySelMonth"
                    Dim intMyDate As Date = Nothing
                    If IsDate(AgyInfo(21)) = False Then Exit Sub
                    intMyDate = CDate(AgyInfo(21))
                    Me.DataTable1TableAdapter.FillByMonthYear(Me.DsTngReport.DataTable1, Month(intMyDate), Year(intMyDate))
                Case "BySelYear"
                    Me.DataTable1TableAdapter.FillByYear(Me.DsTngReport.DataTable1, AgyInfo(21))
                Case "ByEnteredDate"
                    Dim theDate As Date = Nothing
                    If IsDate(AgyInfo(21)) = False Then Exit Sub
                    theDate = CDate(AgyInfo(21))
                    Me.DataTable1TableAdapter.FillByDate(Me.DsTngReport.DataTable1, CDate(theDate))
            End Select
        Catch ex As Exception
            ' Any failure, such as a bad conversion of an AgyInfo value, is shown in a message box
            ' and swallowed, so the caller still goes on to show the report with whatever
            ' DataTable1 holds.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub 'ReportFiller()

    ''' <summary>
    ''' The preview button's caption is the state. "View Report" fills and shows ReportViewer8 over
    ''' the grid and disables New and Delete, while "Close Report" undoes each of those changes. Any
    ''' other caption makes the click do nothing, so both strings must stay in step with the
    ''' assignments below.
    ''' </summary>
    Private Sub TrainingOverallSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingOverallSummaryToolStripMenuItem.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Me.Cursor = Cursors.WaitCursor
                    ' DoEvents lets the wait cursor paint before the fill runs on the UI thread.
                    Application.DoEvents()
                    reportOpen = True
                    ' reportOpen is already True here, and ReportFiller catches its own errors, so
                    ' the viewer is shown even when the fill failed.
                    ReportFiller()
                    Me.ReportViewer8.Visible = True
                    Me.ReportViewer8.Dock = DockStyle.Fill
                    Me.ReportViewer8.RefreshReport()
                    Me.TrainingDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable listing of Training Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    ' New and Delete stay disabled until the Close Report branch enables them
                    ' again.
                    Me.btnNewTng.Enabled = False
                    Me.btnDelete.Enabled = False
                    Me.Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    ' Closing only hides the viewer; DsTngReport keeps its rows until the next
                    ' ReportFiller call.
                    reportOpen = False
                    Me.ReportViewer8.Visible = False
                    Me.TrainingDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Training Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Me.btnNewTng.Enabled = True
                    Me.btnDelete.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sums TNG_TotalTime for the handler in AgyInfo(3) over three date windows and writes each sum
    ''' to its label. K9Connection must be open after connectToDB, because ExecuteReader is called
    ''' on it here without opening it.
    ''' </summary>
    Private Sub SetTotals()
        Dim OleDbDataReader1 As OleDbDataReader
        Dim OleDbDataReader2 As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim cmd2 As New OleDbCommand
        ' counter is a Double so fractional times keep their fraction, e.g. 1.5 and 2 show as
        ' "3.5". It is reset to 0 before each later sum.
        Dim counter As Double = 0
        Dim intCount As Integer = 0
        Dim intMonth As Integer = 0
        Dim mnow As DateTime = DateTime.Now
        Dim newM As Date
        Try
            connectToDB()
            'Set Labels with totals
            cmd.Connection = K9Connection
            ' OleDb binds ? placeholders by position, so the name @handler is ignored and the
            ' single AddWithValue fills the one ?. Month and year are spliced in as quoted text,
            ' e.g. Month(TNG_Date) = '3'. The Is Not Null test keeps rows with no time out of the
            ' sum.
            cmd.CommandText = "Select * " & _
                            "FROM training WHERE TNG_Handler = ?" & _
                            " AND (Month(TNG_Date) = '" & Date.Now.Month & _
                            "') AND (Year(TNG_Date) = '" & Date.Now.Year & _
                            "') AND (((TNG_TotalTime) Is Not Null)); "
            ' Clearing first keeps exactly one value bound to the one ? each time the command is
            ' set up.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@handler", AgyInfo(3))
            OleDbDataReader1 = cmd.ExecuteReader
            'Count and Set Totals
            If OleDbDataReader1.HasRows Then
                Do While OleDbDataReader1.Read
                    ' Val reads the field as a number; a value with no leading digits adds 0
                    ' instead of throwing.
                    counter = counter + Val(OleDbDataReader1("TNG_TotalTime"))
                Loop
            End If
            ' With no matching rows counter stays 0, and the label reads "This Month- 0".
            Me.lblTngMonth.Text = "This Month- " & counter.ToString
            'Close Reader
            OleDbDataReader1.Close()
            '***************************************************************************
            'Get totals by Year()
            counter = 0
            cmd2.Connection = K9Connection
            cmd2.CommandText = "Select * " & _
                            "FROM training WHERE TNG_Handler = ?" & _
                            " AND (Year(TNG_Date) = '" & Date.Now.Year & _
                            "') AND (((TNG_TotalTime) Is Not Null)); "
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@handler", AgyInfo(3))
            OleDbDataReader2 = cmd2.ExecuteReader
            'Count and Set Totals
            If OleDbDataReader2.HasRows Then
                Do While OleDbDataReader2.Read
                    ' The field is added here without Val, so the Object is converted by late
                    ' binding. A value that can't convert raises an error that goes to the Catch
                    ' before lblTngYear and lblLastMonth are set.
                    counter = counter + OleDbDataReader2("TNG_TotalTime")
                Loop
            End If
            Me.lblTngYear.Text = "This Year- " & counter.ToString
            'Close Reader
            OleDbDataReader2.Close()
            '***************************************************************************
            'Get totals Last Month
            counter = 0
            ' DateAdd steps back one calendar month and carries the year. In January newM falls in
            ' December of the previous year, which is why Year(newM) feeds the query instead of
            ' Date.Now.Year. A clamped day, such as the 31st becoming the 28th, doesn't matter
            ' because only month and year are used.
            newM = DateAdd(DateInterval.Month, -1, Date.Now)
            ' cmd is reused for the third query. Its text and parameter are replaced, and the
            ' first reader was closed above before this runs.
            cmd.Connection = K9Connection
            cmd.CommandText = "Select * " & _
                            "FROM training WHERE TNG_Handler = ?" & _
                            " AND (Month(TNG_Date) = '" & Month(newM) & _
                            "') AND (Year(TNG_Date) = '" & Year(newM) & _
                            "') AND (((TNG_TotalTime) Is Not Null)); "
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@handler", AgyInfo(3))
            OleDbDataReader1 = cmd.ExecuteReader
            'Count and Set Totals
            If OleDbDataReader1.HasRows Then
                Do While OleDbDataReader1.Read
                    counter = counter + Val(OleDbDataReader1("TNG_TotalTime"))
                Loop
            End If
            Me.lblLastMonth.Text = "Last Month- " & counter.ToString
            'Close Reader
            OleDbDataReader1.Close()
            'Dispose of Objects
            K9Connection.Close()
            ' cmd is disposed only on the success path; after an error the Catch runs instead, and
            ' only the connection is cleaned up in Finally.
            If Not (cmd Is Nothing) Then
                cmd.Dispose()
            End If

            If Not (OleDbDataReader1 Is Nothing) Then
                If Not (OleDbDataReader1.IsClosed) Then
                    OleDbDataReader1.Close()
                End If
            End If
        Catch ex As Exception
            ' An error in any query stops the rest, so labels already written show new totals and
            ' the remaining ones keep their earlier text.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on success and on error, so every call ends with K9Connection closed
            ' and disposed.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub

End Class
