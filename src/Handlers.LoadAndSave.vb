''' <summary>
''' User Profiles: the handlerinfo rows (the accounts the login reads). Opened from K9Main's
''' "My info" and "User setup"; while open it is reachable through the global frmHandler, which
''' LookUp writes the K-9 and district picks into.
''' Levels (AgyInfo(4)): "1" sees and edits only the own profile, "2" manages every profile,
''' "3" (supervisor) may also change access levels.
''' </summary>
Partial Public Class Handlers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero allows a save and lets Close proceed. Any other value blocks both.
    ''' </summary>
    Private errLevel As Integer = 0

    ''' <summary>
    ''' Load makes this form reachable through frmHandler, points both table adapters at the K9
    ''' connection string, and fills the AgencyInfo and handlerinfo tables. It then narrows and
    ''' positions the binding source on the signed-in user's profile and updates the main window's
    ''' status label and info bar. An exception at any step skips every later step and is shown in a
    ''' message box.
    ''' </summary>
    Private Sub Handlers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Set before anything else so that LookUp, opened from the K-9 and district boxes, can
            ' write into this form's boxes. FormClosed sets it back to Nothing.
            frmHandler = Me
            hideInfoBar()
            ' Mono lays out an auto-sized maximized child over and over (tens of seconds).
            Me.AutoSize = False
            ' The converters are attached before the fill, so the first row shown already passes
            ' through IsOfficer_Format.
            With Me.Handler_IsOfficerCheckBox.DataBindings("CheckState")
                AddHandler .Format, AddressOf IsOfficer_Format
                AddHandler .Parse, AddressOf IsOfficer_Parse
            End With
            InitializeDataGridView(HandlerinfoDataGridView)
            ' Both adapters use the same settings string and get it before any Fill or Update, so
            ' every read and write goes to one database.
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.HandlerinfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(Me.HandlerinfoBindingSource)
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)
            Me.HandlerinfoTableAdapter.Fill(Me.WELDEFENDataSet.handlerinfo)
            ' Mono's grid, bound before the fill, shows the filled rows only once told to.
            Me.HandlerinfoBindingSource.ResetBindings(False)
            ' A level 1 user sees only the own profile; every user starts on the own profile.
            If AgyInfo(4) = "1" Then
                ' Doubling each apostrophe keeps the filter expression valid: a name such as
                ' O'Neil becomes Handler_Info = 'O''Neil'.
                Me.HandlerinfoBindingSource.Filter = "Handler_Info = '" & Replace(AgyInfo(3), "'", "''") & "'"
            End If
            ' Find compares the column value directly rather than parsing an expression, so
            ' AgyInfo(3) is passed unescaped here. The Filter above needs the doubled quotes
            ' instead.
            Me.HandlerinfoBindingSource.Position = Me.HandlerinfoBindingSource.Find("Handler_Info", AgyInfo(3))
            countItems()
            K9Main.lblStatus.Text = "User Profiles"
            K9Main.lblStatus.ForeColor = Color.Blue
            ' AgyInfo(18) holds the name of the active screen. btnManageK9_Click sets these same
            ' three values again, and btnExit_Click sets the main-menu values.
            AgyInfo(18) = "UserInfo"
            frmK9Main.lstInfoBar.SelectedIndex = 20
            frmK9Main.lblInfbarForm.Text = "User Profiles"
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The Boolean column shown as the box's CheckState and written back (Mono's Binding converts
    ''' neither way): no value shows unchecked.
    ''' </summary>
    Private Sub IsOfficer_Format(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Only a real Boolean True shows as Checked. For example, True gives Checked, while False,
        ' Nothing and DBNull all give Unchecked.
        e.Value = If(TypeOf e.Value Is Boolean AndAlso CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub

    Private Sub IsOfficer_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Only Checked becomes True, so an Indeterminate box is written back as False.
        e.Value = (CType(e.Value, CheckState) = CheckState.Checked)
    End Sub

    Private Sub Handlers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clears the global so LookUp does not write into a closed form.
            frmHandler = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is saved when the list is empty. Otherwise ValidateHandler resets errLevel and sets
    ''' it to 1 for any blank required field, and UpdateDB runs only if it stayed 0. UpdateDB may
    ''' itself set errLevel to 1, and btnExit_Click reads that result right after PerformClick.
    ''' </summary>
    Private Sub HandlerinfoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandlerinfoBindingNavigatorSaveItem.Click
        Try
            If Me.HandlerinfoBindingSource.Count >= 1 Then
                ValidateHandler()
                If errLevel = 0 Then
                    UpdateDB()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateDB()
        Try
            ' The order matters. Validate commits the focused box, EndEdit then commits the
            ' pending row edit to the DataTable, and Update writes added, changed and deleted
            ' rows. If EndEdit came after Update, the last edit would still be pending and would
            ' not reach the database.
            Me.Validate()
            writeBoundValues(Me.HandlerinfoBindingSource)
            Me.HandlerinfoBindingSource.EndEdit()
            Me.HandlerinfoTableAdapter.Update(Me.WELDEFENDataSet.handlerinfo)
        Catch concEx As System.Data.DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            errLevel = 1
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            errLevel = 1
        End Try
    End Sub

    ''' <summary>
    ''' Every required field gets its own error icon set or cleared, so several blanks show several
    ''' icons at once. For example, with User name blank and Person's Name filled, the last failing
    ''' check is User name, so TabPage3 is selected and the user name box gets the focus. The
    ''' district and K-9 checks select a tab but set no focus.
    ''' </summary>
    Private Sub ValidateHandler()
        Try
            errLevel = 0
            ' Checked last to first, so the first failing field keeps the focus and its tab.
            If Handler_DistrictTextBox.Text = "" Then
                ErrorProvider1.SetError(Handler_DistrictTextBox, "Primary District field cannot be blank!")
                TabControl1.SelectedTab = TabPage1
                errLevel = 1
            Else
                ErrorProvider1.SetError(Handler_DistrictTextBox, "")
            End If
            If Handler_DefaultK9TextBox.Text = "" Then
                ErrorProvider1.SetError(Handler_DefaultK9TextBox, "Primary K-9 field cannot be blank!")
                TabControl1.SelectedTab = TabPage1
                errLevel = 1
            Else
                ErrorProvider1.SetError(Handler_DefaultK9TextBox, "")
            End If
            If Acct_LevelComboBox.Text = "" Then
                ErrorProvider1.SetError(Acct_LevelComboBox, "Access level field cannot be blank!")
                TabControl1.SelectedTab = TabPage3
                errLevel = 1
            Else
                ErrorProvider1.SetError(Acct_LevelComboBox, "")
            End If
            If Acct_UsernameTextBox.Text = "" Then
                ErrorProvider1.SetError(Acct_UsernameTextBox, "User name field cannot be blank!")
                TabControl1.SelectedTab = TabPage3
                Acct_UsernameTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Acct_UsernameTextBox, "")
            End If
            If Handler_InfoTextBox.Text = "" Then
                ErrorProvider1.SetError(Handler_InfoTextBox, "Person's Name field cannot be blank!")
                TabControl1.SelectedTab = TabPage1
                Handler_InfoTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Handler_InfoTextBox, "")
            End If

            ' errLevel is the only flag read here and by the callers, so any one blank field makes
            ' the whole save fail.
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

    Private Sub btnAddHandler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddHandler.Click
        Try
            ' Only levels 2 and 3 get past this check. It is the same test that guards both delete
            ' paths.
            If AgyInfo(4) = "1" Then
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The new row is made current first, so the boxes below write into it. A new user gets the password 9999 (changed at the
            ' first login) and level 2.
            addCurrentRow(Me.HandlerinfoBindingSource)
            Me.Acct_PassTextBox.Text = "9999"
            Me.Acct_LevelComboBox.Text = "2"
            ' The first tab holds Person's Name, the field ValidateHandler checks last and focuses
            ' when blank.
            Me.TabControl1.SelectedTab = Me.TabPage1
            Me.Handler_InfoTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both the button and the menu item. The row is removed and written at once through
    ''' UpdateDB, skipping ValidateHandler, so blank fields on screen do not stop a delete. errLevel
    ''' is reset first so that only this write's outcome decides whether btnExit_Click later closes.
    ''' </summary>
    Private Sub btnDeleteHandler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteHandler.Click, DeleteSelectedRecordToolStripMenuItem.Click
        Try
            If AgyInfo(4) = "1" Then
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Dim response As DialogResult
            response = MessageBox.Show("Are you sure you want to delete this user?", "**DELETION WARNING**", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            ' The No button is the default, so pressing Enter on the prompt aborts the delete.
            If response = DialogResult.Yes Then
                Me.HandlerinfoBindingSource.RemoveCurrent()
                errLevel = 0
                UpdateDB()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub HandlerinfoDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles HandlerinfoDataGridView.UserDeletingRow
        Try
            ' Cancelling the event leaves the grid row in place, matching the level check on the
            ' delete button.
            If AgyInfo(4) = "1" Then
                MessageBox.Show("Level 2 user permissions are required for this function.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
                Exit Sub
            End If
            Dim response As String
            response = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' vbNo and DialogResult.No share the value 7, so this matches the No button.
            If response = vbNo Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The save runs through the Save handler. After a grid delete, the deletion is therefore
    ''' written only if the row that becomes current passes ValidateHandler, and not at all when no
    ''' rows remain, since Count is then 0.
    ''' </summary>
    Private Sub HandlerinfoDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles HandlerinfoDataGridView.UserDeletedRow
        Try
            ' Writes the grid deletion at once, as the other record forms do.
            HandlerinfoBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("(CYDERIA Error) " & ex.ToString)
        End Try
    End Sub

    Private Sub HandlerinfoDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles HandlerinfoDataGridView.DataError
        ' Handling this event at all stops the grid from showing its own error dialog.
        Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing every error icon here keeps icons from one row's failed validation off the next
    ''' row.
    ''' </summary>
    Private Sub HandlerinfoBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HandlerinfoBindingSource.CurrentChanged
        Try
            ErrorProvider1.Clear()
            ' Mono moves the bound boxes to the new row only after this event.
            Handler_InfoTextBox1.DataBindings("Text").ReadValue()
            countItems()
            ' The banner shows when the profile on screen is a supervisor's (level 3).
            Label8.Visible = (Me.HandlerinfoBindingSource.Current IsNot Nothing AndAlso _
                CType(Me.HandlerinfoBindingSource.Current, DataRowView)("Acct_Level").ToString = "3")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Acct_UsernameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Acct_UsernameTextBox.Enter
        Try
            ' The user name is best the same as the Person's name, so a blank one starts from it.
            If Acct_UsernameTextBox.Text = "" Then
                Acct_UsernameTextBox.Text = Handler_InfoTextBox.Text
                ' Selecting the copied text lets typing replace it. An existing user name is never
                ' overwritten, because the copy happens only when the box is blank.
                Acct_UsernameTextBox.SelectAll()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Acct_UsernameTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Acct_UsernameTextBox.Leave
        Try
            ' The user name is the login key, so no other profile may hold it.
            If Acct_UsernameTextBox.Text = "" Or Me.HandlerinfoBindingSource.Current Is Nothing Then Exit Sub
            Dim current As DataRowView = CType(Me.HandlerinfoBindingSource.Current, DataRowView)
            For Each row As WELDEFENDataSet.handlerinfoRow In Me.WELDEFENDataSet.handlerinfo.Rows
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
                ' The current row is skipped so that its own saved name does not count as a clash.
                ' The comparison ignores case, so "jsmith" and "JSmith" clash.
                If row.RowState <> DataRowState.Deleted AndAlso row IsNot current.Row AndAlso _
                    row("Acct_Username").ToString.ToUpper = Acct_UsernameTextBox.Text.ToUpper Then
                    ErrorProvider1.SetError(Acct_UsernameTextBox, "This user name is already in use!")
                    MessageBox.Show("The user name '" & Acct_UsernameTextBox.Text & "' is already in use by " & row.Handler_Info & ". Please enter a different user name.", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' The box is emptied, so a later save fails ValidateHandler on the blank user
                    ' name until a free name is entered.
                    Acct_UsernameTextBox.Text = ""
                    Exit Sub
                End If
            Next
            ErrorProvider1.SetError(Acct_UsernameTextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Acct_LevelComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Acct_LevelComboBox.Enter
        Try
            ' Only a supervisor sets access levels; a new user keeps the level 2 given on adding.
            If AgyInfo(4) <> "3" Then
                MessageBox.Show("Level 3 user permissions are required to change a user's access level.", "** Administrative Permissions Required **", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Acct_PassTextBox.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Handler_DefaultK9TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Handler_DefaultK9TextBox.Enter, Handler_DefaultK9TextBox.DoubleClick
        ' Nothing happens when opensList returns False for this event.
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' LookUp writes the pick into frmHandler.Handler_DefaultK9TextBox.
            Gpass = "Handler_DefaultK9"
            Dim selList As New LookUp
            selList.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Handler_DistrictTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Handler_DistrictTextBox.Enter, Handler_DistrictTextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' LookUp writes the pick into frmHandler.Handler_DistrictTextBox.
            Gpass = "Handler_District"
            Dim selList As New LookUp
            selList.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnManageK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManageK9.Click
        Try
            ' Stored in frmK9 and shown modally. The lines below run only once the K-9 form
            ' closes.
            frmK9 = New K9info
            frmK9.ShowDialog()
            ' The K-9 form's exit gives the main menu back; this form is still open.
            K9Main.Panel1.Width = 0
            K9Main.MnuStripMain.Visible = False
            AgyInfo(18) = "UserInfo"
            frmK9Main.lstInfoBar.SelectedIndex = 20
            frmK9Main.lblInfbarForm.Text = "User Profiles"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' The button text is the toggle state.
            Select Case btnReport.Text
                Case "View Report"
                    ' The report is refreshed each time it is opened, so it reflects the rows as
                    ' they are now. 47 and 291 are the splitter positions for the report and grid
                    ' views.
                    Me.ReportViewer1.RefreshReport()
                    ReportViewer1.Visible = True
                    HandlerinfoDataGridView.Visible = False
                    SplitContainer1.SplitterDistance = 47
                    btnReport.Text = "Close Report"
                Case "Close Report"
                    HandlerinfoDataGridView.Visible = True
                    ReportViewer1.Visible = False
                    btnReport.Text = "View Report"
                    SplitContainer1.SplitterDistance = 291
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' Exit always saves first through the Save handler. With an empty list that handler
            ' does nothing, and errLevel keeps its previous value.
            Me.HandlerinfoBindingNavigatorSaveItem.PerformClick()
            ' A failed validation leaves the form open with its edits.
            If errLevel = 0 Then
                K9Main.Panel1.Width = 200
                K9Main.MnuStripMain.Visible = True
                K9Main.lblStatus.Text = "Select a task from the menu... "
                K9Main.lblStatus.ForeColor = Color.Blue
                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"
                ' Closing raises FormClosed, which clears frmHandler after the main window has
                ' been reset above.
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
