' Implements the daily log form's menu filters, its reminder and note links, the attachment count,
' checks on the date fields, and an export of the listed log rows to an Oracle database. Each
' filter handler sets the shared FilterType string and rearranges the cboLogSelect and cboDate
' combos. Some then store the chosen user and selection in AgyInfo(20) and AgyInfo(21) and call a
' loading routine; the date filters instead rely on the date box's text change. When AgyInfo(4) is
' "1", the user cannot pick other users or run the all-user filters. The export walks the grid
' with the binding navigator and, for each row, replaces the Oracle Log row and copies its Cite
' rows inside one Oracle transaction.
Imports System.Data.OleDb

Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts the all-users filter by entered date. It hides the user combo and puts today's date
    ''' in cboDate, and that date is what loads the list.
    ''' </summary>
    Private Sub subAllByEnteredDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subAllByEnteredDate.Click
        Try
            ' A user whose AgyInfo(4) is "1" only gets the permission message, and FilterType and
            ' the combos stay as they were.
            If AgyInfo(4) <> "1" Then
                FilterType = "ByEnteredDateAll"
                cboLogSelect.Enabled = False
                cboLogSelect.Visible = False
                cboDate.Visible = True
                cboDate.Enabled = True
                cboDate.Items.Clear()
                ' VB's conversion of a Date to text leaves out a midnight time, so only today's
                ' date shows in the box. The box is emptied first: text already showing today's
                ' date raises no TextChanged, and the new filter would not load.
                cboDate.Text = ""
                cboDate.Text = Date.Now.Date
            Else
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the entered-date filter but with FilterType "ByEnteredAfterAll". It hides
    ''' cboLogSelect without changing its Enabled state.
    ''' </summary>
    Private Sub ShowAllRecordsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllRecordsToolStripMenuItem1.Click
        Try
            If AgyInfo(4) <> "1" Then
                FilterType = "ByEnteredAfterAll"
                cboLogSelect.Visible = False
                cboDate.Visible = True
                cboDate.Enabled = True
                cboDate.Items.Clear()
                ' The same empty-then-date reset as in the entered-date handler, so choosing this
                ' filter again on the same day still reloads.
                cboDate.Text = ""
                cboDate.Text = Date.Now.Date
            Else
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by entered date for a single user. This one has no permission gate; a user whose
    ''' AgyInfo(4) is "1" can run it but cannot change the user.
    ''' </summary>
    Private Sub BySelectedHandlerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySelectedHandlerToolStripMenuItem.Click
        Try
            FilterType = "ByEnteredAfterAllUser"
            cboLogSelect.Visible = True
            cboLogSelect.Items.Clear()
            ' The user text is set before the list is filled, so the current user shows as the
            ' default choice.
            cboLogSelect.Text = AgyInfo(3)
            cboDate.Visible = True
            cboDate.Enabled = True
            cboDate.Items.Clear()
            cboDate.Text = ""
            cboDate.Text = Date.Now.Date
            fillLogOfficerList()
            ' With AgyInfo(4) = "1" the user combo is locked, so such a user always sees their own
            ' entries.
            If AgyInfo(4) = "1" Then
                cboLogSelect.Enabled = False
            Else
                cboLogSelect.Enabled = True
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills cboDate, not cboLogSelect, with "All Users" followed by each distinct non-null
    ''' Log_User in name order. The type and reference filters use cboDate as their user picker.
    ''' </summary>
    Private Sub fillOfficerToOtherCombo()
        Try
            cboDate.Items.Clear()
            cboDate.Items.Add("All Users")
            ConnectToLogDB()
            Dim OleDbCommand3 As New OleDbCommand
            Dim DataReader3 As OleDbDataReader = Nothing
            'populate the officer combo
            OleDbCommand3.Connection = LogConnection
            OleDbCommand3.CommandText = "Select DISTINCT Log_User FROM Log WHERE (((Log_User) Is Not Null))ORDER BY Log_User; "
            ' The inner Finally closes the reader and LogConnection even when the query throws.
            ' The outer Catch then shows the error.
            Try
                DataReader3 = OleDbCommand3.ExecuteReader()
                Do While DataReader3.Read
                    cboDate.Items.Add(DataReader3.Item("Log_User"))
                Loop
            Finally
                If Not DataReader3 Is Nothing Then DataReader3.Close()
                LogConnection.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Loads the log entries for the current user (AgyInfo(3)) through FillByReminderNotes with
    ''' "Reminder" as the second argument.
    ''' </summary>
    Private Sub lnkRemind_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRemind.LinkClicked
        Try
            Me.LogTableAdapter.FillByReminderNotes(Me.DsDailyLog.Log, AgyInfo(3), "Reminder")
            ' The status text is built from whatever the two combos hold at that moment, not from
            ' the reminder filter.
            K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & cboDate.Text & " of type " & cboLogSelect.Text
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkNotes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNotes.LinkClicked
        Try
            ' The same call as the reminder link, but with "***Note*" as the second argument.
            LogTableAdapter.FillByReminderNotes(DsDailyLog.Log, AgyInfo(3), "***Note*")
            K9Main.lblStatus.Text = "Displaying all Daily Log entries for " & cboDate.Text & " of type " & cboLogSelect.Text
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only reveals the Oracle export menu item when the ShowOracleFunc setting is True. This
    ''' handler never hides it again.
    ''' </summary>
    Private Sub btnSynchHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSynchHome.Click
        Try
            If My.Settings.ShowOracleFunc = True Then
                ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = True
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs exportBackup before any Oracle work. exportMessage must be set before exportOracle,
    ''' because it becomes the caption of the confirmation dialog.
    ''' </summary>
    Private Sub ExportAndOverwriteAllToOracleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAndOverwriteAllToOracleToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export and Overwrite Log Records **"
            exportOracle("all")
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Copies every row in LogBindingSource to Oracle. Only exptype "all" does any work; any other
    ''' value just steps through the rows. For each Log_ID, the Oracle Log row is deleted if
    ''' present, the local Log row is inserted, and each local Cite row for that ID is inserted, all
    ''' before one commit.
    ''' </summary>
    Private Sub exportOracle(ByVal exptype As String)
        Dim ItemCounter As Integer
        Dim OleDbCommand5 As New OleDbCommand
        Dim OleDbCommand6 As New OleDbCommand
        Dim OleDbCommand7 As New OleDbCommand
        Dim DataReader5 As OleDbDataReader
        Dim DataReader7 As OleDbDataReader
        Dim OraCommandSel3 As New Oracle.DataAccess.Client.OracleCommand
        Dim OraCommandDel As New Oracle.DataAccess.Client.OracleCommand
        Dim OraCommandIns As New Oracle.DataAccess.Client.OracleCommand
        Dim OraDataReader3 As Oracle.DataAccess.Client.OracleDataReader
        Dim OraTrans As Oracle.DataAccess.Client.OracleTransaction = Nothing
        Dim myResult2 As DialogResult
        Dim I As Integer
        Dim ExpItem As String
        ItemCounter = 0
        Try
            ' All three Oracle settings must be non-empty; otherwise only the settings message is
            ' shown.
            If My.Settings.OrDsource <> "" And My.Settings.OrPass <> "" And My.Settings.OrUserId <> "" Then

                myResult2 = MessageBox.Show("You have chosen to export" & " " & "(" & LogBindingSource.Count & ")" & " " & "records to" & " " & AgyInfo(14) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If myResult2 = Windows.Forms.DialogResult.OK Then
                    Windows.Forms.Cursor.Current = Cursors.WaitCursor
                    ' Moves to the first row so that the loop can read the ID from the grid's
                    ' current row. The loop runs Count times, and MoveNext at the end of each pass
                    ' advances the row. With 3 rows, passes 0, 1 and 2 read positions 0, 1 and 2.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    For I = 0 To LogBindingSource.Count - 1
                        ' The Log_ID comes from the DataGridViewTextBoxColumn1 cell of the current
                        ' row.
                        ExpItem = LogDataGridView.CurrentRow.Cells.Item("DataGridViewTextBoxColumn1").Value
                        ' ConnectToOracle is called on every pass, before the existence check for
                        ' this ID.
                        ConnectToOracle()
                        OraCommandSel3.Connection = OracleConnection1
                        OraCommandSel3.CommandText = "Select * FROM Log WHERE Log_ID = :Log_ID "
                        OraCommandSel3.Parameters.Clear()
                        OraCommandSel3.Parameters.Add("Log_ID", ExpItem)
                        OraDataReader3 = OraCommandSel3.ExecuteReader


                        Select Case exptype
                            Case "all"
                                ' A transaction is begun for every item, whether or not the Oracle
                                ' row exists.
                                OraTrans = OracleConnection1.BeginTransaction()
                                If OraDataReader3.HasRows = True Then
                                    ' Position is zero-based, so the first row is reported as Item
                                    ' # 0. DoEvents lets the status label repaint during the long
                                    ' loop.
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & LogBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    OraCommandDel.Connection = OracleConnection1
                                    OraCommandDel.CommandText = "DELETE FROM Log WHERE Log_ID = :Log_ID "
                                    OraCommandDel.Parameters.Clear()
                                    OraCommandDel.Parameters.Add("Log_ID", ExpItem)
                                    OraCommandDel.ExecuteNonQuery()
                                End If
                                ' The existence reader is closed before OraCommandSel3 is reused
                                ' for the inserts.
                                OraDataReader3.Close()


                                K9Main.lblStatus.Text = "Exporting Item # " & LogBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()

                                ' The local Access-side connection is opened to read the row being
                                ' exported.
                                ConnectToLogDB()

                                OleDbCommand6.Connection = LogConnection
                                ' OleDb binds "?" placeholders by position, so the "@Log_ID" name
                                ' is only a label; the order of Add calls is what matters.
                                OleDbCommand6.CommandText = "Select * FROM Log WHERE Log_ID = ? "
                                OleDbCommand6.Parameters.Clear()
                                OleDbCommand6.Parameters.AddWithValue("@Log_ID", ExpItem)
                                DataReader5 = OleDbCommand6.ExecuteReader

                                If DataReader5.HasRows = True Then
                                    Do While DataReader5.Read()
                                        Dim parent = DataReader5
                                        With parent
                                            OraCommandSel3.Connection = OracleConnection1
                                            ' Start, End and Stamp are sent as text and parsed by
                                            ' to_date with the mask 'MM-DD-YYYY:hh:mi:ssam', so
                                            ' the text form of those local values has to fit that
                                            ' mask.
                                            OraCommandSel3.CommandText = _
                                            "INSERT INTO Log (Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry, Log_Stamp," & _
                                            "Log_Location, Log_Reference, Log_TngNum, Log_UseNum, Log_VetNum)" & _
                                            "VALUES (:Log_ID, to_date(:Log_Start, 'MM-DD-YYYY:hh:mi:ssam'), to_date(:Log_End" _
                                            & ", 'MM-DD-YYYY:hh:mi:ssam')," & _
                                            " :Log_User, :Log_EntryType, :Log_Entry, to_date(:Log_Stamp, 'MM-DD-YYYY:hh:mi:ssam')," & _
                                            " :Log_Location, :Log_Reference, :Log_TngNum, :Log_UseNum, :Log_VetNum) "
                                            OraCommandSel3.Parameters.Clear()
                                            ' The names in this array match the :placeholders in
                                            ' the INSERT text. Each value is joined to "" so that
                                            ' it is sent as a string.
                                            For Each fieldName As String In New String() {"Log_ID", "Log_Start", "Log_End", "Log_User", "Log_EntryType", "Log_Entry", "Log_Stamp", _
                                                                                          "Log_Location", "Log_Reference", "Log_TngNum", "Log_UseNum", "Log_VetNum"}
                                                OraCommandSel3.Parameters.Add(fieldName, "" & .Item(fieldName))
                                            Next
                                            OraCommandSel3.ExecuteNonQuery()
                                        End With
                                    Loop
                                End If
                                DataReader5.Close()

                                '**********A counter for records that were exported to the home server
                                ItemCounter = ItemCounter + 1


                                OleDbCommand6.Connection = LogConnection
                                ' Copies the citation rows linked to the same Log_ID. No Oracle
                                ' Cite rows are deleted first.
                                OleDbCommand6.CommandText = "Select * FROM Cite WHERE Log_ID = ?; "
                                OleDbCommand6.Parameters.Clear()
                                OleDbCommand6.Parameters.AddWithValue("@Log_ID", ExpItem)
                                DataReader7 = OleDbCommand6.ExecuteReader

                                If DataReader7.HasRows = True Then
                                    Do While DataReader7.Read()
                                        Dim parent = DataReader7
                                        With parent
                                            OraCommandSel3.Connection = OracleConnection1
                                            OraCommandSel3.CommandText = "INSERT INTO Cite (Cite_ID, Log_ID, Cite_Number, Cite_Charge, Cite_Type, Cite_Name, Cite_IdentNum, Cite_Date)" & _
                                            "VALUES (:Cite_ID, :Log_ID, :Cite_Number," & _
                                            " :Cite_Charge, :Cite_Type, :Cite_Name," & _
                                            " :Cite_IdentNum, to_date(:Cite_Date, 'MM-DD-YYYY:hh:mi:ssam')) "
                                            OraCommandSel3.Parameters.Clear()
                                            For Each fieldName As String In New String() {"Cite_ID", "Log_ID", "Cite_Number", "Cite_Charge", "Cite_Type", "Cite_Name", "Cite_IdentNum", "Cite_Date"}
                                                OraCommandSel3.Parameters.Add(fieldName, "" & .Item(fieldName))
                                            Next
                                            OraCommandSel3.ExecuteNonQuery()
                                        End With
                                    Loop
                                End If
                                DataReader7.Close()
                                ' The commit comes after both the Log and Cite inserts. Setting
                                ' OraTrans to Nothing keeps the Finally block from rolling back
                                ' work that is already committed.
                                OraTrans.Commit()
                                OraTrans = Nothing

                        End Select
                        BindingNavigatorMoveNextItem.PerformClick()
                    Next
                    ' The summary uses ItemCounter. Afterwards the grid goes back to the first row
                    ' and the counter is reset.
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & ItemCounter & ") Records exported to" & " " & AgyInfo(14), "Exportation Complete!")
                    BindingNavigatorMoveFirstItem.PerformClick()
                    ItemCounter = 0
                    exptype = Nothing
                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                ' Restores the normal cursor after either the completed export or the cancel
                ' message.
                Windows.Forms.Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the Oracle UserId, Password and datasource. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Disposes every command created at the top, including ones this method never runs.
            If Not OleDbCommand5 Is Nothing Then OleDbCommand5.Dispose()
            If Not OleDbCommand6 Is Nothing Then OleDbCommand6.Dispose()
            If Not OleDbCommand7 Is Nothing Then OleDbCommand7.Dispose()
            If Not OraCommandSel3 Is Nothing Then OraCommandSel3.Dispose()
            If Not OraCommandDel Is Nothing Then OraCommandDel.Dispose()
            If Not OraCommandIns Is Nothing Then OraCommandIns.Dispose()
            ' A non-Nothing OraTrans here means an item's transaction began but its commit did not
            ' run, so that item's changes are rolled back.
            If Not OraTrans Is Nothing Then OraTrans.Rollback()
            ' OracleConnection1 and LogConnection are form-level fields, and both are closed and
            ' disposed here.
            If Not OracleConnection1 Is Nothing Then
                If OracleConnection1.State = ConnectionState.Open Then
                    OracleConnection1.Close()
                End If
                OracleConnection1.Dispose()
            End If
            If Not LogConnection Is Nothing Then
                If LogConnection.State = ConnectionState.Open Then
                    LogConnection.Close()
                End If
                LogConnection.Dispose()
            End If
            ExpItem = Nothing
            ItemCounter = 0
        End Try
    End Sub
    ''' <summary>
    ''' Shows all entries for one user. The user list is filled, the combo is set to the current
    ''' user (locked when AgyInfo(4) is "1"), and ByOfficer is called.
    ''' </summary>
    Private Sub ShowAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAllToolStripMenuItem.Click
        Try
            cboLogSelect.Items.Clear()
            cboLogSelect.Visible = True
            cboDate.Visible = False
            FilterType = "ByOfficer"
            fillLogOfficerList()
            If AgyInfo(4) = "1" Then
                cboLogSelect.Enabled = False
            Else
                cboLogSelect.Enabled = True
            End If
            cboLogSelect.Text = AgyInfo(3)
            ' AgyInfo(20) holds the selected user and AgyInfo(21) the secondary selection, which
            ' is empty for this filter.
            AgyInfo(20) = AgyInfo(3)
            AgyInfo(21) = ""
            ByOfficer()
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The same setup as the show-all filter, but with FilterType "ByOfficerToday", and it loads
    ''' through ByOfficerToday.
    ''' </summary>
    Private Sub TodaysRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodaysRecordsToolStripMenuItem.Click
        Try
            cboLogSelect.Visible = True
            cboDate.Visible = False
            cboLogSelect.Items.Clear()
            FilterType = "ByOfficerToday"
            fillLogOfficerList()
            If AgyInfo(4) = "1" Then
                cboLogSelect.Enabled = False
            Else
                cboLogSelect.Enabled = True
            End If
            cboLogSelect.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
            AgyInfo(21) = ""
            ByOfficerToday()
        Catch ex As System.Exception
            MessageBox.Show("ODL 2008 has encountered an error!- " & " " & ex.Message, "ODL 2008", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' For the type filter the two combos swap roles: cboLogSelect lists log types and cboDate
    ''' lists users, starting with the current user.
    ''' </summary>
    Private Sub BySelectedTypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySelectedTypeToolStripMenuItem.Click
        Try
            cboLogSelect.Visible = True
            cboLogSelect.Enabled = True
            cboLogSelect.Items.Clear()
            cboDate.Visible = True
            cboDate.Enabled = True
            cboDate.Items.Clear()
            FilterType = "ByUserType"
            cboDate.Text = AgyInfo(3)
            cboLogSelect.Text = "Select a Log Type "
            fillTypeSelect()
            fillOfficerToOtherCombo()
            AgyInfo(20) = AgyInfo(3)
            ' AgyInfo(21) takes the type combo's text after both lists are filled, before
            ' byUserSelType runs.
            AgyInfo(21) = cboLogSelect.Text
            ' Here it is cboDate, the user picker, that is locked when AgyInfo(4) is "1".
            If AgyInfo(4) = "1" Then
                cboDate.Enabled = False
            Else
                cboDate.Enabled = True
            End If
            byUserSelType()
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works like the type filter, with references in cboLogSelect and users in cboDate, and loads
    ''' through userByReference.
    ''' </summary>
    Private Sub BySelectedReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BySelectedReferenceToolStripMenuItem.Click
        Try
            cboLogSelect.Visible = True
            cboLogSelect.Enabled = True
            cboDate.Visible = True
            cboDate.Enabled = True
            cboDate.Items.Clear()
            cboDate.Text = AgyInfo(3)
            cboLogSelect.Items.Clear()
            cboLogSelect.Text = "Select a Reference"
            FilterType = "ByUserRef"
            fillRefList()
            fillOfficerToOtherCombo()
            AgyInfo(20) = AgyInfo(3)
            AgyInfo(21) = cboLogSelect.Text
            If AgyInfo(4) = "1" Then
                cboDate.Enabled = False
            Else
                cboDate.Enabled = True
            End If
            userByReference()
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' currForm and myGuid are set to "Log" and the current Log_ID before ImageViewer is created
    ''' and shown modally. Nothing is passed to the viewer directly.
    ''' </summary>
    Private Sub btnPhotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhotos.Click
        Try
            currForm = "Log"
            myGuid = Log_IDTextBox.Text
            Dim frm7 As New ImageViewer
            frm7.ShowDialog()
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the number of PicInfo rows whose Pic_Process is 'Log' and whose Pic_Misc equals the
    ''' current Log_ID into the button caption. For example, 3 matches gives "Files (3)". With an
    ''' empty ID the caption is left as it is.
    ''' </summary>
    Private Sub countItems()
        Try
            If Log_IDTextBox.Text <> "" Then
                Dim NumOfItems As Integer
                ConnectToDB()
                Dim OleDbCommand3 As New OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'Log' AND Pic_Misc = ?", K9Connection)
                OleDbCommand3.Parameters.AddWithValue("@Pic_Misc", Log_IDTextBox.Text)
                Try
                    ' The COUNT(*) scalar is converted to Integer by assignment. The Finally
                    ' closes K9Connection even if the query fails.
                    NumOfItems = OleDbCommand3.ExecuteScalar
                Finally
                    K9Connection.Close()
                End Try
                btnPhotos.Text = "Files (" & NumOfItems & ")"
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Non-empty text that IsDate rejects shows the message and then clicks the start-time calendar
    ''' button. Empty text passes without a message.
    ''' </summary>
    Private Sub Log_StartTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Log_StartTextBox.Leave
        Try
            If Log_StartTextBox.Text <> "" And Not IsDate(Log_StartTextBox.Text) Then
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                btnUdateCal.PerformClick()
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The same check as the start field, but it opens the end-time picker through btnEndTime.
    ''' </summary>
    Private Sub Log_EndTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Log_EndTextBox.Leave
        Try
            If Log_EndTextBox.Text <> "" And Not IsDate(Log_EndTextBox.Text) Then
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                btnEndTime.PerformClick()
            End If
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
