' Filters the daily-log grid by officer, shift, entry type, reference, month or entry date, and
' fills the pick lists those filters read from. The shared FilterType string records the active
' filter. The shift menu items set it to ByUserShift or ByAllUserShift and call byShift. ShowShift
' later reads it to query the times typed in the start and end boxes, then moves it to a Selected
' value. The AgyInfo slots carry the current user (3), a rights flag (4), and the chosen officer
' and filter value (20, 21) between calls. Queries go through LogTableAdapter into DsDailyLog.Log,
' and each method catches its own errors and shows them in a message box.
Imports System.Data.OleDb

Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the reference combo's text into the location field, so an entry can reuse its
    ''' reference as its location. An empty reference leaves the location as it was.
    ''' </summary>
    Private Sub btnSameAsReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSameAsReference.Click
        Try
            If Log_ReferenceComboBox.Text <> "" And Not IsDBNull(Log_ReferenceComboBox.Text) Then
                Log_LocationTextBox.Text = Log_ReferenceComboBox.Text
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuildingChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuildingChk.Click
        Try
            ' Gpass is assigned before the LookUp dialog is built and shown, so it already holds
            ' this value while that form is open. ShowDialog blocks here until the dialog closes.
            Gpass = "Log_BuildingCheck"
            Dim myForm As LookUp = New LookUp()
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the distinct start times of entries that have both a start and an end, newest first,
    ''' for picking a finished shift. The list is cleared first so repeated calls do not append
    ''' duplicates.
    ''' </summary>
    Private Sub fillShiftList()
        Try
            cboLogSelect.Items.Clear()
            Call ConnectToLogDB()
            Dim reader As OleDbDataReader = Nothing
            Dim cmd3 As New OleDbCommand
            ' ConnectToLogDB is called before LogConnection is bound to the command, and the
            ' Finally block below closes that connection on every path.
            cmd3.Connection = LogConnection
            cmd3.CommandText = "Select DISTINCT Log_Start FROM Log WHERE (((Log_Start) Is Not Null)) AND (((Log_End) Is Not Null))ORDER BY Log_Start DESC; "
            Try
                reader = cmd3.ExecuteReader()
                Do While reader.Read
                    cboLogSelect.Items.Add(reader("Log_Start"))
                Loop
            Finally
                ' The reader stays Nothing if ExecuteReader throws, hence the check before closing
                ' it. The connection is closed whether or not reading succeeded.
                If Not reader Is Nothing Then reader.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hides this menu item and both pick lists, then lets ShowShift query the shift in the start
    ''' and end boxes. ShowShift moves FilterType to a Selected value, so calling it again without
    ''' resetting FilterType matches no case and changes nothing.
    ''' </summary>
    Private Sub MnuShoForshift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuShoForshift.Click
        Try
            MnuShoForshift.Visible = False
            cboLogSelect.Items.Clear()
            cboLogSelect.Visible = False
            cboDate.Visible = False
            ShowShift()
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkNewShift_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewShift.LinkClicked
        Try
            ' The new-record click runs first so that the fields filled below belong to the fresh
            ' entry rather than the current one.
            btnLogNew.PerformClick()
            ' Joins the date and time parts with a space so that CDate in ShowShift can parse the
            ' start box back into one value.
            Log_StartTextBox.Text = Format(Now, "Short date") & " " & Format(Now, "Short time")
            Log_EntryTypeComboBox.Text = "Shift times"
            Log_ReferenceComboBox.Text = "Normal shift"
            Log_EntryTextBox.Text = "Start and end shift information"
            Log_LocationTextBox.Text = AgyInfo(1)
            Label2.Text = "Start shift"
            Label3.Text = "End shift"
            ' Marks this as a current-user shift, so ShowShift later takes the ByUserShift branch
            ' and filters by AgyInfo(3).
            FilterType = "ByUserShift"
            Log_EndTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the location combo with distinct non-null locations in alphabetical order. Each value
    ''' is upper-cased after the query, as it is added to the list.
    ''' </summary>
    Private Sub fillLocationCombo()
        Try
            Log_LocationTextBox.Items.Clear()
            Call ConnectToLogDB()
            Dim reader As OleDbDataReader = Nothing
            Dim cmd3 As New OleDbCommand
            cmd3.Connection = LogConnection
            cmd3.CommandText = "Select DISTINCT Log_Location FROM Log WHERE (((Log_Location) Is Not Null))ORDER BY Log_Location; "
            Try
                reader = cmd3.ExecuteReader()
                Do While reader.Read
                    Log_LocationTextBox.Items.Add(UCase(reader("Log_Location")))
                Loop
            Finally
                If Not reader Is Nothing Then reader.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows every entry for one officer. A placeholder or empty selection falls back to the
    ''' current user in AgyInfo(3). For example, "Select an Officer" becomes AgyInfo(3) and goes to
    ''' FillByOfficerAll. AgyInfo(21) is cleared first, so no type or reference value lingers from
    ''' an earlier filter.
    ''' </summary>
    Private Sub ByOfficer()
        Try
            AgyInfo(21) = ""
            If cboLogSelect.Text = "Select an Officer" Or cboLogSelect.Text = "" Then
                AgyInfo(20) = AgyInfo(3)
            ElseIf cboLogSelect.Text = "All Users" Then
                ' "All Users" hands off to showAll and leaves before the per-officer query and
                ' status text.
                showAll()
                Exit Sub
            Else
                AgyInfo(20) = cboLogSelect.Text
            End If
            Me.LogTableAdapter.FillByOfficerAll(Me.DsDailyLog.Log, AgyInfo(20))
            K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same officer choice as ByOfficer, limited to entries dated today. This method also treats
    ''' "&lt; Select a filter" as the current user.
    ''' </summary>
    Private Sub ByOfficerToday()
        Try
            If cboLogSelect.Text = "Select an Officer" Or cboLogSelect.Text = "" Or cboLogSelect.Text = "< Select a filter" Then
                AgyInfo(20) = AgyInfo(3)
            ElseIf cboLogSelect.Text = "All Users" Then
                ' The all-users path fills today's entries and exits without updating the status
                ' label.
                Me.LogTableAdapter.FillByDateAll(Me.DsDailyLog.Log, Date.Today)
                Exit Sub
            Else
                AgyInfo(20) = cboLogSelect.Text
            End If
            Me.LogTableAdapter.FillByUser(Me.DsDailyLog.Log, AgyInfo(20), Date.Today)
            K9Main.lblStatus.Text = "Displaying Daily Log entries for " & AgyInfo(20) & " entered today."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the shift-times entries for the filter chosen by the calling menu item. Any FilterType
    ''' other than the two handled values leaves the grid untouched.
    ''' </summary>
    Private Sub byShift()
        Try
            Select Case (FilterType)
                Case "ByUserShift"
                    ' Always uses the current user in AgyInfo(3), not a selection from the pick
                    ' lists.
                    Me.LogTableAdapter.FillByShiftsSelUser(Me.DsDailyLog.Log, AgyInfo(3))
                    K9Main.lblStatus.Text = "Displaying all Daily Log 'Shift times' entries for " & AgyInfo(3)
                    ' Showing the menu item lets the user then run ShowShift on the shift chosen
                    ' in the start and end boxes.
                    MnuShoForshift.Visible = True
                Case "ByAllUserShift"
                    Me.LogTableAdapter.FillByAllShifts(Me.DsDailyLog.Log)
                    K9Main.lblStatus.Text = "Displaying all Daily Log 'Shift times' entries"
                    MnuShoForshift.Visible = True
            End Select
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AllUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUsersToolStripMenuItem.Click
        Try
            ' An AgyInfo(4) value of "1" is refused, as the message below states. Any other value
            ' may view every user's shifts.
            If AgyInfo(4) <> "1" Then
                cboLogSelect.Visible = False
                cboLogSelect.Enabled = False
                cboDate.Enabled = False
                cboDate.Visible = False
                cboDate.Items.Clear()
                FilterType = "ByAllUserShift"
                byShift()
            Else
                MessageBox.Show("Action denied! You must have level 2 rights or higher to complete this action!", "Action cancelled", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Lists the current user's shifts. Unlike the all-users item, it has no rights check.
    ''' </summary>
    Private Sub CurrentUserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentUserToolStripMenuItem1.Click
        Try
            cboLogSelect.Visible = False
            cboLogSelect.Enabled = False

            cboDate.Enabled = False
            cboDate.Visible = False
            cboDate.Items.Clear()
            FilterType = "ByUserShift"
            byShift()
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Queries the entries between the start and end box times, for all users or for the current
    ''' user depending on FilterType. If either box does not parse, CDate throws before FilterType
    ''' and AgyInfo are changed, so only the error message appears. On success, both AgyInfo(20) and
    ''' AgyInfo(21) receive the start text.
    ''' </summary>
    Private Sub ShowShift()
        Try
            Select Case (FilterType)
                Case "ByAllUserShift"
                    Me.LogTableAdapter.FillByAllUserShift(Me.DsDailyLog.Log, CDate(Log_StartTextBox.Text), CDate(Log_EndTextBox.Text))
                    K9Main.lblStatus.Text = "Displaying Daily Log entries from " & Log_StartTextBox.Text & " to " & Log_EndTextBox.Text
                    FilterType = "SelectedShiftAll"
                    AgyInfo(20) = Log_StartTextBox.Text
                    AgyInfo(21) = Log_StartTextBox.Text
                Case "ByUserShift"
                    Me.LogTableAdapter.FillByUserShift(Me.DsDailyLog.Log, AgyInfo(3), CDate(Log_StartTextBox.Text), CDate(Log_EndTextBox.Text))
                    K9Main.lblStatus.Text = "Displaying Daily Log entries from " & Log_StartTextBox.Text & " to " & Log_EndTextBox.Text
                    FilterType = "SelectedShiftUser"
                    AgyInfo(20) = Log_StartTextBox.Text
                    AgyInfo(21) = Log_StartTextBox.Text
            End Select
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Here cboLogSelect holds the entry type and cboDate holds the officer, so the two pick lists
    ''' swap roles. An empty type keeps the previous AgyInfo(21).
    ''' </summary>
    Private Sub byUserSelType()
        Try
            If cboLogSelect.Text <> "" Then
                AgyInfo(21) = cboLogSelect.Text
            End If
            ' A placeholder or empty officer falls back to the current user. For example, an empty
            ' cboDate with a type of "X" queries FillByOfficerType with AgyInfo(3) and "X".
            If cboDate.Text = "Select an Officer" Or cboDate.Text = "" Then
                AgyInfo(20) = AgyInfo(3)
            ElseIf cboDate.Text = "All Users" Then
                Me.LogTableAdapter.FillByTypeAllUsers(Me.DsDailyLog.Log, AgyInfo(21))
                K9Main.lblStatus.Text = "Displaying all Daily Log entries for all users of type " & AgyInfo(21)
                Exit Sub
            Else
                AgyInfo(20) = cboDate.Text
            End If
            Me.LogTableAdapter.FillByOfficerType(Me.DsDailyLog.Log, AgyInfo(20), AgyInfo(21))
            K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & AgyInfo(20) & " of type " & AgyInfo(21)
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as byUserSelType, but matches the reference field. The reference
    ''' comes from cboLogSelect and the officer from cboDate.
    ''' </summary>
    Private Sub userByReference()
        Try
            If cboLogSelect.Text <> "" Then
                AgyInfo(21) = cboLogSelect.Text
            End If
            If cboDate.Text = "Select an Officer" Or cboDate.Text = "" Then
                AgyInfo(20) = AgyInfo(3)
            ElseIf cboDate.Text = "All Users" Then
                ' For all users, only the reference is passed, and the method exits before the
                ' per-officer query.
                Me.LogTableAdapter.FillByRef(Me.DsDailyLog.Log, AgyInfo(21))
                K9Main.lblStatus.Text = "Displaying Daily Log entries for all users referring to " & AgyInfo(21)
                Exit Sub
            Else
                AgyInfo(20) = cboDate.Text
            End If
            Me.LogTableAdapter.FillByUserRef(Me.DsDailyLog.Log, AgyInfo(20), AgyInfo(21))
            K9Main.lblStatus.Text = "Displaying Daily Log entries for " & AgyInfo(20) & " referring to " & AgyInfo(21)
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills one calendar month for the chosen officer or for all users. The month and year are
    ''' taken from cboDate through DateRem. Text that IsDate rejects leaves the grid unchanged, and
    ''' this method never updates the status label.
    ''' </summary>
    Private Sub ByUserSelMonth()
        Try

            If IsDate(cboDate.Text) Then
                If cboLogSelect.Text = "All Users" Then
                    DateRem = cboDate.Text
                    Me.LogTableAdapter.FillByAllMonth(Me.DsDailyLog.Log, Month(DateRem), Year(DateRem))
                Else
                    DateRem = cboDate.Text
                    Me.LogTableAdapter.FillByUserMonth(Me.DsDailyLog.Log, cboLogSelect.Text, Month(DateRem), Year(DateRem))
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Fills every user's entries for the date in cboDate. Non-date text does nothing.
    ''' </summary>
    Private Sub byEnteredDateAll()
        Try
            If IsDate(cboDate.Text) Then
                DateRem = cboDate.Text
                Me.LogTableAdapter.FillByDateAll(Me.DsDailyLog.Log, DateRem)
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub byEnteredDateHandler()
        Try
            ' Both a parseable date and a non-empty officer selection are required. Otherwise the
            ' grid and status label stay as they were.
            If IsDate(cboDate.Text) And cboLogSelect.Text <> "" Then
                If cboLogSelect.Text = "All Users" Then
                    Me.LogTableAdapter.FillByDateAll(Me.DsDailyLog.Log, CDate(cboDate.Text))
                    K9Main.lblStatus.Text = "Displaying all Daily Log entries for all users for " & cboDate.Text
                Else
                    Me.LogTableAdapter.FillByDateUser(Me.DsDailyLog.Log, cboLogSelect.Text, CDate(cboDate.Text))
                    K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & cboLogSelect.Text & " for " & cboDate.Text
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills all users' entries after the date in cboDate, using the same query as the all-users
    ''' branch of byEnteredAfterSelUser.
    ''' </summary>
    Private Sub byEnteredAfterAllUsers()
        Try
            If IsDate(cboDate.Text) Then
                DateRem = cboDate.Text
                Me.LogTableAdapter.FillByAllAfterAll(Me.DsDailyLog.Log, DateRem)
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Fills entries after the chosen date for the selected officer, or for everyone when "All
    ''' Users" is picked. Non-date text does nothing.
    ''' </summary>
    Private Sub byEnteredAfterSelUser()
        Try
            If IsDate(cboDate.Text) Then
                DateRem = cboDate.Text
                If cboLogSelect.Text = "All Users" Then
                    Me.LogTableAdapter.FillByAllAfterAll(Me.DsDailyLog.Log, DateRem)
                Else
                    Me.LogTableAdapter.FillByAllAfter(Me.DsDailyLog.Log, cboLogSelect.Text, DateRem)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("ODL 2008 has encountered an error!-  " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the month filter without querying yet. Both lists are shown and cleared, the
    ''' officer is preset to the current user, and the date box gets the month number, a hyphen and
    ''' the year of the current time. ByUserSelMonth later reads these values.
    ''' </summary>
    Private Sub BySelectedMonthToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySelectedMonthToolStripMenuItem1.Click
        Try
            FilterType = "ByUserSelMonth"
            cboLogSelect.Visible = True
            cboLogSelect.Enabled = True
            cboLogSelect.Items.Clear()
            cboLogSelect.Text = AgyInfo(3)
            cboDate.Visible = True
            cboDate.Enabled = True
            cboDate.Items.Clear()
            cboDate.Text = Month(Now) & "-" & Year(Now)
            ' The officer list is refilled after Items.Clear, so it does not keep entries from an
            ' earlier filter.
            fillLogOfficerList()
            AgyInfo(20) = AgyInfo(3)
            AgyInfo(21) = cboLogSelect.Text
            ' An AgyInfo(4) value of "1" locks the officer list, so that user can only view their
            ' own months.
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
