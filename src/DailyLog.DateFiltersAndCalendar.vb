' Filters the Daily Log view, clears out blank-looking records and runs the pop-up date/time panel
' used to fill the start and end boxes. The shared string FilterType is set by menu handlers such
' as subByHandlerByDate_Click and ShowAllRecordsToolStripMenuItem_Click. It decides what a change
' in cboLogSelect or cboDate does. Each change ends in a LogTableAdapter fill of DsDailyLog.Log
' and usually a new K9Main status text. CalSender records which box opened Panel1, so OK and
' Cancel know where to write and where to send focus, and DateRem carries the calendar's chosen
' day between events. Every handler catches its exceptions and shows the message in a box.
Imports System.Data.OleDb

Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the rows FillByDeletable returns for the AgyInfo(3) value. The user can then delete
    ''' them all at once (Yes), decide row by row (No) or abandon the action (Cancel).
    ''' </summary>
    Private Sub SelectBlankRecordsForDeletionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectBlankRecordsForDeletionToolStripMenuItem.Click
        Try
            Dim msgResult As DialogResult
            Dim delMsgResult As DialogResult
            Dim i As Integer
            Dim delCount As Integer = 0
            ' The fill replaces the table's rows, so LogBindingSource counts only the rows this
            ' query returned.
            LogTableAdapter.FillByDeletable(DsDailyLog.Log, AgyInfo(3))
            K9Main.lblStatus.Text = "Displaying all possibly blank Usage records ."
            msgResult = MessageBox.Show("CYDERIA 2006 has selected all records that appear to be blank. Would you like to Delete all records displayed in the list? Click 'No' to Delete the records one at a time or 'Cancel' to Cancel this action altogether.", "** Delete Blank Records **", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            ' DoEvents lets the form repaint after the dialog closes, before the deletion loop
            ' begins.
            Application.DoEvents()
            If msgResult = Windows.Forms.DialogResult.Yes Then
                Cursor.Current = Cursors.WaitCursor
                ' The loop bound is read once, at the start. With 5 rows the loop runs 5 times,
                ' and each RemoveCurrent takes out the row at the current position, so the list
                ' shrinks by one on each pass.
                For i = 0 To LogBindingSource.Count - 1
                    LogBindingSource.RemoveCurrent()
                    delCount = delCount + 1
                    ' UpdateDB runs after every single removal rather than once after the loop.
                    UpdateDB()
                Next
                Cursor.Current = Cursors.Default
                MessageBox.Show("Deleted " & delCount & " records.", "** Deletions Complete **")
            ElseIf msgResult = Windows.Forms.DialogResult.No Then
                ' The bound is again fixed at the start, so 4 rows give up to 4 prompts. Yes
                ' removes the current row, No advances past it, and Cancel leaves the method at
                ' once, skipping the summary box and the final status text.
                For i = 0 To LogBindingSource.Count - 1
                    delMsgResult = MessageBox.Show("Delete the Selected record?", "CYDERIA 2006", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If delMsgResult = Windows.Forms.DialogResult.Yes Then
                        LogBindingSource.RemoveCurrent()
                        UpdateDB()
                        delCount = delCount + 1
                    ElseIf delMsgResult = Windows.Forms.DialogResult.No Then
                        ' PerformClick raises the navigator button's Click as if it were pressed,
                        ' which moves the current position so the next prompt refers to a
                        ' different row.
                        BindingNavigatorMoveNextItem.PerformClick()
                    ElseIf delMsgResult = Windows.Forms.DialogResult.Cancel Then
                        MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Next
                MessageBox.Show("Deleted " & delCount & " records.", "** Deletions Complete **")
            Else
                MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Reached after the Yes path, the No path and the outer Cancel, but not after a
            ' per-row Cancel, which exits early.
            K9Main.lblStatus.Text = "Blank record deletion process complete!."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The list is highlighted while it is open, and DropDownClosed restores black on white.
    ''' </summary>
    Private Sub cboLogSelect_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLogSelect.DropDown
        Try
            cboLogSelect.BackColor = Color.CornflowerBlue
            cboLogSelect.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboLogSelect_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLogSelect.DropDownClosed
        Try
            cboLogSelect.BackColor = Color.White
            cboLogSelect.ForeColor = Color.Black
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches on FilterType. Any value not listed here, such as "ByAll" or "ByUserShift", makes
    ''' a selection in this box load nothing.
    ''' </summary>
    Private Sub cboLogSelect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLogSelect.SelectedIndexChanged
        Try
            Select Case FilterType
                Case "ByOfficer"
                    ByOfficer()
                Case "ByOfficerToday"
                    ' "All Users" loads today's entries for every user. Any other name is stored
                    ' in AgyInfo(20), and AgyInfo(21) is cleared, before ByOfficerToday runs, so
                    ' both hold the new choice when it is called.
                    If cboLogSelect.Text = "All Users" Then
                        LogTableAdapter.FillByDateAll(DsDailyLog.Log, Date.Today)
                    Else
                        AgyInfo(20) = cboLogSelect.Text
                        AgyInfo(21) = ""
                        ByOfficerToday()
                    End If
                Case "ByUserType"
                    ' Only the first 8 characters are compared. "Reminder - Vet" gives "Reminder"
                    ' and "***Note***" gives "***Note*", so any type starting with either prefix
                    ' is turned away here. Text shorter than 8 characters is compared whole.
                    Dim typeSel As String = Strings.Left(cboLogSelect.Text, 8)
                    If typeSel = "Reminder" OrElse typeSel = "***Note*" Then
                        'Treat notes and handler reminders differently.
                        MessageBox.Show("Use the links located on the data entry portion of the form to view 'Notes' and 'Reminders'.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        ' In this mode cboLogSelect holds the entry type and cboDate holds the
                        ' user, so "All Users" in cboDate selects the query across all users.
                        If cboDate.Text = "All Users" Then
                            LogTableAdapter.FillByTypeAllUsers(DsDailyLog.Log, cboLogSelect.Text)
                            K9Main.lblStatus.Text = "Displaying all Daily Log entries for all users of type " & cboLogSelect.Text

                        Else
                            LogTableAdapter.FillByOfficerType(DsDailyLog.Log, cboDate.Text, cboLogSelect.Text)
                            K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & cboDate.Text & " of type " & cboLogSelect.Text
                        End If
                    End If
                ' Here cboLogSelect holds the reference being searched for, and cboDate again
                ' holds the user or "All Users".
                Case "ByUserRef"
                    If cboDate.Text = "All Users" Then
                        LogTableAdapter.FillByRef(DsDailyLog.Log, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying all Daily Log entries referring to " & cboLogSelect.Text

                    Else
                        LogTableAdapter.FillByUserRef(DsDailyLog.Log, cboDate.Text, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying Daily Log entries for " & cboDate.Text & " referring to " & cboLogSelect.Text
                    End If
                ' These modes call the same helpers that cboDate_TextChanged uses, so a change in
                ' either box refreshes the view.
                Case "ByEnteredDateHandler"
                    byEnteredDateHandler()
                Case "ByEnteredAfterAllUser"
                    byEnteredAfterSelUser()
                Case "ByUserSelMonth"
                    ByUserSelMonth()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowAllRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllRecordsToolStripMenuItem.Click
        Try
            ' The gate compares AgyInfo(4) as text. Only the exact value "1" gets the permission
            ' message; anything else, including an empty string, goes on.
            If AgyInfo(4) <> "1" Then
                cboLogSelect.Visible = True
                cboDate.Visible = False
                ' The filter box is emptied and reset to a prompt before FilterType becomes
                ' "ByAll". No case in the selection handlers handles "ByAll", so later picks in
                ' the boxes do not refill the list.
                cboLogSelect.Items.Clear()
                cboLogSelect.Text = "< Select a filter"
                showAll()
                FilterType = "ByAll"
            Else
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every Log row with no filter.
    ''' </summary>
    Private Sub showAll()
        Try
            LogTableAdapter.FillByAll(DsDailyLog.Log)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the Log rows with a direct OleDb query on LogConnection, separate from the table
    ''' adapter, and stores the count in recCount.
    ''' </summary>
    Sub setRecCount()
        Try
            ConnectToLogDB()
            Using cmd As New OleDbCommand("SELECT COUNT(*) from Log", LogConnection)
                ' ExecuteScalar returns an Object, which is converted implicitly on assignment to
                ' recCount.
                recCount = cmd.ExecuteScalar()
            End Using
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block closes the connection whether the count succeeded or threw, as
            ' long as it exists.
            If LogConnection IsNot Nothing Then LogConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' OK on the picker panel writes a combined date and time into the box that CalSender names,
    ''' then collapses the panel.
    ''' </summary>
    Private Sub BbtnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BbtnOk.Click
        Try
            Select Case CalSender
                Case "LogStart"
                    DateRem = MonthCalendar1.SelectionRange.Start
                    ' And evaluates both tests, and both boxes must parse as dates for the typed
                    ' values to be used. Otherwise the calendar's selected day is combined with
                    ' the current clock time.
                    If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
                        Log_StartTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
                    Else
                        Log_StartTextBox.Text = DateRem & " " & Format(Date.Now, "Short time")
                    End If
                    ' Height 17 collapses the panel and 189 expands it. Every open and close pairs
                    ' the height change with the Visible change.
                    Panel1.Height = 17
                    Panel1.Visible = False
                    ' Focus moves on in entry order: start, then end, then entry type.
                    Log_EndTextBox.Focus()
                Case "LogEnd"
                    DateRem = MonthCalendar1.SelectionRange.Start
                    If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
                        Log_EndTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
                    Else
                        Log_EndTextBox.Text = DateRem & " " & Format(Date.Now, "Short time")
                    End If
                    Panel1.Height = 17
                    Panel1.Visible = False
                    Log_EntryTypeComboBox.Focus()
            End Select
            ' DateRem is cleared after every OK, so the next use of the panel does not start with
            ' the day chosen this time.
            DateRem = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Hides the panel without writing anything and returns focus to whichever box opened it.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Panel1.Height = 17
            Panel1.Visible = False
            Select Case CalSender
                Case "LogStart"
                    Log_StartTextBox.Focus()
                Case "LogEnd"
                    Log_EndTextBox.Focus()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CalSender is set first so that OK and Cancel act on Log_StartTextBox.
    ''' </summary>
    Private Sub btnUdateCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdateCal.Click
        Try
            CalSender = "LogStart"
            Panel1.Height = 189
            Panel1.Visible = True
            MaskedTextBox2.Visible = True
            If IsDate(Log_StartTextBox.Text) Then
                ' Masks are cleared before text is assigned, because the "00/00/0000" and "00:00"
                ' masks would reshape or drop characters of the formatted date and time. They are
                ' reapplied on Enter.
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                ' A start value that parses as a date is split into its date and time parts. Empty
                ' or invalid text falls through to the current date and time instead.
                MaskedTextBox1.Text = Format(Log_StartTextBox.Text, "Short date")
                MaskedTextBox2.Text = Format(Log_StartTextBox.Text, "Short time")
            Else
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                ' The boxes are emptied before the current date and time are written.
                MaskedTextBox1.Text = ""
                MaskedTextBox2.Text = ""
                MaskedTextBox1.Text = Format(Now, "Short date")
                MaskedTextBox2.Text = Format(Now, "Short time")
            End If
            Label6.Text = "Select the date and time."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the start picker but targets Log_EndTextBox, so OK later moves focus on to the
    ''' entry type.
    ''' </summary>
    Private Sub btnEndTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndTime.Click
        Try
            CalSender = "LogEnd"
            Panel1.Height = 189
            Panel1.Visible = True
            MaskedTextBox2.Visible = True
            If IsDate(Log_EndTextBox.Text) Then
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = Format(Log_EndTextBox.Text, "Short date")
                MaskedTextBox2.Text = Format(Log_EndTextBox.Text, "Short time")
            Else
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = ""
                MaskedTextBox2.Text = ""
                MaskedTextBox1.Text = Format(Now, "Short date")
                MaskedTextBox2.Text = Format(Now, "Short time")
            End If
            Label6.Text = "Select the date and time on which the usage was dispatched. This also sets the usage date itself."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' DateChanged and DateSelected both copy the selection start into DateRem and the date box.
    ''' The text follows the calendar whether the user scrolls or clicks a day. The mask is cleared
    ''' first, for the same reason as when the panel opens.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Try
            DateRem = MonthCalendar1.SelectionRange.Start
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same update as DateChanged, for a day that is clicked.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Try
            DateRem = MonthCalendar1.SelectionRange.Start
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The mask is put back on entry, so typing is limited to a two-digit month and day and a
    ''' four-digit year.
    ''' </summary>
    Private Sub MaskedTextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Enter
        Try
            MaskedTextBox1.Mask = "00/00/0000"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Limits typed time to two-digit hours and minutes.
    ''' </summary>
    Private Sub MaskedTextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.Enter
        Try
            MaskedTextBox2.Mask = "00:00"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboDate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.DropDown
        Try
            cboDate.BackColor = Color.CornflowerBlue
            cboDate.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboDate_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.DropDownClosed
        Try
            cboDate.BackColor = Color.White
            cboDate.ForeColor = Color.Black
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In these modes cboDate holds a user name or "All Users". Modes not listed here do nothing on
    ''' a selection.
    ''' </summary>
    Private Sub cboDate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectedIndexChanged
        Try
            Select Case FilterType
                Case "ByUserShift"
                    If cboDate.Text = "All Users" Then
                        ' Shifts for all users need the same AgyInfo(4) check as Show All; a
                        ' single user's shifts do not.
                        If AgyInfo(4) <> "1" Then
                            LogTableAdapter.FillByAllShifts(DsDailyLog.Log)
                            K9Main.lblStatus.Text = "Displaying all Daily Log 'Shift times' entries for all users"
                        Else
                            MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else
                        ' Any choice other than "All Users" loads the shifts of the user picked.
                        LogTableAdapter.FillByShiftsSelUser(DsDailyLog.Log, cboDate.Text)
                        K9Main.lblStatus.Text = "Displaying all Daily Log 'Shift times' entries for " & cboDate.Text
                    End If
                ' Runs the same queries as the matching cases in
                ' cboLogSelect_SelectedIndexChanged, so changing either box gives the same view.
                Case "ByUserType"
                    If cboDate.Text = "All Users" Then
                        LogTableAdapter.FillByTypeAllUsers(DsDailyLog.Log, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying all Daily Log entries for all users of type " & cboLogSelect.Text
                    Else
                        LogTableAdapter.FillByOfficerType(DsDailyLog.Log, cboDate.Text, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & cboDate.Text & " of type " & cboLogSelect.Text
                    End If
                Case "ByUserRef"
                    If cboDate.Text = "All Users" Then
                        LogTableAdapter.FillByRef(DsDailyLog.Log, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying all Daily Log entries referring to " & cboLogSelect.Text
                    Else
                        LogTableAdapter.FillByUserRef(DsDailyLog.Log, cboDate.Text, cboLogSelect.Text)
                        K9Main.lblStatus.Text = "Displaying Daily Log entries for " & cboDate.Text & " referring to " & cboLogSelect.Text
                    End If
                Case "ByUserSelMonth"
                    ByUserSelMonth()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' TextChanged fires for typing and for Text set in code, such as in subByHandlerByDate_Click,
    ''' so FilterType must already be set when Text changes.
    ''' </summary>
    Private Sub cboDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.TextChanged
        Try
            Select Case FilterType

                Case "ByEnteredDateAll"
                    byEnteredDateAll()
                Case "ByEnteredDateHandler"
                    byEnteredDateHandler()
                Case "ByEnteredAfterAll"
                    byEnteredAfterAllUsers()
                Case "ByEnteredAfterAllUser"
                    byEnteredAfterSelUser()
                Case "ByUserSelMonth"
                    ' In this mode cboDate holds date text and cboLogSelect the user. Only the
                    ' month and year of the parsed date reach the query, so any day in a month
                    ' gives the same rows. Text that does not yet parse, such as a half-typed
                    ' date, loads nothing.
                    If IsDate(cboDate.Text) Then
                        If cboLogSelect.Text = "All Users" Then
                            DateRem = CDate(cboDate.Text)
                            LogTableAdapter.FillByAllMonth(DsDailyLog.Log, Month(DateRem), Year(DateRem))
                        Else
                            DateRem = CDate(cboDate.Text)
                            LogTableAdapter.FillByUserMonth(DsDailyLog.Log, cboLogSelect.Text, Month(DateRem), Year(DateRem))
                        End If
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the by-user-by-date view, with the AgyInfo(3) value as the default user and today's
    ''' date.
    ''' </summary>
    Private Sub subByHandlerByDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subByHandlerByDate.Click
        Try
            cboLogSelect.Visible = True
            cboLogSelect.Enabled = True
            cboDate.Visible = True
            cboDate.Enabled = True
            cboDate.Items.Clear()
            ' VB turns a midnight Date into text with no time part. Assigning Text raises
            ' cboDate_TextChanged, which dispatches on FilterType, so the mode and user are set
            ' first. Text that is already today's date raises nothing, so the box is emptied first.
            FilterType = "ByEnteredDateHandler"
            cboLogSelect.Text = AgyInfo(3)
            cboDate.Text = ""
            cboDate.Text = CDate(Date.Now.Date)
            ' fillLogOfficerList runs after the first filter has already fired through the cboDate
            ' text change.
            fillLogOfficerList()
            ' When AgyInfo(4) is "1" the user box stays locked to the default user; any other
            ' value lets another user be picked.
            If AgyInfo(4) = "1" Then
                cboLogSelect.Enabled = False
            Else
                cboLogSelect.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
