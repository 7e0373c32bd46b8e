' Saves the usage record shown on the form and handles the smaller tasks around it. These include
' date and time entry through a calendar panel and masked boxes, copying the narrative to the
' clipboard, deleting an activity row, opening related dialogs, and filling combo boxes with
' values this handler entered before. A save runs a permission check, sets the activity flag on
' the current row, validates, writes through UpdateDB and refreshes the record count; on the first
' save it also adds an entry to a separate log database. Most database work opens the shared
' K9Connection through connectToDB, runs one OleDb command and closes it again. Shared fields such
' as AgyInfo, errLevel, FirstSave, InfoPass, myGuid and recCount carry state between these
' handlers and other forms, and each handler shows its own errors in a message box.
Imports System.Data.OleDb

Partial Public Class UseForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A save is allowed when the handler box matches AgyInfo(3), when it is blank, when AgyInfo(4)
    ''' is "3" (the refusal message ties this to Level 3 rights), or on the first save of a record.
    ''' Otherwise only the status label and a message report the refusal. VB's Or evaluates all four
    ''' tests before deciding.
    ''' </summary>
    Private Sub UsageBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsageBindingNavigatorSaveItem.Click
        Try

            If AgyInfo(3) = USE_HandlerTextBox.Text _
                Or USE_HandlerTextBox.Text = "" _
                Or AgyInfo(4) = "3" _
                Or FirstSave = True Then
                ' Nothing is saved when the main binding source holds no row, because the cast of
                ' Current below needs one.
                If USEMainBindingSource.Count >= 1 Then
                    ' The flag comes from whether any usageacts rows are bound: for example, two
                    ' activity rows give True and none give False.
                    If UsageactsBindingSource.Count >= 1 Then
                        USE_ActPresentCheckBox.Checked = True
                    Else
                        USE_ActPresentCheckBox.Checked = False
                    End If
                    ' The box is hidden, so its binding writes nothing: the flag is kept on the row itself.
                    CType(USEMainBindingSource.Current, DataRowView)("USE_ActPresent") = USE_ActPresentCheckBox.Checked
                    ' ValidateUse sets errLevel. Only a zero value lets the write go ahead, so a
                    ' failed validation leaves the data unsaved and FirstSave still True.
                    ValidateUse()
                    If errLevel = 0 Then
                        UpdateDB()
                        ' The count is read after UpdateDB so that it includes the row just
                        ' written.
                        setRecCount()
                        ' The log row is written once per record. Clearing FirstSave afterwards
                        ' keeps later saves from adding more log rows, and it also ends the
                        ' first-save exception in the permission test above.
                        If FirstSave = True Then
                            SendToDailyLog()
                            FirstSave = False
                        End If
                    End If
                End If
            Else
                K9Main.lblStatus.Text = "Save action cancelled. User not authorized."
                MessageBox.Show("The save action was cancelled. You must have 'Level 3' user rights to save data to another user's profile", "CYDERIA 2006", MessageBoxButtons.OK)
            End If
        Catch eu As DBConcurrencyException
            Dim MyMsg As String
            Dim exc As DBConcurrencyException = eu
            MyMsg = "Concurrency violation" & vbCrLf
            ' A deleted row keeps only its Original version, and reading its current value would
            ' throw. For that reason the version used to show the first column depends on
            ' RowState.
            If exc.Row.RowState = DataRowState.Deleted Then
                MyMsg = MyMsg & CStr(exc.Row(0, DataRowVersion.Original))
            Else
                MyMsg = MyMsg & CStr(exc.Row(0))
            End If
            MessageBox.Show(MyMsg)

        Catch exc As System.Exception
            ' errLevel 1 tells callers that check it after PerformClick, such as the
            ' save-and-close link, that the save did not complete, so the form stays open.
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' Copies the first day of the calendar selection into DateRem and shows it in MaskedTextBox1.
    ''' The mask is cleared first so the formatted text is not forced into the 00/00/00 pattern that
    ''' the Enter handler applies.
    ''' </summary>
    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Try
            DateRem = MonthCalendar1.SelectionRange.Start
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' The mask is applied only while the user is in the box. The calendar handlers clear it before
    ''' writing date text, and typing then follows a two-digit, two-digit, two-digit pattern.
    ''' </summary>
    Private Sub MaskedTextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Enter
        Try
            MaskedTextBox1.Mask = "00/00/00"

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    ''' <summary>
    ''' The time box takes four digits as hh:mm while focused. btnUseDate clears this mask when it
    ''' opens the panel.
    ''' </summary>
    Private Sub MaskedTextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.Enter
        Try
            MaskedTextBox2.Mask = "00:00"

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Repeats the DateChanged steps for the DateSelected event, so both events leave DateRem and
    ''' the date box in the same state.
    ''' </summary>
    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Try
            DateRem = MonthCalendar1.SelectionRange.Start
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the date panel for the usage date. CalSender records which field the panel serves, and
    ''' the time box and its label are hidden for this use.
    ''' </summary>
    Private Sub btnUseDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseDate.Click
        Try
            CalSender = "UseDate"
            Panel1.Height = 189
            Panel1.Visible = True
            MaskedTextBox2.Visible = False
            Label18.Visible = False
            ' The date box is seeded with the current usage date when that text parses as a date;
            ' otherwise it is seeded with today's date.
            If IsDate(USE_DateTextBox.Text) Then
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = Format(USE_DateTextBox.Text, "Short date")
            Else
                MaskedTextBox1.Mask = ""
                MaskedTextBox1.Text = ""
                MaskedTextBox1.Text = Format(Now, "Short date")
            End If
            Label6.Text = "Select the date and time on which the usage was dispatched. This also sets the usage date itself."
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the narrative to the clipboard and confirms. With an empty narrative, a placeholder
    ''' sentence goes on the clipboard instead and no message is shown.
    ''' </summary>
    Private Sub btnClipBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClipBoard.Click
        Try
            If USE_NarrativeTextBox.Text <> "" Then
                Clipboard.SetDataObject(USE_NarrativeTextBox.Text)
                MessageBox.Show("The Narrative was successfully copied to the clipboard. Paste the data into another program by pressing 'Control-v' in the position where you would like to paste it.", "Data Copied Successfully")
            Else
                Clipboard.SetDataObject("No narrative information was copied to the clipboard.")
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Runs checkForBlank first. It then clicks the save button in code, so the same permission,
    ''' validation and logging steps as a manual save apply.
    ''' </summary>
    Private Sub lnkSaveAndClose_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Try
            checkForBlank()
            ' When InfoPass is "selectedSus", the form closes whatever errLevel holds. In every
            ' other case it closes only after a save that left errLevel at 0, and it first
            ' restores the main form's status text, panel width and menu.
            If InfoPass = "selectedSus" Then
                UsageBindingNavigatorSaveItem.PerformClick()
                InfoPass = Nothing
                Me.Close()
            Else
                UsageBindingNavigatorSaveItem.PerformClick()
                InfoPass = Nothing
                If errLevel = 0 Then
                    K9Main.lblStatus.ForeColor = Drawing.Color.Blue
                    K9Main.lblStatus.Text = "Select a task from the menu... "
                    K9Main.Panel1.Width = 200
                    K9Main.MnuStripMain.Visible = True
                    ' recCount is reset because the form is closing, and the count set by
                    ' setRecCount belongs to this form's session.
                    recCount = 0
                    Me.Close()
                End If
            End If
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Stores the total number of USEMain rows in the shared recCount field. The Object returned by
    ''' ExecuteScalar is converted implicitly on assignment.
    ''' </summary>
    Public Sub setRecCount()

        Try
            connectToDB()
            Dim recCountCMD As New OleDbCommand("SELECT COUNT(*) from USEMain", K9Connection)
            recCount = recCountCMD.ExecuteScalar()
            K9Connection.Close()

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Adds one row to the Log table of a second database. The database path comes from
    ''' My.Settings.LogPath and is named inside the INSERT's bracketed table reference, so the
    ''' command runs over LogConnection.
    ''' </summary>
    Private Sub SendToDailyLog()

        Dim LogCMD As New OleDbCommand
        Dim MyGuid As String
        Dim MyEntry As String = "Performed K-9 Usage- " & USE_TypeTextBox.Text
        Dim MyLocation As String = cboUseAddress.Text & "- " & cboCity.Text

        Try
            Dim g As Guid
            ' A new GUID string is the log row's key, so each call produces a distinct Log_ID.
            g = Guid.NewGuid()
            MyGuid = g.ToString
            ConnectToLogDB()
            LogCMD.Connection = LogConnection
            LogCMD.CommandText = "INSERT INTO [;DATABASE=" & My.Settings.LogPath & ";PWD=LOG_DB_PASSWORD].Log " & _
                           "(Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_TngExists, Log_TngNum, Log_Reference) " & _
                               "VALUES (?, ?, ?, ?, 'K-9 Usage', ?, ?, ?, true, ?, ?); "
            ' OleDb binds parameters by position, not by name. These nine AddWithValue calls must
            ' stay in the same order as the nine ? markers. The entry type and TngExists values
            ' are literals in the SQL and take no parameter.
            LogCMD.Parameters.AddWithValue("@Log_ID", MyGuid)
            LogCMD.Parameters.AddWithValue("@Log_Start", USE_ArriveTimeTextBox.Text)
            LogCMD.Parameters.AddWithValue("@Log_End", USE_ClearTimeTextBox.Text)
            ' If(AgyInfo(3), "") sends an empty string when the value is Nothing.
            LogCMD.Parameters.AddWithValue("@Log_User", If(AgyInfo(3), ""))
            LogCMD.Parameters.AddWithValue("@Log_Entry", MyEntry)
            ' The stamp is the current time converted to text with the current culture's date
            ' format.
            LogCMD.Parameters.AddWithValue("@Log_Stamp", CStr(DateTime.Now))
            LogCMD.Parameters.AddWithValue("@Log_Location", MyLocation)
            LogCMD.Parameters.AddWithValue("@Log_TngNum", USE_IDTextBox.Text)
            LogCMD.Parameters.AddWithValue("@Log_Reference", USE_TypeTextBox.Text)
            LogCMD.ExecuteNonQuery()
            LogConnection.Close()

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Deletion needs the handler box to match AgyInfo(3) or to be blank; AgyInfo(4) is not checked
    ''' here. After confirmation, with No as the default button, the row is deleted straight from
    ''' the database, and a save is then clicked in code.
    ''' </summary>
    Private Sub mnuDeleteUseAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteUseAct.Click
        Dim delCMD As New OleDbCommand
        Try
            If AgyInfo(3) = USE_HandlerTextBox.Text _
                   Or USE_HandlerTextBox.Text = "" Then
                Dim MyAns As DialogResult
                MyAns = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If MyAns = DialogResult.Yes Then
                    connectToDB()
                    delCMD.Connection = K9Connection
                    delCMD.CommandText = "DELETE * FROM usageacts WHERE UseAct_ID = ?; "
                    ' The ID comes from the current grid row's first text column. If no row is
                    ' current, this access throws and the catch below reports it.
                    delCMD.Parameters.AddWithValue("@UseAct_ID", If(CStr(Me.UsageactsDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value), ""))
                    delCMD.ExecuteNonQuery()
                    K9Connection.Close()
                    UsageBindingNavigatorSaveItem.PerformClick()
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
            End If
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' The shared myGuid field is set to this usage's ID before the UseAct dialog opens. ShowDialog
    ''' blocks until that dialog closes.
    ''' </summary>
    Private Sub ViwActivityRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViwActivityRecordsToolStripMenuItem.Click
        Try
            Dim openActs As New UseAct
            myGuid = USE_IDTextBox.Text
            openActs.ShowDialog()
            openActs.ShowInTaskbar = False
            openActs.BtnBeginEdit.Focus()

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Choosing "Yes" raises NumericUpDown2 to at least 1 and leaves larger values alone. For
    ''' example, 0 becomes 1 and 3 stays 3; other choices change nothing.
    ''' </summary>
    Private Sub USE_ArrestsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_ArrestsComboBox.SelectedIndexChanged
        Try
            If USE_ArrestsComboBox.Text = "Yes" And NumericUpDown2.Value < 1 Then
                NumericUpDown2.Value = 1
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Leaving the count switches to TabPage5 and puts focus in the comp time box, so tabbing
    ''' carries on across tab pages.
    ''' </summary>
    Private Sub NumericUpDown2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.Leave
        Try
            TabControl1.SelectedTab = TabPage5
            USE_CompTimeTextBox.Select()
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Leaving the second weather box moves the view to TabPage7 for the next fields.
    ''' </summary>
    Private Sub USE_Weather2TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_Weather2TextBox.Leave
        Try
            TabControl1.SelectedTab = TabPage7

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Fills the city list with this handler's distinct non-null past values. The reader is closed
    ''' before the connection. K9Connection is disposed in Finally on every path, including
    ''' success.
    ''' </summary>
    Private Sub FillLocationList()

        Dim OleDbCommand1 As New OleDbCommand()
        Dim OleDbDataReader1 As OleDbDataReader

        Try
            ' Clearing first keeps repeated calls from adding the same cities again.
            cboCity.Items.Clear()
            connectToDB()
            OleDbCommand1.Connection = K9Connection
            ' The handler parameter limits suggestions to rows entered under the current
            ' AgyInfo(3). DISTINCT and ORDER BY give one sorted entry per city.
            OleDbCommand1.CommandText = "Select DISTINCT USE_LocCity FROM USEMain WHERE (((USE_LocCity) Is Not Null))AND USE_Handler = ? ORDER BY USE_LocCity; "
            OleDbCommand1.Parameters.AddWithValue("@USE_Handler", If(AgyInfo(3), ""))

            OleDbDataReader1 = OleDbCommand1.ExecuteReader()

            Do While OleDbDataReader1.Read()
                cboCity.Items.Add(OleDbDataReader1.Item("USE_LocCity"))

            Loop

            OleDbDataReader1.Close()
            K9Connection.Close()

            ' On the normal path the reader is already closed by this point, so the IsClosed check
            ' skips the second Close.
            If OleDbCommand1 IsNot Nothing Then
                OleDbCommand1.Dispose()
            End If
            If OleDbDataReader1 IsNot Nothing Then
                If Not OleDbDataReader1.IsClosed Then
                    OleDbDataReader1.Close()
                End If
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If


        End Try

    End Sub
    ''' <summary>
    ''' Follows the same pattern as FillLocationList, but for the requesting officer column. It
    ''' clears the combo, reads this handler's distinct non-null values in sorted order, and closes
    ''' and disposes K9Connection in Finally.
    ''' </summary>
    Private Sub FillReqOfficerList()

        Dim OleDbCommand1 As New OleDbCommand()
        Dim OleDbDataReader1 As OleDbDataReader

        Try
            cboReqOfficer.Items.Clear()
            connectToDB()
            OleDbCommand1.Connection = K9Connection
            OleDbCommand1.CommandText = "Select DISTINCT USE_ReqOfficer FROM USEMain WHERE (((USE_ReqOfficer) Is Not Null))AND USE_Handler = ? ORDER BY USE_ReqOfficer; "
            ' A Nothing value in AgyInfo(3) is sent as an empty string.
            OleDbCommand1.Parameters.AddWithValue("@USE_Handler", If(AgyInfo(3), ""))

            OleDbDataReader1 = OleDbCommand1.ExecuteReader()

            Do While OleDbDataReader1.Read()
                cboReqOfficer.Items.Add(OleDbDataReader1.Item("USE_ReqOfficer"))

            Loop

            OleDbDataReader1.Close()
            K9Connection.Close()

            If OleDbCommand1 IsNot Nothing Then
                OleDbCommand1.Dispose()
            End If
            If OleDbDataReader1 IsNot Nothing Then
                If Not OleDbDataReader1.IsClosed Then
                    OleDbDataReader1.Close()
                End If
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Finally runs on both success and error, so the connection is closed and disposed
            ' even when ExecuteReader throws.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If


        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the requested-for column; it feeds cboReqFor with this handler's distinct
    ''' past values.
    ''' </summary>
    Private Sub FillReqForList()

        Dim OleDbCommand1 As New OleDbCommand()
        Dim OleDbDataReader1 As OleDbDataReader

        Try
            cboReqFor.Items.Clear()
            connectToDB()
            OleDbCommand1.Connection = K9Connection
            OleDbCommand1.CommandText = "Select DISTINCT USE_ReqFor FROM USEMain WHERE (((USE_ReqFor) Is Not Null))AND USE_Handler = ? ORDER BY USE_ReqFor; "
            OleDbCommand1.Parameters.AddWithValue("@USE_Handler", If(AgyInfo(3), ""))

            OleDbDataReader1 = OleDbCommand1.ExecuteReader()

            Do While OleDbDataReader1.Read()
                cboReqFor.Items.Add(OleDbDataReader1.Item("USE_ReqFor"))

            Loop

            OleDbDataReader1.Close()
            K9Connection.Close()

            If OleDbCommand1 IsNot Nothing Then
                OleDbCommand1.Dispose()
            End If
            If OleDbDataReader1 IsNot Nothing Then
                If Not OleDbDataReader1.IsClosed Then
                    OleDbDataReader1.Close()
                End If
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If


        End Try

    End Sub

    ''' <summary>
    ''' Same pattern for the requesting agency column; it feeds cboReqAgency with this handler's
    ''' distinct past values.
    ''' </summary>
    Private Sub FillReqAgencyList()

        Dim OleDbCommand1 As New OleDbCommand()
        Dim OleDbDataReader1 As OleDbDataReader

        Try
            cboReqAgency.Items.Clear()
            connectToDB()
            OleDbCommand1.Connection = K9Connection
            OleDbCommand1.CommandText = "Select DISTINCT USE_ReqAgy FROM USEMain WHERE (((USE_ReqAgy) Is Not Null))AND USE_Handler = ? ORDER BY USE_ReqAgy; "
            OleDbCommand1.Parameters.AddWithValue("@USE_Handler", If(AgyInfo(3), ""))

            OleDbDataReader1 = OleDbCommand1.ExecuteReader()

            Do While OleDbDataReader1.Read()
                cboReqAgency.Items.Add(OleDbDataReader1.Item("USE_ReqAgy"))

            Loop

            OleDbDataReader1.Close()
            K9Connection.Close()

            If OleDbCommand1 IsNot Nothing Then
                OleDbCommand1.Dispose()
            End If
            If OleDbDataReader1 IsNot Nothing Then
                If Not OleDbDataReader1.IsClosed Then
                    OleDbDataReader1.Close()
                End If
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If


        End Try

    End Sub



    ''' <summary>
    ''' Leaving the requested-for box switches to TabPage2 and selects the add-activity button,
    ''' which continues the tab order on the next page.
    ''' </summary>
    Private Sub cboReqFor_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReqFor.Leave
        Try
            TabControl1.SelectedTab = TabPage2
            btnAddAct.Select()
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the depart and arrive boxes as the usage date followed by a short time. It then
    ''' sets the clear time to the arrival plus the total-time value in hours: for example, an
    ''' arrival of 1:30 PM with a total of 2.5 gives 4:00PM on the same day.
    ''' </summary>
    Private Sub DateRepair()

        Try
            USE_DepartTimeTextBox.Text = USE_DateTextBox.Text & " " & Format(USE_DepartTimeTextBox.Text, "Short time")
            USE_ArriveTimeTextBox.Text = USE_DateTextBox.Text & " " & Format(USE_ArriveTimeTextBox.Text, "Short time")
            ' Assigning the text to a Date converts it under the current culture. Text that does
            ' not parse throws, and the catch reports it.
            Dim arText As Date = USE_ArriveTimeTextBox.Text
            ' The format puts no space before AM or PM.
            USE_ClearTimeTextBox.Text = Format(arText.AddHours(USE_TotTimeTextBox.Text), "M/dd/yyyy h:mmtt")
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Sets currForm to "usage" and myGuid to this record's ID before the modal viewer opens. These
    ''' are the same Pic_Process and Pic_Misc values that countItems filters on.
    ''' </summary>
    Private Sub btnPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPictures.Click
        Try
            currForm = "usage"
            myGuid = USE_IDTextBox.Text
            Dim ImgView As New ImageViewer
            ImgView.ShowDialog()
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Counts the PicInfo rows tagged 'usage' whose Pic_Misc equals this record's ID and shows the
    ''' number on the files button. For example, three rows give "Files (3)".
    ''' </summary>
    Private Sub countItems()

        Try
            connectToDB()
            Dim countCMD As New OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'usage' AND Pic_Misc = ?", K9Connection)
            countCMD.Parameters.AddWithValue("@Pic_Misc", USE_IDTextBox.Text)
            Dim thecount As Object = countCMD.ExecuteScalar()
            K9Connection.Close()
            btnPictures.Text = "Files (" & thecount & ")"
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' Calls updateTime; any exception it throws is reported by this handler's catch.
    ''' </summary>
    Private Sub lnkUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUpdate.LinkClicked
        Try
            updateTime()
        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the date box with text that is not a date shows a prompt and reopens the date panel
    ''' through btnUseDate. An empty box is accepted without a prompt.
    ''' </summary>
    Private Sub USE_DateTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_DateTextBox.Leave

        Try
            If USE_DateTextBox.Text <> "" And Not IsDate(USE_DateTextBox.Text) Then
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                btnUseDate.PerformClick()
            End If

        Catch exc As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & exc.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
End Class
