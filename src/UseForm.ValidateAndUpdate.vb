' Holds the usage-report form's button, tab and text-box handlers, plus the helpers that check
' required fields and write usage rows back to the database. Saving flows through
' UsageBindingNavigatorSaveItem.PerformClick on exit and on entering the suspects and vehicles
' tabs. UpdateDB commits the bound edits and pushes deleted, added and modified rows in that
' order. The shared errLevel is set by ValidateUse and by a failed UpdateDB, and btnExit reads it
' to decide whether to open the usage list. Values such as InfoPass, myGuid and Gpass are set
' before a child form or LookUp is created, and status text goes to K9Main.lblStatus.
Partial Public Class UseForm
    Inherits System.Windows.Forms.Form

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            'if matches then user clicked calander button and did not click a date/time-set focus to appropriate textbox control
            Panel1.Height = 17
            Panel1.Visible = False

            ' CalSender values other than these four cases leave focus where it is.
            Select Case CalSender
                Case "depart"
                    USE_DepartTimeTextBox.Focus()
                Case "arrive"
                    USE_ArriveTimeTextBox.Focus()
                Case "clear"
                    USE_ClearTimeTextBox.Focus()
                Case "UseDate"
                    USE_DateTextBox.Focus()
            End Select

        Catch ex As Exception
            ' Every handler here uses the same pattern: an exception is shown in an error box and
            ' the handler ends, with no rethrow.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnDeleteSusp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSusp.Click
        Try
            Dim okToDelete As DialogResult
            ' Button2 (No) is the default button, so pressing Enter does not delete.
            okToDelete = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

            ' RemoveCurrent removes the suspect row selected in the binding source; this handler
            ' calls no table adapter, so the removal reaches the database only through a later
            ' save.
            If okToDelete = System.Windows.Forms.DialogResult.Yes Then
                'delete currently selected record
                SuspectsBindingSource.RemoveCurrent()

            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub USE_BegMilesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_BegMilesTextBox.TextChanged
        Try
            ' Val reads the leading number of each box and gives 0 for blank or non-numeric text,
            ' so End "125.5" and Begin "100" give 25.5, and a blank Begin gives the End value.
            If Not IsDBNull(USE_EndMilesTextBox.Text) And Not IsDBNull(USE_BegMilesTextBox.Text) Then
                'calculate total miles
                USE_TotMilesTextBox.Text = Val(USE_EndMilesTextBox.Text) - Val(USE_BegMilesTextBox.Text)
            End If
        Catch ex As Exception
            ' This handler and the end-miles one run the same subtraction, so editing either box
            ' refreshes the total.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the user to TabPage6 as soon as focus leaves the end-miles box, whatever was typed.
    ''' </summary>
    Private Sub USE_EndMilesTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_EndMilesTextBox.Leave
        Try
            'when user leaves endmiles box switch tabs
            TabControl1.SelectedTab = TabPage6
        Catch ex As Exception
            ' Error messages from this and the other handlers use the same caption and format.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_EndMilesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_EndMilesTextBox.TextChanged
        Try
            ' Same total-miles calculation as the begin-miles handler, run on every keystroke in
            ' the end-miles box.
            If Not IsDBNull(USE_EndMilesTextBox.Text) And Not IsDBNull(USE_BegMilesTextBox.Text) Then
                'calculate total miles
                USE_TotMilesTextBox.Text = Val(USE_EndMilesTextBox.Text) - Val(USE_BegMilesTextBox.Text)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUOF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUOF.Click
        Try
            'set infopass...and guid
            InfoPass = "Usage"
            ' InfoPass and myGuid are set before UOF is created, with myGuid holding the current
            ' usage record's ID text.
            myGuid = USE_IDTextBox.Text
            'copy narrative to clipboard in case of cut and paste
            If USE_NarrativeTextBox.Text <> "" Then
                ' A blank narrative still puts text on the clipboard, so pasting always yields
                ' something.
                Clipboard.SetDataObject(USE_NarrativeTextBox.Text)
            Else
                'copy a default message to clipboard if no narrative already exists
                Clipboard.SetDataObject("No narrative information available in Usage Report")
            End If
            'loading status change
            K9Main.lblStatus.Text = "Loading. Please wait... "
            ' UOF is shown modeless, so this form stays usable while it is open.
            Dim dForm As New UOF
            dForm.Show()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so all bad fields are marked at
    ''' once; focus ends on the last failing field checked.
    ''' </summary>
    Private Sub ValidateUse()
        Try
            'reset error count at zero
            errLevel = 0

            ' errLevel only ever goes from 0 to 1 here, so any single failure marks the whole
            ' record invalid.
            If USE_DateTextBox.Text = "" Then
                ' SetError with a message shows the icon; SetError with an empty string clears it.
                ErrorProvider1.SetError(USE_DateTextBox, "Usage Date field cannot be blank!")
                USE_DateTextBox.Focus()
                errLevel = 1
                ' Every failing field lives on TabPage1, so each failure brings that tab forward.
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_DateTextBox, "")
            End If
            If USE_TypeTextBox.Text = "" Then
                ErrorProvider1.SetError(USE_TypeTextBox, "Usage Type field cannot be blank!")
                USE_TypeTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_TypeTextBox, "")
            End If
            If USE_HandlerTextBox.Text = "" Then
                ErrorProvider1.SetError(USE_HandlerTextBox, "Handler field cannot be blank!")
                USE_HandlerTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_HandlerTextBox, "")
            End If
            If USE_K9TextBox.Text = "" Then
                ErrorProvider1.SetError(USE_K9TextBox, "K-9 field cannot be blank!")
                USE_K9TextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_K9TextBox, "")
            End If
            ' Because this runs after the blank check, a blank date ends with this message, which
            ' replaces the blank-field one.
            If Not IsDate(USE_DateTextBox.Text) Then
                ErrorProvider1.SetError(USE_DateTextBox, "Please enter a date and time like '09-12-07 12:34 pm' or select a date using the calandar button!")
                USE_DateTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_DateTextBox, "")
            End If
            ' Depart, arrive and clear times have no separate blank check; IsDate is False for
            ' empty text, so a blank time fails here.
            If Not IsDate(USE_DepartTimeTextBox.Text) Then
                ErrorProvider1.SetError(USE_DepartTimeTextBox, "Please enter a date and time like '09-12-07 12:34 pm' or select a date using the calandar button!")
                USE_DepartTimeTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_DepartTimeTextBox, "")
            End If
            If Not IsDate(USE_ArriveTimeTextBox.Text) Then
                ErrorProvider1.SetError(USE_ArriveTimeTextBox, "Please enter a date and time like '09-12-07 12:34 pm' or select a date using the calandar button!")
                USE_ArriveTimeTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_ArriveTimeTextBox, "")
            End If
            If Not IsDate(USE_ClearTimeTextBox.Text) Then
                ErrorProvider1.SetError(USE_ClearTimeTextBox, "Please enter a date and time like '09-12-07 12:34 pm' or select a date using the calandar button!")
                USE_ClearTimeTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                ErrorProvider1.SetError(USE_ClearTimeTextBox, "")
            End If


            ' The status bar in K9Main reports the result: red text if any check failed, blue
            ' otherwise.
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
    ''' Closes the form through a save; a blank record may first be offered for deletion by
    ''' checkForBlank.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            'close current form
            checkForBlank()

            ' When InfoPass is "selectedSus" the form saves and closes without checking errLevel
            ' and without opening the usage list.
            If InfoPass = "selectedSus" Then
                UsageBindingNavigatorSaveItem.PerformClick()
                ' InfoPass is reset after the save so the next form does not see a stale value.
                InfoPass = Nothing
                Me.Close()
                Exit Sub
            End If

            UsageBindingNavigatorSaveItem.PerformClick()
            InfoPass = Nothing
            ' errLevel stays nonzero after a failed validation or a failed UpdateDB, which keeps
            ' this form open for correction.
            If errLevel = 0 Then
                'load appropriate forms
                K9Main.lblStatus.Text = "K-9 Usage reports list."
                ' The usage list opens as an MDI child of K9Main before this form closes.
                Dim uForm As New Usage
                uForm.MdiParent = K9Main
                ' Maximized once shown: under Mono a child maximized before Show repaints its frame
                ' without end while Usage_Load lets messages run.
                uForm.Show()
                uForm.WindowState = FormWindowState.Maximized
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TabPage7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Enter
        ' When waitForTabSwitch returns True the handler stops here; it is passed this handler's
        ' own address.
        If waitForTabSwitch(sender, e, AddressOf TabPage7_Enter) Then Exit Sub
        Try
            ' The usage record is saved through the navigator's save button before the suspects
            ' table is reloaded from the database.
            UsageBindingNavigatorSaveItem.PerformClick()
            Me.SuspectsTableAdapter.Fill(Me.WELDEFENDataSet.suspects)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both the edit button and a double-click on the vehicles grid.
    ''' </summary>
    Private Sub btnEditVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditVehicle.Click, VehiclesDataGridView.DoubleClick
        Try

            'set infopass
            InfoPass = "Usage"
            'set guid
            myGuid = USE_IDTextBox.Text
            'populate status label
            K9Main.lblStatus.Text = "Vehicle report"
            'create and show vehicle form
            Dim vForm As New Vehicles
            ' MdiParent is set before Show so the vehicle form opens inside K9Main.
            vForm.MdiParent() = K9Main
            vForm.Show()
            ' btnNewVeh is enabled on the new form after it has been shown.
            vForm.btnNewVeh.Enabled = True
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteVeh.Click
        Try
            Dim okToDelete As DialogResult
            ' As with suspects, No is the default button and only an explicit Yes removes the row.
            okToDelete = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

            If okToDelete = System.Windows.Forms.DialogResult.Yes Then
                'delete currently selected record
                VehiclesBindingSource.RemoveCurrent()

            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TabPage8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage8.Enter
        ' Same pattern as the suspects tab: gate on waitForTabSwitch, save the usage record, then
        ' reload vehicles.
        If waitForTabSwitch(sender, e, AddressOf TabPage8_Enter) Then Exit Sub
        Try
            UsageBindingNavigatorSaveItem.PerformClick()
            Me.VehiclesTableAdapter.Fill(Me.WELDEFENDataSet.vehicles)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens UseAct as a modal dialog with myGuid carrying the current usage ID.
    ''' </summary>
    Private Sub btnAddAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAct.Click
        Try
            'show useact form
            Dim actForm As New UseAct
            'pass use guid
            myGuid = USE_IDTextBox.Text
            ' ShowDialog blocks, so the taskbar and focus lines below run only after the dialog
            ' has been closed.
            actForm.ShowDialog()
            actForm.ShowInTaskbar = False
            'set focus
            actForm.BtnBeginEdit.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Commits form edits and writes the USEMain table to the database, then reloads it through
    ''' FillMe.
    ''' </summary>
    Private Sub UpdateDB()
        ' Validate, writeBoundValues and EndEdit run outside the Try, so an exception from them
        ' reaches the caller.
        Me.Validate()
        writeBoundValues(Me.USEMainBindingSource)
        ' EndEdit commits the pending edit so the row's state counts in the GetChanges calls
        ' below.
        Me.USEMainBindingSource.EndEdit()
        ' GetChanges returns Nothing when no rows are in that state; the Nothing checks below skip
        ' those calls.
        Dim myDT_Deleted As WELDEFENDataSet.USEMainDataTable = CType(Me.WELDEFENDataSet.USEMain.GetChanges(DataRowState.Deleted), WELDEFENDataSet.USEMainDataTable)
        Dim myDT_New As WELDEFENDataSet.USEMainDataTable = CType(Me.WELDEFENDataSet.USEMain.GetChanges(DataRowState.Added), WELDEFENDataSet.USEMainDataTable)
        Dim myDT_Updated As WELDEFENDataSet.USEMainDataTable = CType(Me.WELDEFENDataSet.USEMain.GetChanges(DataRowState.Modified), WELDEFENDataSet.USEMainDataTable)
        Try
            If Not myDT_Deleted Is Nothing Then
                ' Deletions are sent first, then inserts, then modifications, each as its own
                ' Update call.
                Me.USEMainTableAdapter.Update(myDT_Deleted)
            End If
            If Not myDT_New Is Nothing Then
                Me.USEMainTableAdapter.Update(myDT_New)
            End If
            If Not myDT_Updated Is Nothing Then
                Me.USEMainTableAdapter.Update(myDT_Updated)
            End If
            ' AcceptChanges marks every row in the whole dataset unchanged; it is skipped on any
            ' exception, so unsaved rows keep their state for a later attempt.
            Me.WELDEFENDataSet.AcceptChanges()
            Call FillMe()
        Catch cUpdate As System.Data.DBConcurrencyException
            ' A concurrency failure leaves errLevel unchanged, so btnExit still goes on to close
            ' the form.
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            ' Any other failure sets errLevel to 1, which stops btnExit from leaving the form.
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not myDT_Deleted Is Nothing Then
                ' The three change tables are copies made by GetChanges, disposed here on every
                ' path.
                myDT_Deleted.Dispose()
            End If
            If Not myDT_New Is Nothing Then
                myDT_New.Dispose()
            End If
            If Not myDT_Updated Is Nothing Then
                myDT_Updated.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Offers to delete the current record when it has an ID but the agency number, type and
    ''' address are all blank.
    ''' </summary>
    Private Sub checkForBlank()
        Try
            ' With no rows in the binding source, or no ID, nothing is checked.
            If USEMainBindingSource.Count >= 1 Then
                If USE_IDTextBox.Text <> "" Then
                    If USE_AgyNumTextBox.Text = "" And USE_TypeTextBox.Text = "" And _
                    cboUseAddress.Text = "" Then
                        Dim okToDelete As DialogResult
                        okToDelete = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

                        ' Declining the prompt keeps the record as it is.
                        If okToDelete = System.Windows.Forms.DialogResult.Yes Then
                            'delete currently selected record
                            USEMainBindingSource.RemoveCurrent()
                            'update datasource
                            errLevel = 0
                            ' errLevel is reset before the save, so it ends at 1 only if UpdateDB
                            ' itself fails.
                            Call UpdateDB()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Clears only the four fields that have blank checks; the time-field icons set by ValidateUse
    ''' are untouched here.
    ''' </summary>
    Private Sub clearErrors()
        Try
            'clear all errors
            ErrorProvider1.SetError(USE_DateTextBox, "")
            ErrorProvider1.SetError(USE_TypeTextBox, "")
            ErrorProvider1.SetError(USE_HandlerTextBox, "")
            ErrorProvider1.SetError(USE_K9TextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs each time the binding source moves to another record.
    ''' </summary>
    Private Sub UsageBindingSource_PositionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USEMainBindingSource.PositionChanged
        Try
            Dim dutyStat As Double
            ' Val gives 0 for blank or non-numeric text, and 0 or any value other than 1, 2 or 3
            ' leaves the radio buttons as they were.
            dutyStat = Val(USE_DutyStatTextBox.Text)
            Select Case dutyStat
                Case 1
                    RbOnduty.Checked = True
                Case 2
                    RbOffComp.Checked = True
                Case 3
                    RbOffNonComp.Checked = True
            End Select
            'clear all errors
            clearErrors()
        Catch ex As Exception
            ' Errors are cleared after the radios are set so messages from the previous record
            ' don't show on this one.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub newUsageRecord()
        Try
            ' When element 7 of AgyInfo is "STUDENT" or "NO", adding stops once recCount reaches
            ' 20.
            If AgyInfo(7) = "STUDENT" Or AgyInfo(7) = "NO" Then
                If recCount >= 20 Then
                    MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
            'add a new record
            addCurrentRow(USEMainBindingSource)
            'move to main tab
            TabControl1.SelectedTab = TabPage1
            'get guid
            myGuid = System.Guid.NewGuid.ToString()
            'set guid to textbox
            USE_IDTextBox.Text = myGuid
            'set date and time
            USE_DateTextBox.Text = Format(Date.Now, "Short Date")
            ' The date and depart-time boxes get today's date and the current time in the short
            ' named formats, which follow the system locale.
            USE_DepartTimeTextBox.Text = Format(Date.Now, "Short time")
            ' Handler and K-9 default to elements 3 and 5 of AgyInfo; the city comes from the
            ' UseCity setting.
            USE_HandlerTextBox.Text = AgyInfo(3)
            USE_K9TextBox.Text = AgyInfo(5)
            cboCity.Text = My.Settings.UseCity
            'set tab to warrant tab
            TabControl1.SelectedTab = TabPage3
            ' Each tab is selected before its defaults are set, and TabPage1 is selected again at
            ' the end so the user starts on the main tab.
            USE_WarrantComboBox.Text = "No"
            USE_WarrantNumTextBox.Text = "N/A"
            USE_ArrestsComboBox.Text = "No"
            USE_UOFComboBox.Text = "No"
            'set tab to status tab
            TabControl1.SelectedTab = TabPage4
            USE_WarrantByk9CheckBox.Checked = False
            'set tab to offsite tab
            TabControl1.SelectedTab = TabPage5
            'set total miles text box to 0
            USE_TotMilesTextBox.Text = 0
            ' The total-miles box is set to 0 just before this point, so a new record starts with
            ' no mileage.
            TabControl1.SelectedTab = TabPage1
            ' The requesting officer, agency and purpose boxes start as "N/A".
            cboReqOfficer.Text = "N/A"
            cboReqAgency.Text = "N/A"
            cboReqFor.Text = "N/A"
            ' Focus goes to the agency number, which checkForBlank also looks at.
            USE_AgyNumTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Keeps comp time between zero and total time and derives uncompensated time from it.
    ''' </summary>
    Private Sub USE_CompTimeTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_CompTimeTextBox.Leave
        Try
            ' IsNumeric is False for blank text, so a blank or non-numeric entry becomes the full
            ' total time.
            If Not IsNumeric(USE_CompTimeTextBox.Text) Then
                USE_CompTimeTextBox.Text = USE_TotTimeTextBox.Text
            End If
            ' With total 8, comp 10 is capped to 8, giving uncompensated 0; comp 3 gives
            ' uncompensated 5.
            If Val(USE_CompTimeTextBox.Text) > Val(USE_TotTimeTextBox.Text) Then
                USE_CompTimeTextBox.Text = USE_TotTimeTextBox.Text
            End If
            USE_UnCompTextBox.Text = Val(USE_TotTimeTextBox.Text) - Val(USE_CompTimeTextBox.Text)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_TypeTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_TypeTextBox.DoubleClick
        Try
            ' Gpass names the lookup list for LookUp and is set before the dialog is created.
            Gpass = "UseType"
            Dim lForm As New LookUp
            ' ShowDialog blocks until the lookup closes.
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_TypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_TypeTextBox.Enter
        ' When opensList returns False, entering the box opens no lookup.
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' When noSelList is True the type lookup is skipped; the handler and request-method
            ' boxes have no such check.
            If noSelList = False Then
                Gpass = "UseType"
                Dim lForm As New LookUp
                lForm.ShowDialog()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_HandlerTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_HandlerTextBox.DoubleClick
        Try
            ' Same lookup pattern as the type box, using the "UseHandler" list.
            Gpass = "UseHandler"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_HandlerTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_HandlerTextBox.Enter
        ' Opens the handler lookup whenever opensList allows it.
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UseHandler"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_ReqMethodTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_ReqMethodTextBox.DoubleClick
        Try
            ' Same lookup pattern, using the "UseReqMethod" list.
            Gpass = "UseReqMethod"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_ReqMethodTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_ReqMethodTextBox.Enter
        ' Opens the request-method lookup whenever opensList allows it.
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UseReqMethod"
            Dim lForm As New LookUp
            lForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
