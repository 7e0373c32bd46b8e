''' <summary>
''' Subjects (suspects, victims, witnesses) linked to a usage report, or all of them from the main
''' menu. While open it is reachable through the global frmSuspects, which Names fills.
''' </summary>
Public Class Suspects
    ''' <summary>
    ''' Saves with no validation or handler check; every change in the suspects table goes to
    ''' UpdateDB.
    ''' </summary>
    Private Sub SuspectsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuspectsBindingNavigatorSaveItem.Click
        Try
            ' Also runs with no rows left, so deleting the last subject is written too.
            UpdateDB()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the global so Names cannot write into this form after it has closed.
    ''' </summary>
    Private Sub Suspects_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            frmSuspects = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' frmSuspects is set first so a Names dialog opened later writes back into this instance. The
    ''' connection string is set here because fillMe, which first runs in Shown, reads through this
    ''' adapter.
    ''' </summary>
    Private Sub Suspects_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Names writes the chosen person through frmSuspects.
            frmSuspects = Me
            hideInfoBar()
            Me.SuspectsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(Me.SuspectsBindingSource)
            K9Main.lblStatus.Text = "Subject records"
            InitializeDataGridView(SuspectsDataGridView)
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' fillMe picks which subjects to load from InfoPass. Only a caller from a usage report
    ''' ("Usage") with no subjects is asked to add one, and the question defaults to No. fillMe
    ''' turns additions off for other callers.
    ''' </summary>
    Private Sub Suspects_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            fillMe()
            Me.WindowState = FormWindowState.Maximized
            AgyInfo(18) = "Suspects"
            frmK9Main.lstInfoBar.SelectedIndex = 16
            frmK9Main.lblInfbarForm.Text = "Usage Suspect Information"
            Select Case InfoPass
                Case "Usage"
                    If Me.SuspectsBindingSource.Count = 0 Then
                        Dim response As String
                        response = MessageBox.Show("There are currently no Subject records entered for the current Usage report. Would you like to create a new Subject record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                        If response = vbYes Then
                            ' Runs btnAddSuspect_Click, which goes on to open Names.
                            btnAddSuspect.PerformClick()
                        End If
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Starts a subject for the usage report whose ID is in myGuid, then hands over to Names to
    ''' fill in the person.
    ''' </summary>
    Private Sub btnAddSuspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSuspect.Click
        Try
            ' The new row is made current first, so the ID boxes write into it.
            addCurrentRow(Me.SuspectsBindingSource)
            ' The GUID keys the new subject. USE_ID links it to the usage report, and FillByUsage
            ' selects by that same myGuid, so the new row is shown again when a save reloads the
            ' table.
            Me.SUS_IDTextBox.Text = System.Guid.NewGuid.ToString
            Me.USE_IDTextBox.Text = myGuid
            Me.SUS_DateOfOccTextBox.Text = Format(Now, "Short Date")
            ' The person is picked or entered in NameBase and inserted from there.
            btnNameInsert.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' InfoPass is overwritten here, so after an add from a usage report it reads "Suspects"
    ''' instead of "Usage"; fillMe and btnExit treat both values alike. ShowDialog returns after
    ''' Names has written back.
    ''' </summary>
    Private Sub btnNameInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNameInsert.Click
        Try
            ' Names looks up the current subject's names and writes the accepted person back
            ' through frmSuspects.
            InfoPass = "Suspects"
            Dim msgFrm2 As New Names
            msgFrm2.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Asks first, and the question defaults to No. RemoveCurrent only marks the row, and the next
    ''' save writes it.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim response As DialogResult
            response = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If response = DialogResult.Yes Then
                ' Marked deleted in the DataSet; written on the next save.
                SuspectsBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' checkForBlank runs before the save so an untouched new subject can be dropped first. The
    ''' save then writes whatever remains, and the info bar is set back for whichever caller opened
    ''' the form.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            checkForBlank()
            Me.SuspectsBindingNavigatorSaveItem.PerformClick()
            ' Callers from a usage report return to the usage form, all others to the main menu.
            If InfoPass <> "Usage" And InfoPass <> "Suspects" Then
                K9Main.Panel1.Width = 200 'set menu panel width
                K9Main.lblStatus.Text = "Select a task from the menu... "
                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"
            Else
                AgyInfo(18) = "UseForm"
                frmK9Main.lstInfoBar.SelectedIndex = 1
                frmK9Main.lblInfbarForm.Text = "K-9 Usage Reports"
            End If
            ' Cleared so that an opening with no usage caller falls to fillMe's Case Else and
            ' shows all subjects.
            InfoPass = Nothing
            K9Main.MnuStripMain.Visible = True 'Re-enable menu strip
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Validate, writeBoundValues and EndEdit push edits from the boxes into the current DataRow so
    ''' GetChanges sees them. The changes are then sent in three passes, and errors are reported
    ''' here instead of being rethrown.
    ''' </summary>
    Private Sub UpdateDB()
        Me.Validate()
        writeBoundValues(Me.SuspectsBindingSource)
        Me.SuspectsBindingSource.EndEdit()
        ' GetChanges copies only the rows in one state, or returns Nothing when there are none.
        ' Example: a single new subject gives a one-row newRecords and Nothing for the other two.
        Dim deletedRecords As WELDEFENDataSet.suspectsDataTable = _
            CType(Me.WELDEFENDataSet.suspects.GetChanges(DataRowState.Deleted), WELDEFENDataSet.suspectsDataTable)
        Dim newRecords As WELDEFENDataSet.suspectsDataTable = _
            CType(Me.WELDEFENDataSet.suspects.GetChanges(DataRowState.Added), WELDEFENDataSet.suspectsDataTable)
        Dim modifiedRecords As WELDEFENDataSet.suspectsDataTable = _
            CType(Me.WELDEFENDataSet.suspects.GetChanges(DataRowState.Modified), WELDEFENDataSet.suspectsDataTable)
        Try
            ' Deletes are sent first, then inserts, then updates.
            If deletedRecords IsNot Nothing Then
                Me.SuspectsTableAdapter.Update(deletedRecords)
            End If
            If newRecords IsNot Nothing Then
                Me.SuspectsTableAdapter.Update(newRecords)
            End If
            If modifiedRecords IsNot Nothing Then
                Me.SuspectsTableAdapter.Update(modifiedRecords)
            End If
            ' Update marked only the copies as saved. AcceptChanges clears the pending states in
            ' the dataset before fillMe reloads. If an Update throws, both steps are skipped and
            ' the changes stay pending.
            Me.WELDEFENDataSet.AcceptChanges()
            fillMe()
        Catch concurrencyEx As System.Data.DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The copies are disposed on success and on failure alike.
            If deletedRecords IsNot Nothing Then deletedRecords.Dispose()
            If newRecords IsNot Nothing Then newRecords.Dispose()
            If modifiedRecords IsNot Nothing Then modifiedRecords.Dispose()
        End Try
    End Sub

    Private Sub checkForBlank()
        'An entered record with no last and no first name is offered for deletion.
        Dim response As DialogResult
        Try
            ' Only the current subject is checked. Example: an ID with an empty last and first
            ' name brings the question, which defaults to No; a filled name on either side means
            ' nothing happens. A confirmed removal is saved at once, so the save btnExit runs next
            ' finds nothing of this row.
            If Me.SuspectsBindingSource.Count >= 1 Then
                If SUS_IDTextBox.Text <> "" And SUS_LastTextBox.Text = "" And SUS_FirstTextBox.Text = "" Then
                    response = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If response = DialogResult.Yes Then
                        Me.SuspectsBindingSource.RemoveCurrent()
                        UpdateDB()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fillMe()
        'Fills the form in accordance with the global variable 'InfoPass'
        Try
            ' Usage callers (and Names lookups started here) see only the subjects of the usage
            ' in myGuid. Any other caller sees every subject, with additions off.
            Select Case InfoPass
                Case "Usage", "Suspects"
                    ' FillByUsage takes myGuid as its parameter, the same value
                    ' btnAddSuspect_Click writes into USE_ID.
                    Me.SuspectsTableAdapter.FillByUsage(Me.WELDEFENDataSet.suspects, myGuid)
                Case Else
                    Me.SuspectsTableAdapter.Fill(Me.WELDEFENDataSet.suspects)
                    ' Nothing in this form switches these buttons back on. This is why Shown
                    ' offers a new record only to usage callers.
                    Me.btnAddSuspect.Enabled = False
                    Me.btnAddSuspect.Text = "Additions Disabled"
                    Me.btnNameInsert.Enabled = False
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
