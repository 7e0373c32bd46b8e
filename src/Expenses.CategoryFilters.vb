' Runs the expense log's filter menu. Each menu Click handler shows the combo boxes its filter
' needs, writes prompt text into them, records the mode in FilterType and loads their pick lists
' from the database. When the user then picks a value, the SelectedIndexChanged handler of
' cboSelList or cboSecondList branches on FilterType, calls the matching TblMaintLogTableAdapter
' fill method to reload K9ExpenseDataSet.tblMaintLog, reports the filter on K9Main's status label
' and recomputes totals with totalCalc. FilterType is the state shared between menus and combos,
' so a selection acts according to the last menu choice. Two-value modes are handled in both combo
' handlers, so the query runs from whichever box changes last.
Imports System.Data.OleDb

Partial Public Class Expenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts cboSelList back to the white background and blue text used by the filter boxes once its
    ''' list closes, matching cboSecondList_DropDownClosed.
    ''' </summary>
    Private Sub cboSelList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelList.DropDownClosed
        Try
            cboSelList.BackColor = Color.White
            cboSelList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads tblMaintLog when a value is picked in cboSelList, choosing the query by FilterType.
    ''' Modes that also need a month or year read and check cboSecondList here, because the user may
    ''' fill the second box first and pick the first value last. A FilterType with no matching Case
    ''' loads nothing, yet totalCalc still runs.
    ''' </summary>
    Private Sub cboSelList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSelList.SelectedIndexChanged
        Try
            Select Case FilterType
                Case "ByTypeSelMonth"
                    ' Category modes go to TypeSelectedMonth and TypeSelectedYear, the same calls
                    ' cboSecondList's handler makes, so either box can complete the filter.
                    TypeSelectedMonth()
                Case "ByTypeSelYear"
                    TypeSelectedYear()
                Case "All current month"
                    CurrentMonth()
                ' Filters on the single value picked, with no date limit; fillForList loads these
                ' choices from the distinct Log_Assignee values.
                Case "ByFor"
                    'query for FOR
                    Me.TblMaintLogTableAdapter.FillByFor(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records for " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByForSelMonth"
                    Dim intMonthSel As New Date
                    ' IsDate is tested before CDate so prompt text such as "Type 'Month/Year'" is
                    ' never converted; CDate would throw and end in the Catch. Only month and year
                    ' are used: text that reads as 15 March 2024 gives Month 3 and Year 2024, so
                    ' the whole month is loaded whatever the day.
                    If IsDate(cboSecondList.Text) = True Then
                        intMonthSel = CDate(cboSecondList.Text)
                        Me.TblMaintLogTableAdapter.FillByForMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, Month(intMonthSel), Year(intMonthSel))
                        K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    Else
                        ' On bad date text the prompt is written back and focus moved to the box,
                        ' asking the user to type again instead of showing an error.
                        cboSecondList.Text = "Type 'Month/Year'"
                        cboSecondList.Focus()
                    End If
                Case "ByForSelYear"
                    ' VB's And evaluates all three tests, and Val returns 0 for non-numeric text
                    ' instead of throwing, so a word simply fails. The year must be above 1900 and
                    ' no later than the current year: "2023" passes, while "1900" and next year
                    ' fail. The year is then passed on as the raw text.
                    If IsNumeric(cboSecondList.Text) = True And Val(cboSecondList.Text) > 1900 And Val(cboSecondList.Text) <= Year(Now) Then
                        Me.TblMaintLogTableAdapter.FillByForYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, cboSecondList.Text)
                        K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    Else
                        MessageBox.Show("Please select a valid year!", "CYDERIA 2006", MessageBoxButtons.OK)
                        cboSecondList.Text = "Select a year"
                        cboSecondList.Focus()
                    End If
                ' Filters on the subcategory picked, with no date limit; the choices come from
                ' fillExpSubtypes.
                Case "BySubType"
                    'query for TYPE
                    Me.TblMaintLogTableAdapter.FillBySubtype(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records of Subcategory " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ForThisMonth"
                    ' Month and year come from Now on each pick, so the filter follows the system
                    ' clock: on 10 April 2024 it loads month 4 of 2024 for the chosen value.
                    myDate = Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year
                    Me.TblMaintLogTableAdapter.FillByForMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(3) & " for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                ' Same current-month logic as ForThisMonth, but matching on subcategory instead of
                ' Log_Assignee.
                Case "SubTypeThisMonth"
                    'SubTYPE THIS month
                    myDate = Now
                    intMonthNum = myDate.Month
                    intYearNum = myDate.Year
                    Me.TblMaintLogTableAdapter.FillBySubtypeMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Expense records for " & cboSelList.Text & " Expense Category for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "BySubTypeSelMonth"
                    ' Same date check and month/year split as ByForSelMonth, querying by
                    ' subcategory.
                    If IsDate(cboSecondList.Text) = True Then
                        Dim intSelMonth As Date
                        intSelMonth = CDate(cboSecondList.Text)
                        Me.TblMaintLogTableAdapter.FillBySubtypeMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, Month(intSelMonth), Year(intSelMonth))
                        K9Main.lblStatus.Text = "Displaying all " & cboSelList.Text & " Expense records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    Else
                        cboSecondList.Text = "Type 'Month/Year'"
                        cboSecondList.Focus()
                    End If
                Case "BySubTypeSelYear"
                    ' Same year range test as ByForSelYear, querying by subcategory.
                    If IsNumeric(cboSecondList.Text) = True And Val(cboSecondList.Text) > 1900 And Val(cboSecondList.Text) <= Year(Now) Then
                        Me.TblMaintLogTableAdapter.FillBySubcategoryYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, cboSecondList.Text)
                        K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    Else
                        MessageBox.Show("Please select a valid year!", "CYDERIA 2006", MessageBoxButtons.OK)
                        cboSecondList.Text = "Select a year"
                        cboSecondList.Focus()
                    End If
                Case "ByPaidTo"
                    ' Filters on the text of cboSelList as it stands, with no validation.
                    Me.TblMaintLogTableAdapter.FillByPaidTo(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records referring to " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
            End Select
            ' Runs after every branch, including those where bad input stopped the fill, so totals
            ' match whatever tblMaintLog holds at that moment.
            totalCalc()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Highlights cboSecondList while its list is open; DropDownClosed restores the normal colours.
    ''' </summary>
    Private Sub cboSecondList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDown
        Try
            cboSecondList.BackColor = Color.CornflowerBlue
            cboSecondList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboSecondList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDownClosed
        Try
            cboSecondList.BackColor = Color.White
            cboSecondList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles a pick in cboSecondList, the month or year box. Month modes quietly skip the fill
    ''' when the text is not a date, without writing a prompt, and year modes pass the text on
    ''' without the range test that cboSelList's handler applies.
    ''' </summary>
    Private Sub cboSecondList_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSecondList.SelectedIndexChanged
        Try
            Select Case FilterType
                Case "BySelMonth"
                    'Query for selected month
                    Dim intMonthSel As New Date
                    If IsDate(cboSecondList.Text) = True Then
                        intMonthSel = CDate(cboSecondList.Text)
                        ' Month-only filter: no category is used, only the month and year taken
                        ' from the date.
                        Me.TblMaintLogTableAdapter.FillByMonthYear(Me.K9ExpenseDataSet.tblMaintLog, Month(intMonthSel), Year(intMonthSel))
                        K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    End If
                Case "BySelYear"
                    'Query for selected year
                    Me.TblMaintLogTableAdapter.FillByYear(Me.K9ExpenseDataSet.tblMaintLog, cboSecondList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records for the year of " & cboSecondList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByForSelMonth"
                    'Query for FOR-month
                    Dim intMonthSel As New Date
                    If IsDate(cboSecondList.Text) = True Then
                        intMonthSel = CDate(cboSecondList.Text)
                        Me.TblMaintLogTableAdapter.FillByForMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, Month(intMonthSel), Year(intMonthSel))
                        K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                        K9Main.lblStatus.ForeColor = Color.Blue
                    End If
                Case "ByForSelYear"
                    ' Pairs the year in this box with the value already chosen in cboSelList.
                    Me.TblMaintLogTableAdapter.FillByForYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, cboSecondList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByTypeSelMonth"
                    TypeSelectedMonth()
                Case "ByTypeSelYear"
                    TypeSelectedYear()
                Case "BySubTypeSelMonth"
                    Dim intMonthSel As New Date
                    If IsDate(cboSecondList.Text) = True Then
                        intMonthSel = CDate(cboSecondList.Text)
                        ' Pairs the month in this box with the subcategory already in cboSelList.
                        Me.TblMaintLogTableAdapter.FillBySubtypeMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, Month(intMonthSel), Year(intMonthSel))
                        K9Main.lblStatus.Text = "Displaying all " & cboSelList.Text & " Expense records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    End If
                Case "BySubTypeSelYear"
                    Me.TblMaintLogTableAdapter.FillBySubcategoryYear(Me.K9ExpenseDataSet.tblMaintLog, cboSelList.Text, cboSecondList.Text)
                    K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
            End Select
            totalCalc()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Subcategory-by-year mode: shows cboSelList and cboSecondList, hides cboTypeSel, sets the
    ''' prompts and FilterType, then loads both the year list and the subcategory list.
    ''' </summary>
    Private Sub subExpSubcatSelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpSubcatSelYr.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboTypeSel.Visible = False
            cboSecondList.Text = "Select a Year"
            cboSelList.Text = "Select a Subcategory"
            FilterType = "BySubTypeSelYear"
            fillYearList()
            fillExpSubtypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Subcategory-by-month mode: the month is typed into cboSecondList, so only the subcategory
    ''' list is loaded.
    ''' </summary>
    Private Sub subExpSubcatSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpSubcatSelMonth.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboTypeSel.Visible = False
            cboSecondList.Text = "Type 'Month/Year'"
            cboSelList.Text = "Select a Subcategory"
            FilterType = "BySubTypeSelMonth"
            fillExpSubtypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub 'End of subExpSubcatSelMonth_Click
    ''' <summary>
    ''' Sets up subcategory-for-current-month mode; cboSecondList stays hidden because the date
    ''' comes from Now when a subcategory is picked.
    ''' </summary>
    Private Sub subTypeThisMonth()
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = False
            cboTypeSel.Visible = False
            cboSelList.Items.Clear()
            cboSelList.Text = "Select a Subcategory"
            FilterType = "SubTypeThisMonth"
            fillExpSubtypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub  'End of subTypeThisMonth
    ''' <summary>
    ''' Fills cboSelList with subcategory names from tblSubTypes, each listed once, without nulls
    ''' and sorted, clearing the list first so repeated menu use adds no duplicates.
    ''' </summary>
    Private Sub fillExpSubtypes()
        ' populates all combobox with subtypes
        Dim sqlRead As OleDbDataReader = Nothing
        Dim sqlCmd As New OleDbCommand
        Try
            cboSelList.Items.Clear()
            ConnectToExpense()
            ' ConnectToExpense runs before ExpenseConnection is attached to the command, since
            ' ExecuteReader needs an open connection.
            sqlCmd.Connection = ExpenseConnection
            sqlCmd.CommandText = "Select DISTINCT SUBTYPE_Type FROM tblSubTypes WHERE (((SUBTYPE_Type) Is Not Null))ORDER BY SUBTYPE_Type; "
            sqlRead = sqlCmd.ExecuteReader
            Do While sqlRead.Read
                ' Each value is added as the object read, so the list shows its string form.
                cboSelList.Items.Add(sqlRead("SUBTYPE_Type"))
            Loop
            sqlRead.Close()

            ExpenseConnection.Close()
            ' Disposes the command once the reader and connection are closed.
            If sqlCmd IsNot Nothing Then
                sqlCmd.Dispose()
            End If
            ' On the normal path the reader is already closed, so the IsClosed test keeps it from
            ' being closed twice.
            If sqlRead IsNot Nothing Then
                If Not sqlRead.IsClosed Then
                    sqlRead.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on error: closes ExpenseConnection if a failed read left it
            ' open, then disposes it.
            If ExpenseConnection Is Nothing = False Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
                ExpenseConnection.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Subcategory mode with no date limit: only cboSelList is shown, and it is loaded with
    ''' subcategories.
    ''' </summary>
    Private Sub subExpSubcatAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpSubcatAll.Click
        Try
            cboSecondList.Visible = False
            cboSelList.Visible = True
            cboTypeSel.Visible = False
            cboSelList.Items.Clear()
            cboSelList.Text = "Select a Subcategory"
            FilterType = "BySubType"
            fillExpSubtypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Category-by-year mode: cboTypeSel takes the place of cboSelList and the year list is loaded;
    ''' the category list is not loaded here.
    ''' </summary>
    Private Sub subExpTypeSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpTypeSelYear.Click
        Try
            cboSelList.Visible = False
            cboTypeSel.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Text = "Select a Year"
            cboTypeSel.Text = "Select a Category"
            FilterType = "ByTypeSelYear"
            fillYearList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub  ' End of subExpTypeSelYear_Click
    ''' <summary>
    ''' Category-by-month mode: nothing is loaded, since the month is typed and cboTypeSel keeps its
    ''' existing items.
    ''' </summary>
    Private Sub subExpTypeSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpTypeSelMonth.Click
        Try
            cboSelList.Visible = False
            cboTypeSel.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Text = "Type 'Month/Year'"
            cboTypeSel.Text = "Select a Category"
            FilterType = "ByTypeSelMonth"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub ' END of SubExpTypeSelMonth_Click
    ''' <summary>
    ''' Sets up category-for-current-month mode: only cboTypeSel is shown, with its prompt and
    ''' FilterType set.
    ''' </summary>
    Private Sub TypeThisMonth()
        Try
            cboSelList.Visible = False
            cboSecondList.Visible = False
            cboTypeSel.Visible = True
            cboTypeSel.Text = "Select a Category"
            FilterType = "TypeThisMonth"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub  'End of TypeThisMonth
    ''' <summary>
    ''' Shows the category box, then TypeThisMonth sets the prompt and FilterType.
    ''' </summary>
    Private Sub subExpTypeThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpTypeThisMonth.Click
        Try
            cboSelList.Visible = False
            cboSecondList.Visible = False
            cboTypeSel.Visible = True
            TypeThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Category mode with no date limit: only cboTypeSel is shown and FilterType becomes "ByType".
    ''' </summary>
    Private Sub subExpTypeAllRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpTypeAllRecords.Click
        Try
            cboSecondList.Visible = False
            cboSelList.Visible = False
            cboTypeSel.Visible = True
            cboTypeSel.Text = "Select a Category"
            FilterType = "ByType"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Year mode for a Log_Assignee value: both boxes are shown and both the year list and the
    ''' Log_Assignee list are loaded.
    ''' </summary>
    Private Sub subExpForSelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpForSelYr.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboTypeSel.Visible = False
            cboSecondList.Text = "Select a Year"
            cboSelList.Text = "Make a Selection"
            FilterType = "ByForSelYear"
            fillYearList()
            fillForList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Month mode for a Log_Assignee value: the month is typed, so only the Log_Assignee list is
    ''' loaded.
    ''' </summary>
    Private Sub subExpForSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpForSelMonth.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboTypeSel.Visible = False
            cboSecondList.Text = "Type 'Month/Year'"
            cboSelList.Text = "Make a Selection"
            FilterType = "ByForSelMonth"
            fillForList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the prompt, FilterType and list for the current-month Log_Assignee mode but leaves
    ''' visibility alone; subExpForThisMonth_Click sets that before calling.
    ''' </summary>
    Private Sub ExpenseForThisMonth()
        Try
            cboSelList.Items.Clear()
            cboSelList.Text = "Make a Selection"
            FilterType = "ForThisMonth"
            fillForList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub subExpForThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpForThisMonth.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = False
            cboTypeSel.Visible = False
            ExpenseForThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads Log_Assignee values from tblMaintLog itself, each listed once, without nulls and
    ''' sorted, so only values already used in the log can be chosen. The list is cleared first.
    ''' </summary>
    Private Sub fillForList()
        ' populates all combobox with For
        Dim sqlRead As OleDbDataReader = Nothing
        Dim sqlCmd As New OleDbCommand
        Try
            cboSelList.Items.Clear()
            ConnectToExpense()
            sqlCmd.Connection = ExpenseConnection
            sqlCmd.CommandText = "Select DISTINCT Log_Assignee FROM tblMaintLog WHERE (((Log_Assignee) Is Not Null))ORDER BY Log_Assignee; "
            sqlRead = sqlCmd.ExecuteReader
            Do While sqlRead.Read
                cboSelList.Items.Add(sqlRead("Log_Assignee"))
            Loop
            sqlRead.Close()
            ExpenseConnection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hides all three filter boxes before ShowAllRecords loads the unfiltered log.
    ''' </summary>
    Private Sub subExpAllRecs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpAllRecs.Click
        Try
            cboSelList.Visible = False
            cboTypeSel.Visible = False
            cboSecondList.Visible = False
            ShowAllRecords()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
