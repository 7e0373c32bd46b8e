''' <summary>
''' Usage activities of one usage record (usageacts rows whose USE_ID is myGuid). Opened modally
''' from UseForm; the usage twin of TngActs. LookUp writes its pick lists through frmUseActs.
''' </summary>
Public Class UseAct
    ''' <summary>
    ''' Shared pass/fail flag: 0 means the last validation and write succeeded. validateAct sets it
    ''' to 1 when a required field is blank, and UpdateDB sets it to 1 when the write throws.
    ''' btnExit_Click reads it right after running the save, so a failed save keeps the form open.
    ''' </summary>
    Dim errLevel As Integer = 0

    ''' <summary>
    ''' Validates the current activity, fills blank optional boxes with defaults, and then writes
    ''' every pending insert, update and delete in the table through UpdateDB.
    ''' </summary>
    Private Sub UsageactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsageactsBindingNavigatorSaveItem.Click
        Try
            ' Reset so a failure left from an earlier save does not block this one. When no rows
            ' are left, validation is skipped and this reset alone lets UpdateDB run.
            errLevel = 0
            ' With zero rows the bound boxes have no row behind them, so the checks and defaults
            ' are skipped.
            If UsageactsBindingSource.Count >= 1 Then
                ' validateAct may set errLevel to 1. The defaults below are still written into the
                ' current row's boxes either way, but UpdateDB is then skipped.
                validateAct()

                ' Optional blank fields get "N/A", or "0" for the number boxes, the same values
                ' the Usage Act Maintenance cleanup writes into old rows.
                If UseAct_JailLocTextBox.Text = "" Then
                    ' Only the boxes of the current row are filled here; other edited rows keep
                    ' whatever they hold.
                    UseAct_JailLocTextBox.Text = "N/A"
                End If

                If UseAct_PropertyNumTextBox.Text = "" Then
                    UseAct_PropertyNumTextBox.Text = "N/A"
                End If

                If UseAct_WgtUnitComboBox.Text = "" Then
                    UseAct_WgtUnitComboBox.Text = "N/A"
                End If

                If UseAct_TrackScentItemTextBox.Text = "" Then
                    UseAct_TrackScentItemTextBox.Text = "N/A"
                End If

                If UseAct_ValueTextBox.Text = "" Then
                    ' The value and the three evaluation boxes are number fields, so they get "0"
                    ' rather than "N/A".
                    UseAct_ValueTextBox.Text = "0"
                End If

                If UseAct_DifficultyEvalTextBox.Text = "" Then
                    UseAct_DifficultyEvalTextBox.Text = "0"
                End If

                If UseAct_SearchEvalTextBox.Text = "" Then
                    UseAct_SearchEvalTextBox.Text = "0"
                End If

                If UseAct_IndicateEvalTextBox.Text = "" Then
                    UseAct_IndicateEvalTextBox.Text = "0"
                End If
            End If

            ' Also runs with no rows left, so deleting the last activity is written too.
            If errLevel = 0 Then
                UpdateDB()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' This clears the shared reference so other forms do not reach a closed instance.
            frmUseActs = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' LookUp writes its picks through frmUseActs while this form is open.
            frmUseActs = Me
            Call hideInfoBar()

            ' The connection string is set in Load, before the fill in UseAct_Shown uses the
            ' adapter.
            UsageactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            ' keepBoxValues gets the same binding source that UpdateDB later passes to
            ' writeBoundValues.
            keepBoxValues(Me.UsageactsBindingSource)

            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAct.Click
        Try
            Dim myMsgWP As System.Windows.Forms.DialogResult
            ' Button2 (No) is the default, so pressing Enter does not delete.
            myMsgWP = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If myMsgWP = DialogResult.Yes Then
                ' Marked deleted in the dataset; written on the next save, which Close also runs.
                Me.UsageactsBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' PerformClick runs the save handler synchronously, so errLevel already holds its
            ' outcome on the next line. A blank type or location code, or a failed write, leaves
            ' errLevel at 1 and the form stays open for correction.
            UsageactsBindingNavigatorSaveItem.PerformClick()
            If errLevel = 0 Then
                ' The usage form shows these acts in its own grid, so it is reloaded and its
                ' record saved again (which also sets its activity-present flag).
                frmUsage.UsageactsTableAdapter.FillByUsageID(frmUsage.WELDEFENDataSet.usageacts, myGuid)
                frmUsage.UsageBindingNavigatorSaveItem.PerformClick()

                ' These put back the info-bar values that UseForm_Shown sets, replacing the "Usage
                ' Acts" entries written in this form's Shown.
                AgyInfo(18) = "UseForm"
                frmK9Main.lstInfoBar.SelectedIndex = 1
                frmK9Main.lblInfbarForm.Text = "K-9 Usage Reports"
                ' Closing raises FormClosed, which clears frmUseActs.
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNewAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewAct.Click
        Try
            ' The new row is made current, so the values below go into it through the bindings.
            addCurrentRow(UsageactsBindingSource)
            ' Each activity's key is a new GUID string made here, not by the database.
            UseAct_IDTextBox.Text = System.Guid.NewGuid.ToString
            ' The activity date defaults to today in short date format.
            UseAct_DateTextBox.Text = Format(Now, "Short Date")

            ' myGuid holds the id of the parent usage record, and Shown also fills the grid by it.
            ' When it is empty the row is still added, but its USE_ID box is left unset.
            If myGuid <> "" Then
                USE_IDTextBox.Text = myGuid
            Else
                MessageBox.Show("Please exit this form, Save the main Usage record, and reopen this form as the Usage record # was not properly passed to this record.", "Record Numbering Error", MessageBoxButtons.OK)
            End If

            ' New activities start with an amount of 1 and both checkboxes cleared.
            UseAct_AmountTextBox.Text = "1"
            UseAct_ProperReleaseCheckBox.Checked = False
            UseAct_TrackScentItemUsedCheckBox.Checked = False

            'set focus to 1st field
            BtnBeginEdit.Focus()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The fill runs in Shown, after Load has set the connection string, and loads only the
            ' activities whose USE_ID equals myGuid.
            Me.UsageactsTableAdapter.FillByUsageID(Me.WELDEFENDataSet.usageacts, myGuid)

            ' btnExit_Click restores these three values to the usage form's settings.
            AgyInfo(18) = "UseActs"
            frmK9Main.lstInfoBar.SelectedIndex = 2
            frmK9Main.lblInfbarForm.Text = "Usage Acts"

            If UsageactsBindingSource.Count = 0 Then
                Dim msgResult As String
                ' The DialogResult is held in a String and compared to vbYes. DialogResult.Yes and
                ' vbYes share the value 6, so the comparison holds for a Yes answer.
                msgResult = MessageBox.Show("There are currently no Usage Activity records for the current Usage record. Would you like to create a new Usage Activity record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgResult = vbYes Then
                    ' This runs btnNewAct_Click, so the first row is created exactly as the New
                    ' button would create it.
                    btnNewAct.PerformClick()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both required fields are checked on every call, so both error icons can show at once. When
    ''' both are blank, focus ends on the location code box because it is focused last. Only the
    ''' current row's boxes are checked.
    ''' </summary>
    Private Sub validateAct()
        Try
            ' Without this reset, one failed check would block every later save of this form.
            errLevel = 0
            If UseAct_TypeTextBox.Text = "" Then
                ErrorProvider1.SetError(UseAct_TypeTextBox, "Usage Activity Type field cannot be blank!")
                UseAct_TypeTextBox.Focus()
                errLevel = 1
            Else
                ' An empty message removes the icon left by an earlier failed save.
                ErrorProvider1.SetError(UseAct_TypeTextBox, "")
            End If

            If UseAct_LocTypeTextBox.Text = "" Then
                ErrorProvider1.SetError(UseAct_LocTypeTextBox, "Location Code field cannot be blank!")
                UseAct_LocTypeTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(UseAct_LocTypeTextBox, "")
            End If

            ' The result is written to the status label of the main K9Main form, not to this form.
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
    ''' Clearing both icons on each row change keeps one row's errors from showing on the next row.
    ''' </summary>
    Private Sub UsageactsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsageactsBindingSource.PositionChanged
        Try
            ErrorProvider1.SetError(UseAct_TypeTextBox, "")
            ErrorProvider1.SetError(UseAct_LocTypeTextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Both Enter and DoubleClick reach this handler. opensList decides from the sender and event
    ''' whether the list opens, and nothing happens when it returns False.
    ''' </summary>
    Private Sub UseAct_TypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_TypeTextBox.DoubleClick, UseAct_TypeTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Gpass tells LookUp which box of frmUseActs receives the pick.
            Gpass = "UseAct_Type"
            ' ShowDialog is modal, so this handler returns only after LookUp closes.
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_FindTypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_FindTypeTextBox.DoubleClick, UseAct_FindTypeTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Each lookup handler sets its own Gpass string. The three evaluation boxes pass their
            ' full control names, while the other three drop the TextBox suffix.
            Gpass = "UseAct_FindType"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_LocTypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_LocTypeTextBox.DoubleClick, UseAct_LocTypeTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UseAct_LocType"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_DifficultyEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_DifficultyEvalTextBox.DoubleClick, UseAct_DifficultyEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' An evaluation box left blank becomes "0" when the form is saved.
            Gpass = "UseAct_DifficultyEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_SearchEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_SearchEvalTextBox.DoubleClick, UseAct_SearchEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UseAct_SearchEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_IndicateEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_IndicateEvalTextBox.DoubleClick, UseAct_IndicateEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "UseAct_IndicateEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnBeginEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBeginEdit.Click
        Try
            ' Focusing the type box raises its Enter handler, which may open the LookUp list.
            ' btnNewAct_Click focuses this button, so a new row can lead straight into picking a
            ' type.
            Me.UseAct_TypeTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The pounds box is derived from the weight and the unit. For example, 500 GM(S) gives 500 ×
    ''' 0.002205 = 1.1025, 2 KILO(S) gives 4.4092, and 8 OZ. gives 0.5. The Text is converted to a
    ''' number for the multiplication, and the product is converted back to text.
    ''' </summary>
    Private Sub UseAct_WgtTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_WgtTextBox.TextChanged
        'update lbs value conversion with unit
        Try
            ' IsNumeric is False for empty text too, so clearing the box resets the weight to 0
            ' and blanks the unit. Setting the text to "0" raises TextChanged again, and that
            ' second pass changes nothing.
            If IsNumeric(UseAct_WgtTextBox.Text) = False Then 'validation
                UseAct_WgtTextBox.Text = "0"
                ' A blank unit becomes "N/A" when the form is saved.
                UseAct_WgtUnitComboBox.Text = ""
                UseAct_WgtLbsTextBox.Text = "0"
            End If

            ' Only the exact text "0" is skipped. A value like "0.0" still passes and gives 0
            ' pounds.
            If IsNumeric(UseAct_WgtTextBox.Text) = True And UseAct_WgtTextBox.Text <> "0" Then 'conversion logic
                Select Case UseAct_WgtUnitComboBox.Text
                    Case "GM(S)"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 0.002205
                    Case "LBS"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 1
                    Case "KILO(S)"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 2.2046
                    Case "OZ."
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 0.0625
                    Case Else
                        ' An unrecognized unit, including a blank one, gives 0 pounds here.
                        UseAct_WgtLbsTextBox.Text = "0"
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This recomputes pounds whenever the unit is chosen or left. A unit outside the four cases
    ''' leaves the current pounds value unchanged, whereas the TextChanged handler writes 0 in that
    ''' case.
    ''' </summary>
    Private Sub UseAct_WgtUnitComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_WgtUnitComboBox.Leave, UseAct_WgtUnitComboBox.SelectedIndexChanged
        'update lbs conversion after each unit change entry
        Try
            If UseAct_WgtTextBox.Text <> "0" Then 'conversion logic
                Select Case UseAct_WgtUnitComboBox.Text
                    Case "GM(S)"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 0.002205
                    Case "LBS"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 1
                    Case "KILO(S)"
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 2.2046
                    Case "OZ."
                        UseAct_WgtLbsTextBox.Text = UseAct_WgtTextBox.Text * 0.0625
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub wgtHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles wgtHelp.LinkClicked
        Try
            MessageBox.Show("Number must have at least 1 digit to the left of the decimal point. If entering a number less than 0, move to the right of the 0 and enter decimal point or type '0.5' for example.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UseAct_TrackDistFtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UseAct_TrackDistFtTextBox.Leave
        Try
            ' A blank distance becomes 0, so only typed text that is not a number triggers the
            ' message.
            If UseAct_TrackDistFtTextBox.Text = "" Then
                UseAct_TrackDistFtTextBox.Text = "0"
            End If
            If IsNumeric(UseAct_TrackDistFtTextBox.Text) = False Then
                ' Focus is moved back to the box before the message is shown, so the user returns
                ' to it after closing the message.
                UseAct_TrackDistFtTextBox.Focus()
                MessageBox.Show("Track distance must be a number.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Validate commits the control that has focus, and EndEdit commits the pending row edit. Both
    ''' must run before GetChanges, or the last typed value would not be saved. The save handler is
    ''' the only caller and catches nothing UpdateDB throws, so the Try below matters.
    ''' </summary>
    Private Sub UpdateDB()
        'Update database
        Me.Validate()
        writeBoundValues(Me.UsageactsBindingSource)
        Me.UsageactsBindingSource.EndEdit()

        ' GetChanges returns copies of the rows in each state, or Nothing when no row is in that
        ' state, which is why each block checks for Nothing.
        Dim deletedRows As WELDEFENDataSet.usageactsDataTable = CType(Me.WELDEFENDataSet.usageacts.GetChanges(DataRowState.Deleted), WELDEFENDataSet.usageactsDataTable)
        Dim addedRows As WELDEFENDataSet.usageactsDataTable = CType(Me.WELDEFENDataSet.usageacts.GetChanges(DataRowState.Added), WELDEFENDataSet.usageactsDataTable)
        Dim modifiedRows As WELDEFENDataSet.usageactsDataTable = CType(Me.WELDEFENDataSet.usageacts.GetChanges(DataRowState.Modified), WELDEFENDataSet.usageactsDataTable)

        Try
            If deletedRows IsNot Nothing Then
                ' Deletions are written first, then additions, then modifications.
                UsageactsTableAdapter.Update(deletedRows)
                ' The adapter updated the copies, so the original deleted rows are found by row
                ' state and accepted. AcceptChanges on a deleted row removes it from the table.
                For Each delRow As DataRow In Me.WELDEFENDataSet.usageacts.Select("", "", DataViewRowState.Deleted)
                    delRow.AcceptChanges()
                Next
            End If

            If addedRows IsNot Nothing Then
                UsageactsTableAdapter.Update(addedRows)
                ' Accepting the original added rows makes them Unchanged, so the final accept and
                ' reload do not write them again.
                For Each addRow As DataRow In Me.WELDEFENDataSet.usageacts.Select("", "", DataViewRowState.Added)
                    addRow.AcceptChanges()
                Next
            End If

            If modifiedRows IsNot Nothing Then
                UsageactsTableAdapter.Update(modifiedRows)
            End If

            ' The updates ran on copies; the table is then reloaded for the current usage record.
            Me.WELDEFENDataSet.AcceptChanges()
            Me.UsageactsTableAdapter.FillByUsageID(Me.WELDEFENDataSet.usageacts, myGuid)
        Catch concurrencyException As DBConcurrencyException
            errLevel = 1
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The change tables are only copies for the adapter. Disposing them in Finally leaves
            ' the dataset's own rows untouched.
            If Not deletedRows Is Nothing Then deletedRows.Dispose()
            If Not addedRows Is Nothing Then addedRows.Dispose()
            If Not modifiedRows Is Nothing Then modifiedRows.Dispose()
        End Try
    End Sub
End Class
