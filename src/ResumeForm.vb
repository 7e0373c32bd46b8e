''' <summary>
''' Resume entries of the K-9 team (resumeentries). While open it is reachable through the global
''' frmResume, which LookUp fills with the chosen handler or K-9.
''' </summary>
Public Class ResumeForm
    ''' <summary>
    ''' Zero allows a save and lets Close proceed. Any other value blocks both.
    ''' </summary>
    Private errLevel As Integer = 0

    ''' <summary>
    ''' Saves through UpdateDB after a handler check and, when rows exist, ValidateResume.
    ''' AgyInfo(3) is the Handler_Info and AgyInfo(4) the Acct_Level read at login, so the check
    ''' compares the logged-in handler with the current record's handler box. VB's Or evaluates all
    ''' three comparisons. btnExit runs this handler with PerformClick and then reads errLevel, so
    ''' the value left here decides whether the form closes.
    ''' </summary>
    Private Sub ResumeentriesBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResumeentriesBindingNavigatorSaveItem.Click
        Try
            ' Allowed for the record's own handler, a blank handler, or AgyInfo(4) "3".
            If AgyInfo(3) = Resume_HandlerTextBox.Text Or Resume_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                ' Reset before any check, so a failure from an earlier save does not block this
                ' one. With no rows ValidateResume is skipped, and this zero is what lets the save
                ' through.
                errLevel = 0
                ' With no current row the boxes hold nothing to check, so validation runs only
                ' while at least one record is showing.
                If ResumeentriesBindingSource.Count >= 1 Then
                    Call ValidateResume()
                End If
                ' Also runs with no rows left, so deleting the last entry is written too.
                If errLevel = 0 Then
                    Call UpdateDB()
                End If
            Else
                ' Refused: nothing is validated or written, the pending changes stay in the
                ' dataset, and errLevel keeps whatever value it already had.
                K9Main.lblStatus.Text = "Save action cancelled. User not authorized."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the global reference so nothing that writes through frmResume reaches this form after
    ''' it has closed.
    ''' </summary>
    Private Sub ResumeForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            frmResume = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Load only prepares the form; the rows are read later by fillMe in Shown. frmResume is set
    ''' first so LookUp, opened from the handler and K-9 boxes, can write back into this instance.
    ''' </summary>
    Private Sub ResumeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' LookUp writes the chosen handler or K-9 through frmResume.
            frmResume = Me
            hideInfoBar()
            ' Must run before fillMe, which is first called from Shown, so the adapter reads and
            ' writes the database named by K9ConnString.
            Me.ResumeentriesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(ResumeentriesBindingSource)
            K9Main.lblStatus.Text = "Displaying all Resume records."
            K9Main.lblStatus.ForeColor = Color.Blue
            ToolTip1.IsBalloon = True
            ' The tooltip takes the info bar colour and link colour stored in the user settings.
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the rows, marks this form as the one in front for the main window's info bar and, when
    ''' the table is empty, offers to start a record. The question defaults to No (Button2).
    ''' </summary>
    Private Sub ResumeForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Call fillMe()
            ' AgyInfo(18) names the form in front; btnExit sets it back to "Control", together
            ' with index 0 and "Main Menu".
            AgyInfo(18) = "Resume"
            frmK9Main.lstInfoBar.SelectedIndex = 10
            frmK9Main.lblInfbarForm.Text = "Resume Report"
            WindowState = FormWindowState.Maximized
            If ResumeentriesBindingSource.Count = 0 Then
                Dim getRec As String
                getRec = MessageBox.Show("There are currently no Resume records showing. Would you like to create a new Resume record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If getRec = vbYes Then
                    ' PerformClick runs btnAddResume_Click with its demo check; with zero rows
                    ' that check cannot stop it.
                    btnAddResume.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' AgyInfo(7) is the AGY_Registered value read at login. With it "NO", four rows showing still
    ''' lets a fifth be added, and five rows stop here. Any other AgyInfo(7) value sets no limit.
    ''' </summary>
    Private Sub btnAddResume_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddResume.Click
        Try
            ' When AgyInfo(7) is "NO", no more rows can be added once five are showing.
            If ResumeentriesBindingSource.Count >= 5 And AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The new row is made current first, so the boxes below write into it.
            addCurrentRow(ResumeentriesBindingSource)
            ' A fresh GUID string keys the record. A non-empty ID with a blank title and entry is
            ' what checkForBlank later treats as a record added and left unused.
            Resume_IDTextBox.Text = System.Guid.NewGuid().ToString()
            ' Today's date in the current culture's short date format, which IsDate in
            ' ValidateResume accepts.
            Resume_DateTextBox.Text = Format(Now, "Short Date")
            ' Handler and K-9 default to the logged-in user's Handler_Info and Handler_DefaultK9,
            ' so the handler check in save and delete passes for the user who created the record.
            Resume_HandlerTextBox.Text = AgyInfo(3)
            Resume_K9TextBox.Text = AgyInfo(5)
            ' Title is the field ValidateResume requires, so the cursor starts there.
            Resume_TitleTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same handler check as the save. A confirmed removal only marks the row in the
    ''' dataset, and the question defaults to No.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Try
            If AgyInfo(3) = Resume_HandlerTextBox.Text Or Resume_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If result = DialogResult.Yes Then
                    ' Marked deleted in the dataset; written on the next save.
                    ResumeentriesBindingSource.RemoveCurrent()
                    ' The removed record may have been the one that failed validation; the reset
                    ' lets btnExit close after its save.
                    errLevel = 0
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here. checkForBlank may first remove and write an untouched new record, then
    ''' the save runs validation and sets errLevel. The main menu is restored and the form closed
    ''' only when errLevel is zero; otherwise the form stays open with its ErrorProvider marks.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Try
            Call checkForBlank()
            ResumeentriesBindingNavigatorSaveItem.PerformClick()
            If errLevel = 0 Then
                K9Main.lblStatus.Text = "Select a task from the menu... "
                K9Main.lblStatus.ForeColor = Color.Blue
                K9Main.Panel1.Width = 200
                K9Main.MnuStripMain.Visible = True
                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"
                ' Closing raises FormClosed, which clears frmResume.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the resumeentries rows into the dataset and sets up the grid. It runs from Shown and
    ''' again after each save that succeeds, so the grid shows what the database now holds.
    ''' </summary>
    Private Sub fillMe()
        Try
            Call ResumeentriesTableAdapter.Fill(WELDEFENDataSet.resumeentries)
            Call InitializeDataGridView(ResumeentriesDataGridView)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Entering or double-clicking the handler box opens LookUp as a modal list, unless opensList
    ''' returns False. ShowDialog returns only after LookUp closes, by which time the chosen handler
    ''' has been written through frmResume.
    ''' </summary>
    Private Sub Resume_HandlerTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Resume_HandlerTextBox.DoubleClick, Resume_HandlerTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Gpass tells LookUp which field it is filling.
            Gpass = "Resume_Handler"
            Dim selList As New LookUp
            selList.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Resume_K9TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Resume_K9TextBox.DoubleClick, Resume_K9TextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Works as the handler box does, naming the K-9 field for LookUp.
            Gpass = "Resume_K9"
            Dim selList As New LookUp
            selList.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the dataset's changes in three passes. Validate, writeBoundValues and EndEdit come
    ''' first so edits still held by the boxes reach the current DataRow; without them GetChanges
    ''' would miss those edits. Errors are reported here and are not passed to the caller.
    ''' </summary>
    Private Sub UpdateDB()
        Me.Validate()
        writeBoundValues(Me.ResumeentriesBindingSource)
        Me.ResumeentriesBindingSource.EndEdit()

        ' GetChanges returns a copy holding only the rows in that state, or Nothing when there are
        ' none. Example: one removed record and two edited ones give a one-row deletedRecords,
        ' Nothing for newRecords and a two-row modifiedRecords, so two Update calls run.
        Dim deletedRecords As WELDEFENDataSet.resumeentriesDataTable = CType(WELDEFENDataSet.resumeentries.GetChanges(DataRowState.Deleted), WELDEFENDataSet.resumeentriesDataTable)
        Dim newRecords As WELDEFENDataSet.resumeentriesDataTable = CType(WELDEFENDataSet.resumeentries.GetChanges(DataRowState.Added), WELDEFENDataSet.resumeentriesDataTable)
        Dim modifiedRecords As WELDEFENDataSet.resumeentriesDataTable = CType(WELDEFENDataSet.resumeentries.GetChanges(DataRowState.Modified), WELDEFENDataSet.resumeentriesDataTable)

        Try
            If Not deletedRecords Is Nothing Then
                ResumeentriesTableAdapter.Update(deletedRecords)
            End If
            If Not newRecords Is Nothing Then
                ResumeentriesTableAdapter.Update(newRecords)
            End If
            If Not modifiedRecords Is Nothing Then
                ResumeentriesTableAdapter.Update(modifiedRecords)
            End If
            ' Update marks only the copies as saved. AcceptChanges clears the row states in the
            ' dataset itself so the same changes are not sent again, and fillMe then reloads the
            ' stored rows. Both steps are skipped when an Update throws, which leaves the changes
            ' pending.
            WELDEFENDataSet.AcceptChanges()
            Call fillMe()
        Catch concEx As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The copies are disposed whether or not the save succeeded.
            If Not deletedRecords Is Nothing Then deletedRecords.Dispose()
            If Not newRecords Is Nothing Then newRecords.Dispose()
            If Not modifiedRecords Is Nothing Then modifiedRecords.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only the current record is checked. Example: an ID with an empty title and entry brings the
    ''' question, which defaults to No; any text in the title or entry means nothing happens. A
    ''' record with an empty ID is left alone.
    ''' </summary>
    Private Sub checkForBlank()
        Try
            'this function deletes unused blank records in the db.
            Dim result As DialogResult
            If ResumeentriesBindingSource.Count >= 1 Then
                If Resume_IDTextBox.Text <> "" And Resume_TitleTextBox.Text = "" And Resume_EntryTextBox.Text = "" Then
                    result = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If result = DialogResult.Yes Then
                        ResumeentriesBindingSource.RemoveCurrent()
                        ' The removal is written at once through UpdateDB, so the save btnExit
                        ' runs next has nothing left of this record to send.
                        errLevel = 0
                        Call UpdateDB()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks both required fields on every call instead of stopping at the first, and sets or
    ''' clears each field's ErrorProvider mark. errLevel ends at 1 if either check failed. Focus
    ''' ends on the last failing field: with a bad date and a blank title it lands on the title.
    ''' </summary>
    Private Sub ValidateResume()
        Try
            errLevel = 0
            ' IsDate is False for blank text and for text the current culture cannot read as a
            ' date.
            If Not IsDate(Resume_DateTextBox.Text) Then
                ErrorProvider1.SetError(Resume_DateTextBox, "Resume record Date field must hold a date!")
                Resume_DateTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Resume_DateTextBox, "")
            End If

            If Resume_TitleTextBox.Text = "" Then
                ErrorProvider1.SetError(Resume_TitleTextBox, "Title field cannot be blank!")
                Resume_TitleTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Resume_TitleTextBox, "")
            End If

            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The marks belong to the record that was showing. Moving to another record clears them until
    ''' the next save checks again.
    ''' </summary>
    Private Sub ResumeentriesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResumeentriesBindingSource.PositionChanged
        Try
            ErrorProvider1.SetError(Resume_DateTextBox, "")
            ErrorProvider1.SetError(Resume_TitleTextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
