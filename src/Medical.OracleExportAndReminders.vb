' Handles the Medical form's appointment reminders, its export of treatment records to an Oracle
' database, date checks on leaving two text boxes, and the launching of lookup and photo dialogs.
' A reminder flows from an InputBox, gains a timestamp and a fresh GUID, and becomes one row in
' the Log table over LogConnection. The export walks every row of VettreatmentBindingSource by
' clicking the navigator buttons and reading the grid's current row. Any record ID shorter than 20
' characters is replaced by a GUID, both locally and in the bound DataRow, before the matching
' Oracle row is looked up. In "all" mode the Oracle row is deleted and re-inserted from the local
' copy. The menu handlers must set exportMessage before calling exportOracle, because it is the
' caption of exportOracle's confirmation dialog.
Imports System.Data.OleDb
Imports Oracle.DataAccess.Client

Partial Public Class Medical
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one reminder row into the Log table, holding the user's notes, the next-visit date,
    ''' the user, the vet location and the record ID. The confirmation appears only after
    ''' ExecuteNonQuery succeeds, and any exception ends in an error box with the connection closed
    ''' in Finally.
    ''' </summary>
    Private Sub SendToDailyLog()
        Dim UserInputString As String
        Dim dbCom2 As New System.Data.OleDb.OleDbCommand
        ' CStr(Date.Now) formats the time in the current culture, so the suffix text varies with
        ' the machine's regional settings.
        Dim TimeStamp As String = " -Reminder set on " + CStr(Date.Now)
        Dim xcurrentRecord As String
        Dim xVetLocation As String = VetRecord_VetComboBox.Text
        Dim xInputString As String
        Try
            UserInputString = "Type any notes for the upcoming appointment."
            Dim Reminder = "Vet Appointment Information  "
            ' InputBox returns an empty string on Cancel, so a cancelled prompt still produces a
            ' log row whose entry is only the timestamp suffix.
            xInputString = InputBox(UserInputString, Reminder)

            xInputString = xInputString + TimeStamp
            'Create a Guid
            Dim myNewGuid As Guid = Guid.NewGuid()
            ' A new GUID string serves as Log_ID, which gives every reminder a distinct key
            ' without reading the table first.
            xcurrentRecord = myNewGuid.ToString

            'upDATE dAILY lOG
            Call ConnectToLogDB()
            dbCom2.Connection = LogConnection
            ' OleDb binds the ? markers by position and ignores the "@" names, so the seven
            ' AddWithValue calls must stay in marker order. Entry type and reference are literals,
            ' which is why nine columns need only seven parameters. For example, the fourth ? is
            ' Log_Entry and matches the fourth call, xInputString.
            dbCom2.CommandText = "INSERT INTO [;DATABASE=" & _
                My.Settings.LogPath & _
                ";PWD=YOUR_LOG_DB_PASSWORD].Log (Log_ID, Log_Start, Log_User, Log_EntryType, Log_Entry, Log_Stamp, Log_Location, Log_VetNum, Log_Reference) VALUES (?, ?, ?, " & _
                "'Reminder- Vet Appt.', ?, ?, ?, ?, " & _
                "'" & "VET APPT" & "'); "
            dbCom2.Parameters.AddWithValue("@Log_ID", xcurrentRecord)
            dbCom2.Parameters.AddWithValue("@Log_Start", CType(VetRecord_NextVisitTextBox.Text, String))
            ' Concatenating with "" turns a Nothing element into an empty string, so the parameter
            ' value is never Nothing.
            dbCom2.Parameters.AddWithValue("@Log_User", AgyInfo(3) & "")
            dbCom2.Parameters.AddWithValue("@Log_Entry", xInputString)
            dbCom2.Parameters.AddWithValue("@Log_Stamp", CType(Date.Now, String))
            dbCom2.Parameters.AddWithValue("@Log_Location", xVetLocation)
            dbCom2.Parameters.AddWithValue("@Log_VetNum", CType(VetRecord_IDTextBox.Text, String))
            dbCom2.ExecuteNonQuery()
            ' This closes the connection on success; Finally closes it again only if it is still
            ' open, which covers the error path.
            LogConnection.Close()
            MessageBox.Show("A reminder has been set.", "CYDERIA 2006")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dbCom2.Dispose()
            If Not LogConnection Is Nothing AndAlso LogConnection.State = ConnectionState.Open Then
                LogConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The handler catches again around SendToDailyLog, although that method already reports its
    ''' own exceptions.
    ''' </summary>
    Private Sub btnSetReminder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetReminder.Click
        Try
            Call SendToDailyLog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' In every mode this confirms with the user first, then visits each record from the first one
    ''' onward, normalising its ID and querying Oracle for it. Only exptype "all" deletes and
    ''' inserts remote rows and counts records. The grid's CurrentRow and the binding source
    ''' position must stay in step, because the loop reads the ID from the grid but moves with the
    ''' navigator.
    ''' </summary>
    Private Sub exportOracle(ByVal exptype As String)
        Dim VetID As String
        Dim guid As String
        Dim recNum As Integer
        Dim dbCom1 As New OleDb.OleDbCommand
        Dim dbCom2 As New OleDb.OleDbCommand
        Dim dbCom3 As New OleDb.OleDbCommand
        Dim oraCom1 As New OracleCommand
        Dim oraCom2 As New OracleCommand
        Dim oraCom3 As New OracleCommand
        Dim oraDr1 As OracleDataReader
        Dim dbDR1 As OleDbDataReader
        Dim xrecordNum As String
        ' recNum goes up once for each record handled by the "all" branch, whether or not a local
        ' row was found for that ID.
        recNum = 0
        Try

            ' All three Oracle settings must be non-empty. VB's And evaluates every operand, which
            ' does no harm with these string comparisons.
            If My.Settings.OrDsource <> "" And My.Settings.OrPass <> "" And My.Settings.OrUserId <> "" Then
                Dim ans As DialogResult = MessageBox.Show("You have chosen to export (" & _
                    Me.VettreatmentBindingSource.Count & ") records to " & AgyInfo(11) & _
                    ". This process may take a couple of minutes. Do you want to proceed?", exportMessage _
                    , MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

                If ans = DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor
                    '***START LOOP HERE****
                    K9Main.lblStatus.Text = "Checking and adjusting record ID's where necessary."
                    ' DoEvents lets the status label repaint while the long loop blocks the UI
                    ' thread.
                    Application.DoEvents()
                    Me.BindingNavigatorMoveFirstItem.PerformClick()
                    ' The upper bound is evaluated once, so the loop runs Count times, and i
                    ' serves only as a counter.
                    For i = 0 To Me.VettreatmentBindingSource.Count - 1
                        xrecordNum = CStr(VettreatmentDataGridView.CurrentRow.Cells("VetID").Value)
                        VetID = xrecordNum
                        ' A GUID string is 36 characters, so an ID under 20 characters is treated
                        ' as not yet globally unique. For example, "1042" becomes a new GUID here,
                        ' and VetID carries that GUID into the Oracle and local queries below.
                        If Len(xrecordNum) < 20 Then
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                            Application.DoEvents()
                            'upDATE vETtREATMENT
                            Call connectToDB()
                            dbCom1.Connection = K9Connection
                            guid = System.Guid.NewGuid().ToString
                            VetID = guid
                            dbCom1.Parameters.Clear()
                            ' The new ID is bound first and the old ID second, matching the SET
                            ' marker and then the WHERE marker.
                            dbCom1.CommandText = "UPDATE Vettreatment SET VetRecord_ID = ? WHERE VetRecord_ID = ?; "
                            dbCom1.Parameters.AddWithValue("@NewID", guid)
                            dbCom1.Parameters.AddWithValue("@OldID", xrecordNum & "")
                            dbCom1.ExecuteNonQuery()
                            K9Connection.Close()
                            ' The loaded row takes the new ID too, so later exports and saves use it.
                            Dim IDRow As DataRow = CType(VettreatmentBindingSource.Current, DataRowView).Row
                            ' The state is captured before the assignment, because writing the
                            ' column turns an Unchanged row into a Modified one.
                            Dim IDRowState As DataRowState = IDRow.RowState
                            IDRow("VetRecord_ID") = guid
                            ' The database already holds the new ID from the UPDATE above.
                            ' AcceptChanges therefore stops a later save from treating the ID
                            ' change as a pending edit, while Added rows stay Added so their
                            ' insert uses the GUID.
                            If IDRowState <> DataRowState.Added Then IDRow.AcceptChanges()
                            ' A row that had unsaved user edits before the ID change is marked
                            ' Modified again, so those edits are still saved.
                            If IDRowState = DataRowState.Modified Then IDRow.SetModified()
                        End If
                        Call connectToOracle()
                        oraCom1.Connection = OracleConnection1
                        oraCom1.Parameters.Clear()
                        oraCom1.CommandText = "Select * FROM vettreatment WHERE VetRecord_ID = :p1 "
                        ' ODP.NET binds by position by default, so the parameter order matters
                        ' more than the name "p1".
                        oraCom1.Parameters.Add("p1", VetID & "")
                        oraDr1 = oraCom1.ExecuteReader()
                        Select Case exptype
                            Case "all"
                                ' HasRows shows whether Oracle already holds this ID; deleting and
                                ' then inserting replaces the remote copy as a whole.
                                If oraDr1.HasRows Then
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    oraCom2.Connection = OracleConnection1
                                    oraCom2.Parameters.Clear()
                                    oraCom2.CommandText = "DELETE FROM vettreatment WHERE VetRecord_ID = :p1 "
                                    oraCom2.Parameters.Add("p1", VetID & "")
                                    oraCom2.ExecuteNonQuery()
                                End If
                                ' The reader is closed before oraCom1 is reset and reused for the
                                ' insert.
                                oraDr1.Close()
                                K9Main.lblStatus.Text = "Exporting Item # " & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()
                                Call connectToDB()
                                dbCom2.Connection = K9Connection
                                dbCom2.Parameters.Clear()
                                ' The local row is read again by the ID that may just have been
                                ' changed, so the GUID reaches Oracle.
                                dbCom2.CommandText = "Select * FROM vettreatment WHERE VetRecord_ID = ?; "
                                dbCom2.Parameters.AddWithValue("@VetRecord_ID", VetID & "")
                                dbDR1 = dbCom2.ExecuteReader()
                                If dbDR1.HasRows Then
                                    While dbDR1.Read()
                                        With dbDR1
                                            oraCom1.Connection = OracleConnection1
                                            oraCom1.Parameters.Clear()
                                            ' Oracle parses p3 and p10 with to_date using this
                                            ' mask, so the local date text must match it. An empty
                                            ' value, which Oracle treats as NULL, yields a NULL
                                            ' date.
                                            oraCom1.CommandText = "INSERT INTO vettreatment (VetRecord_ID, VetRecord_K9, VetRecord_Date, VetRecord_Type, VetRecord_Meds, VetRecord_Notes, VetRecord_Instr, VetRecord_ExpenseId, VetRecord_Handler, VetRecord_NextVisit, VetRecord_Vet)" & _
                                            "VALUES (:p1, " & _
                                    ":p2, to_date(" & _
                                                   ":p3, 'MM-DD-YYYY:hh:mi:ssam')," & " " & _
                                                   ":p4, " & _
                                                   ":p5, " & _
                                                   ":p6" & _
                                                   ", " & _
                                                  ":p7, " & _
                                                   ":p8, " & _
                                                          ":p9, to_date(" & _
                                                           ":p10, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                           ":p11) "
                                            ' Parameters p1 through p11 must be added in the order
                                            ' the markers appear, because binding is positional.
                                            ' Concatenating with "" sends null local columns as
                                            ' empty strings.
                                            oraCom1.Parameters.Add("p1", dbDR1.Item("VetRecord_ID") & "")
                                            oraCom1.Parameters.Add("p2", dbDR1.Item("VetRecord_K9") & "")
                                            oraCom1.Parameters.Add("p3", dbDR1.Item("VetRecord_Date") & "")
                                            oraCom1.Parameters.Add("p4", dbDR1.Item("VetRecord_Type") & "")
                                            oraCom1.Parameters.Add("p5", dbDR1.Item("VetRecord_Meds") & "")
                                            oraCom1.Parameters.Add("p6", dbDR1.Item("VetRecord_Notes") & "")
                                            oraCom1.Parameters.Add("p7", dbDR1.Item("VetRecord_Instr") & "")
                                            oraCom1.Parameters.Add("p8", dbDR1.Item("VetRecord_ExpenseId") & "")
                                            oraCom1.Parameters.Add("p9", dbDR1.Item("VetRecord_Handler") & "")
                                            oraCom1.Parameters.Add("p10", dbDR1.Item("VetRecord_NextVisit") & "")
                                            oraCom1.Parameters.Add("p11", dbDR1.Item("VetRecord_Vet") & "")
                                            oraCom1.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                dbDR1.Close()
                                recNum = recNum + 1
                                ' Both connections are closed after every record, and the connect
                                ' helpers are called again on the next pass.
                                K9Connection.Close()
                                OracleConnection1.Close()
                        End Select
                        ' Moving the navigator changes which row
                        ' VettreatmentDataGridView.CurrentRow points to for the next pass.
                        Me.BindingNavigatorMoveNextItem.PerformClick()
                    Next

                    '*****ENDLOOP HERE...
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & CStr(recNum) & ") Records exported to " & AgyInfo(11), "Exportation Complete!")
                    ' Returning to the first record leaves the form where the export started.
                    Me.BindingNavigatorMoveFirstItem.PerformClick()
                    recNum = 0
                    exptype = Nothing

                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Exit Sub still runs the Finally block, so the commands and connections are
                ' disposed on this path too.
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not dbCom1 Is Nothing Then
                dbCom1.Dispose()
            End If
            If Not dbCom2 Is Nothing Then
                dbCom2.Dispose()
            End If
            If Not dbCom3 Is Nothing Then
                dbCom3.Dispose()
            End If
            If Not oraCom1 Is Nothing Then
                oraCom1.Dispose()
            End If
            If Not oraCom2 Is Nothing Then
                oraCom2.Dispose()
            End If
            If Not oraCom3 Is Nothing Then
                oraCom3.Dispose()
            End If
            ' Both form-level connections are disposed here on every exit, including when the
            ' settings check failed and they were never opened in this call.
            If Not OracleConnection1 Is Nothing Then
                If OracleConnection1.State = ConnectionState.Open Then
                    OracleConnection1.Close()
                End If
                OracleConnection1.Dispose()
            End If
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
            xrecordNum = Nothing
            guid = Nothing
            VetID = Nothing
            recNum = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' exportBackup runs before any remote change, and the caption is set before exportOracle shows
    ''' it in its confirmation dialog.
    ''' </summary>
    Private Sub ExportAndOverwriteAllToOracleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportAndOverwriteAllToOracleToolStripMenuItem.Click
        Try
            Call exportBackup()
            exportMessage = "** Export and Overwrite Medical Records **"
            Call exportOracle("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ExportNewRecordsToOracleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToOracleToolStripMenuItem.Click
        Try
            Call exportBackup()
            exportMessage = "** Export New Medical Records **"
            ' In "new" mode the IDs are still normalised and the Oracle lookup still runs for each
            ' record, but no Oracle rows are deleted or inserted.
            Call exportOracle("new")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSynchHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSynchHome.Click
        Try
            ' This only reveals the overwrite-all menu item and never hides it again.
            If My.Settings.ShowOracleFunc = True Then
                Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VetRecord_DateTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VetRecord_DateTextBox.Leave
        Try
            ' An empty box is accepted. Invalid text sets noSelList, which the K9 field's Enter
            ' handler checks before opening its lookup, and then opens the date panel.
            If VetRecord_DateTextBox.Text <> "" And Not IsDate(VetRecord_DateTextBox.Text) Then
                noSelList = True
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                Call Me.btnUdateCal.PerformClick()
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VetRecord_NextVisitTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles VetRecord_NextVisitTextBox.Leave
        Try
            If VetRecord_NextVisitTextBox.Text <> "" And Not IsDate(VetRecord_NextVisitTextBox.Text) Then
                noSelList = True
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                ' This has the same effect as the date-box check, but here the panel is opened
                ' through Button1.
                Call Me.Button1.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VetRecord_K9TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VetRecord_K9TextBox.DoubleClick, VetRecord_K9TextBox.Enter
        ' opensList decides first whether this event may open the list at all; noSelList then
        ' blocks the lookup while a date correction is in progress.
        If Not opensList(sender, e) Then Exit Sub
        Try
            If noSelList = False Then
                Gpass = "VetRecord_K9"
                ' Gpass is set before the modal LookUp dialog opens, and the dialog is disposed
                ' once ShowDialog returns.
                Dim frmNewD As New LookUp
                frmNewD.ShowDialog()
                frmNewD.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPhotos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPhotos.Click
        Try
            ' currForm and myGuid are set before ShowDialog, so they already hold the form name
            ' and current record ID when ImageViewer is created and shown.
            currForm = "medical"
            myGuid = Me.VetRecord_IDTextBox.Text
            Dim frmImageViewer As New ImageViewer
            frmImageViewer.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
