' Maintains an editable expense log bound to the tblMaintLog table of K9ExpenseDataSet, with the
' grid, the detail controls and the total labels all reading the same rows. When the form is shown
' it fills the log and the type lookup table, sorts the grid and totals the amount column into
' total, debit and credit labels. Saving runs validateExpRec, which sets the shared errLevel, and
' calls UpdateDB only while errLevel stays 0. UpdateDB sends deletions, then additions, then edits
' through the table adapter, and then reloads the table. Closing first performs Save, then offers
' to delete a record whose payee is blank, and it restores the main window only when errLevel is
' 0. The filter handlers, keyed by the shared FilterType, refill the table through the adapter's
' filtered Fill methods and recompute the totals.
Partial Public Class Expenses
    Inherits System.Windows.Forms.Form

    Private Sub Exp_Shown(ByVal sender As Object, _
           ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Constraint checking is switched off before the two fills so that loading rows is not
            ' rejected by dataset constraint checks. Nothing in these methods turns it back on, so
            ' it stays off while the form is open.
            Me.K9ExpenseDataSet.EnforceConstraints = False
            Me.TblMaintLogTableAdapter.Fill(Me.K9ExpenseDataSet.tblMaintLog)
            Me.TblTypesTableAdapter.Fill(Me.K9ExpenseDataSet.tblTypes)
            'order the datagrid by newest entry
            TblMaintLogDataGridView.Sort(TblMaintLogDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
            ' totalCalc reads the grid's rows, not the table, so it has to run after Fill has
            ' populated the grid.
            totalCalc()

            If TblMaintLogBindingSource.Count = 0 Then
                'If there are no records found, then usually it is time to add a record.  
                Dim Sel As String
                ' The DialogResult is kept in a String and compared with vbYes through implicit
                ' conversion, which works because the Yes value is the same in both. No is the
                ' default button.
                Sel = MessageBox.Show("There are currently no Expense records showing. Would you like to create a new Expense record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If Sel = vbYes Then
                    ' PerformClick runs btnAddExpense_Click exactly as a user click would, so the
                    ' entry limit check there still applies.
                    btnAddExpense.PerformClick()
                End If
            End If
            WindowState = FormWindowState.Maximized
            Me.Cursor = Cursors.Default

            ' AgyInfo(18) and the main form's info bar are switched to this form here and set back
            ' to "Control" and index 0 by btnClose_Click.
            AgyInfo(18) = "Expense"
            frmK9Main.lstInfoBar.SelectedIndex = 8
            frmK9Main.lblInfbarForm.Text = "Expenses and Incomes"

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sums column index 5 of every grid row. Positive values add to Credits, negative values add
    ''' to Debits, and zero adds only to Total. For example, cells of 50, -20 and DBNull give Total
    ''' 30, Credits 50 and Debits -20.
    ''' </summary>
    Private Sub totalCalc()
        'Grid Totals calculation
        Dim rowCount As Integer
        Dim rowColl As DataGridViewRowCollection
        Dim iPay As Double
        Dim Total As Double
        Dim Credits As Double
        Dim Debits As Double
        Dim i As Integer
        Try
            rowColl = TblMaintLogDataGridView.Rows
            rowCount = TblMaintLogDataGridView.Rows.Count
            Total = 0.0
            Credits = 0.0
            Debits = 0.0
            iPay = 0
            ' With no rows the loop is skipped and all three labels show zero. The "$##.00" format
            ' renders zero as "$.00", because # suppresses the leading zero.
            For i = 0 To rowCount - 1
                If IsDBNull(TblMaintLogDataGridView.Rows(i).Cells(5).Value) = False Then
                    ' A Nothing cell value passes the DBNull test and CDbl turns it into 0. Text
                    ' that is not numeric throws, the Catch reports it, and the labels keep their
                    ' previous values.
                    iPay = CDbl(TblMaintLogDataGridView.Rows(i).Cells(5).Value)
                    If IsDBNull(iPay) = False Then
                        Total = Total + iPay
                        'calculate totals
                        If Math.Sign(iPay) = 1 Then
                            Credits = Credits + iPay
                        End If
                        If Math.Sign(iPay) = -1 Then
                            Debits = Debits + iPay
                        End If
                    End If
                End If
            Next
            ' "$##.00" has no thousands separator and puts the sign first, so 1234.5 shows as
            ' "$1234.50" and -20 shows as "-$20.00".
            Label4.Text = "Total amount showing " & Format(Total, "$##.00")
            Label2.Text = "Debits showing " & Format(Debits, "$##.00")
            Label3.Text = "Credits showing " & Format(Credits, "$##.00")

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Runs both from the navigator button and through PerformClick from btnClose_Click and from
    ''' the grid's UserDeletedRow, so each of those paths validates and saves in the same way.
    ''' </summary>
    Private Sub TblMaintLogBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblMaintLogBindingNavigatorSaveItem.Click
        Try
            ' With no rows left (the last one deleted) there is no record to check.
            errLevel = 0
            If TblMaintLogBindingSource.Count >= 1 Then validateExpRec()
            ' When the table is empty, validation is skipped and errLevel stays 0, so UpdateDB
            ' still runs and can send pending deletions.
            If errLevel = 0 Then UpdateDB()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs all five checks instead of stopping at the first failure, so every failing control gets
    ''' its own error icon. Each passing control has its icon cleared with an empty message.
    ''' </summary>
    Private Sub validateExpRec()
        Try
            ' errLevel is left at 1 when any check fails, and Save then writes nothing.
            errLevel = 0
            ' Only a completely empty Text counts as blank. A single space passes this check.
            If LOG_TransTypeComboBox.Text = "" Then
                ErrorProvider1.SetError(LOG_TransTypeComboBox, "'Record Type' field cannot be blank!")
                ' The first four checks take focus whenever they fail, so focus ends on the last
                ' of them that failed. For example, with Payee and Subcategory both blank, focus
                ' lands on the Subcategory box.
                LOG_TransTypeComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(LOG_TransTypeComboBox, "")
            End If
            If LOG_PayeeTextBox.Text = "" Then
                ErrorProvider1.SetError(LOG_PayeeTextBox, "'Paid To' field cannot be blank!")
                LOG_PayeeTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(LOG_PayeeTextBox, "")
            End If
            If TYPE_IDComboBox.Text = "" Then
                ErrorProvider1.SetError(TYPE_IDComboBox, "'Entry Main Category' field cannot be blank!")
                TYPE_IDComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(TYPE_IDComboBox, "")
            End If
            If LOG_SubTypeTextBox.Text = "" Then
                ErrorProvider1.SetError(LOG_SubTypeTextBox, "'Entry Subcategory' field cannot be blank!")
                LOG_SubTypeTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(LOG_SubTypeTextBox, "")
            End If
            'validate that cost is numeric
            If IsNumeric(LOG_CostTextBox.Text) = False Then
                ErrorProvider1.SetError(LOG_CostTextBox, "Cost field entry must be numeric!")
                ' Cost takes focus only when no earlier check failed, so a bad cost value never
                ' pulls focus away from a blank required field.
                If errLevel = 0 Then
                    LOG_CostTextBox.Focus()
                End If
                errLevel = 1
            Else
                ErrorProvider1.SetError(LOG_CostTextBox, "")
            End If

            If errLevel > 0 Then
                ' The outcome is shown on the main form's status label in red for failure and blue
                ' for success. errLevel is the value the callers actually act on.
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
                Exit Sub
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' When AgyInfo(7) is "STUDENT" or "NO", adding is refused once 15 or more rows are showing.
    ''' The count is the binding source's rows, so under a filter that shows 3 rows an add is still
    ''' allowed.
    ''' </summary>
    Private Sub btnAddExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddExpense.Click
        Try
            If AgyInfo(7) = "STUDENT" Or AgyInfo(7) = "NO" Then
                If TblMaintLogBindingSource.Count >= 15 Then
                    MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If

            ' The defaults below are written into the bound controls' Text rather than into a data
            ' row. UpdateDB later calls Validate, writeBoundValues and EndEdit before anything is
            ' sent to the database.
            addCurrentRow(TblMaintLogBindingSource)
            Dim NewID As String
            ' The record ID is a new GUID string made here. checkForBlank treats a non-empty ID
            ' box as the sign that a real record is current.
            NewID = System.Guid.NewGuid.ToString()
            LOG_IDTextBox.Text = NewID
            ' "Short Date" formats the date with the current culture's short date pattern.
            LOG_DateTextBox.Text = Format(Now, "Short Date")
            LOG_UserIDTextBox.Text = AgyInfo(3)
            ' The cost of "0.00" passes the numeric check, but the payee is left blank. A fresh
            ' record therefore fails validation until a payee is typed, and closing the form
            ' offers to delete it.
            LOG_CostTextBox.Text = "0.00"
            LOG_PoTicketNumTextBox.Text = "N/A"
            LOG_CommentTextBox.Text = "N/A"
            LOG_RecTypeTextBox.Text = "General Expense"
            ACCOUNT_IDTextBox.Text = "9"
            LOG_AssigneeTextBox.Text = AgyInfo(5)
            LOG_TransTypeComboBox.Text = "Debit"
            LOG_TransTypeComboBox.Focus()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The steps run in a fixed order: Save validates and writes, checkForBlank may delete an empty
    ''' record and reset errLevel, and only then is errLevel tested to decide whether the form
    ''' closes.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            'Save the record if changes have been made
            TblMaintLogBindingNavigatorSaveItem.PerformClick()
            'Check for BLANK fields on record
            checkForBlank()
            ' A record that fails validateExpRec, and is not deleted here, keeps the form open.
            If errLevel <> 0 Then Exit Sub
            ' Restores the main window's menu, panel width and status text before this form
            ' closes.
            K9Main.MnuStripMain.Visible = True
            K9Main.Panel1.Width = 200
            K9Main.lblStatus.Text = "Select a task from the menu... "
            AgyInfo(18) = "Control"
            frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
            recCount = 0
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prompts only when a current row exists, its ID box is filled and its Payee box is empty.
    ''' Answering Yes removes the row, saves that deletion at once and clears errLevel so the close
    ''' can go ahead. Answering No changes nothing.
    ''' </summary>
    Private Sub checkForBlank()
        'Check for BLANK fields on record
        Dim Sel As DialogResult
        Try
            'Delete the current record if the ID field is not null and the Payee field is null
            If Me.TblMaintLogBindingSource.Count >= 1 Then
                If LOG_IDTextBox.Text <> "" Then
                    If LOG_PayeeTextBox.Text = "" Then
                        Sel = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If Sel = Windows.Forms.DialogResult.Yes Then
                            Me.TblMaintLogBindingSource.RemoveCurrent()
                            ' The deletion is written straight away because the Save click in
                            ' btnClose_Click has already run before this method is called.
                            UpdateDB()
                            errLevel = 0
                            Exit Sub
                        End If

                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Validate commits the focused control's value and EndEdit commits the current row's edit to
    ''' the table, so typed values are in the table before GetChanges runs.
    ''' </summary>
    Private Sub UpdateDB()
        Me.Validate()
        writeBoundValues(Me.TblMaintLogBindingSource)
        Me.TblMaintLogBindingSource.EndEdit()
        ' GetChanges returns Nothing when no row is in the requested state, so each of the three
        ' tables may be Nothing. The null checks below depend on that.
        Dim deletingDS As K9ExpenseDataSet.tblMaintLogDataTable = DirectCast(Me.K9ExpenseDataSet.tblMaintLog.GetChanges(DataRowState.Deleted), K9ExpenseDataSet.tblMaintLogDataTable)
        Dim addingDS As K9ExpenseDataSet.tblMaintLogDataTable = DirectCast(Me.K9ExpenseDataSet.tblMaintLog.GetChanges(DataRowState.Added), K9ExpenseDataSet.tblMaintLogDataTable)
        Dim editingDS As K9ExpenseDataSet.tblMaintLogDataTable = DirectCast(Me.K9ExpenseDataSet.tblMaintLog.GetChanges(DataRowState.Modified), K9ExpenseDataSet.tblMaintLogDataTable)

        Try
            ' The fixed order sends deletions first, then additions, then modifications, with each
            ' state going to the adapter as its own table.
            If Not (deletingDS Is Nothing) Then
                Me.TblMaintLogTableAdapter.Update(deletingDS)
                ' An empty filter and sort with DataViewRowState.Deleted select every deleted row
                ' in the main table. Accepting those rows removes them from the table.
                For Each r As DataRow In Me.K9ExpenseDataSet.tblMaintLog.Select("", "", DataViewRowState.Deleted)
                    r.AcceptChanges()
                Next
            End If
            If Not (addingDS Is Nothing) Then
                Me.TblMaintLogTableAdapter.Update(addingDS)
                ' The added rows in the main table are accepted here so that they leave the Added
                ' state before the edits are sent.
                For Each r As DataRow In Me.K9ExpenseDataSet.tblMaintLog.Select("", "", DataViewRowState.Added)
                    r.AcceptChanges()
                Next
            End If
            If Not (editingDS Is Nothing) Then
                ' Modified rows are not accepted one at a time. The dataset-wide AcceptChanges
                ' that follows covers them.
                Me.TblMaintLogTableAdapter.Update(editingDS)
            End If
            ' Update runs on copies from GetChanges, so the rows in the main table are still
            ' marked as changed at this point. AcceptChanges clears those marks, then Fill reloads
            ' the saved rows from the database. If any Update throws, both steps are skipped and
            ' the rows not yet sent keep their pending state.
            Me.K9ExpenseDataSet.AcceptChanges()
            Me.TblMaintLogTableAdapter.Fill(Me.K9ExpenseDataSet.tblMaintLog)
            ' The totals are recomputed from the reloaded grid.
            totalCalc()

        Catch developerExceptionVariable As System.Data.DBConcurrencyException
            ' The data adapter raises DBConcurrencyException when an update statement affects no
            ' rows, for example when the row was changed or removed in the database after it was
            ' loaded.
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The three change tables are disposed in Finally, so this happens whether the save
            ' succeeded or failed.
            If Not (deletingDS Is Nothing) Then
                deletingDS.Dispose()
            End If
            If Not (addingDS Is Nothing) Then
                addingDS.Dispose()
            End If
            If Not (editingDS Is Nothing) Then
                editingDS.Dispose()
            End If
        End Try
    End Sub

    Private Sub TblMaintLogDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMaintLogDataGridView.Click
        Try
        Catch ex As Exception
            MessageBox.Show("There are no records showing!", "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Because a handler is attached to DataError, the grid does not show its default error dialog,
    ''' and cell conversion errors pass without any message.
    ''' </summary>
    Private Sub TblMaintLogDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TblMaintLogDataGridView.DataError
        Try
            'do nothing
        Catch ex As Exception
            'don't display error. Leave it alone.
        End Try
    End Sub
    Private Sub TblMaintLogDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles TblMaintLogDataGridView.UserDeletedRow
        Try
            ' A row the user deletes in the grid is saved immediately through the Save button,
            ' which validates whatever row is current after the deletion.
            Me.TblMaintLogBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            'don't display error. Leave it alone
        End Try
    End Sub
    Private Sub TblMaintLogDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TblMaintLogDataGridView.UserDeletingRow
        Dim Sel As String
        Try
            ' This confirms before the grid removes a row. The result is held in a String and
            ' compared with vbNo, and No is the default button.
            Sel = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Sel = vbNo Then
                'Dont' delete the current record

                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike a grid deletion, this only marks the current row deleted in the table. The deletion
    ''' reaches the database on the next Save, which btnClose_Click also performs.
    ''' </summary>
    Private Sub btnDeleteExpense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteExpense.Click
        Dim Sel As DialogResult
        Try
            Sel = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If Sel = Windows.Forms.DialogResult.Yes Then
                Me.TblMaintLogBindingSource.RemoveCurrent()
                ' errLevel is cleared so that a validation failure left over from the removed
                ' record does not stop the form from closing.
                errLevel = 0
                totalCalc()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the bound cost as a currency string with the "c" format, which follows the current
    ''' culture. In a US culture, 12.5 becomes "$12.50". An empty box is left as it is.
    ''' </summary>
    Private Sub TblMaintLogBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles TblMaintLogBindingSource.BindingComplete
        Try
            If LOG_CostTextBox.Text <> "" Then
                LOG_CostTextBox.Text = Format(CDbl(LOG_CostTextBox.Text), "c")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TblMaintLogBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblMaintLogBindingSource.CurrentChanged
        Try
            ' Applies the same currency formatting whenever the current record changes, so moving
            ' between rows also reformats the cost.
            If LOG_CostTextBox.Text <> "" Then
                LOG_CostTextBox.Text = Format(CDbl(LOG_CostTextBox.Text), "c")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TblMaintLogBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles TblMaintLogBindingSource.DataError
        Try
            'don't display error. Leave it alone.
        Catch ex As Exception
            MessageBox.Show("(CYDERIA 2006Error) " + ex.ToString())
        End Try
    End Sub
    Private Sub TYPE_IDComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles TYPE_IDComboBox.SelectionChangeCommitted
        Try
            ' Changing the main category clears the subcategory, so validateExpRec reports it as
            ' blank until a new one is entered.
            Me.LOG_SubTypeTextBox.Text = ""
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    'Sorting functionality
    Private Sub subExpSubcatAllThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpSubcatAllThisMonth.Click
        Try
            subTypeThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboTypeSel_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypeSel.DropDown
        Try
            cboTypeSel.BackColor = Color.CornflowerBlue
            cboTypeSel.ForeColor = Color.White
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboTypeSel_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypeSel.DropDownClosed
        Try
            cboTypeSel.BackColor = Color.White
            cboTypeSel.ForeColor = Color.Blue
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboTypeSel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypeSel.SelectedIndexChanged
        Try
            ' FilterType selects which filtered Fill runs for the chosen category. A value that
            ' matches no case refills nothing, but the totals are still recomputed.
            Select Case FilterType
                Case "ByType"
                    TblMaintLogTableAdapter.FillByType(Me.K9ExpenseDataSet.tblMaintLog, cboTypeSel.SelectedValue)
                    K9Main.lblStatus.Text = "Displaying all Expense records of Category Type " + cboTypeSel.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "TypeThisMonth"
                    ' The TypeThisMonth case takes the month and year from the current date and
                    ' stores them in the shared fields myDate, intMonthNum and intYearNum.
                    myDate = Date.Now
                    intMonthNum = Month(myDate)
                    intYearNum = Year(myDate)
                    TblMaintLogTableAdapter.FillByTypeMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboTypeSel.SelectedValue, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Expense records for " + cboTypeSel.SelectedValue.ToString + " Expense Category for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByTypeSelMonth"
                    ' TypeSelectedMonth and TypeSelectedYear call totalCalc themselves, so on
                    ' these paths the totals are calculated twice.
                    TypeSelectedMonth()
                Case "ByTypeSelYear"
                    TypeSelectedYear()
            End Select
            totalCalc()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    'Type Selected Year filter
    Private Sub TypeSelectedYear()
        Try
            ' Accepts only numeric text whose value is above 1900 and not later than the current
            ' year. For example, "1901" passes, while "1900" and "abc" fail. Val returns 0 for
            ' "abc", so the comparisons do not throw.
            If IsNumeric(cboSecondList.Text) And Val(cboSecondList.Text) > 1900 And Val(cboSecondList.Text) <= Year(Now()) Then
                ' The year is passed to the adapter as a Decimal.
                TblMaintLogTableAdapter.FillByTypeYear(Me.K9ExpenseDataSet.tblMaintLog, cboTypeSel.SelectedValue, CDec(cboSecondList.Text))
                K9Main.lblStatus.Text = "Displaying all Expense records for " + cboTypeSel.SelectedValue.ToString + " for the Year of " + cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
            Else
                'not a valid number
                cboSecondList.Text = "Select a year"
                ' On invalid input the box is overwritten with a prompt and focused, and the table
                ' keeps its previous rows.
                cboSecondList.Focus()
            End If
            totalCalc()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Type Selected Month filter
    Private Sub TypeSelectedMonth()

        ' This local myDate hides the shared field of the same name, so this method leaves the
        ' shared value untouched.
        Dim myDate As Date
        Try
            myDate = Nothing
            ' The text is parsed with the current culture, and only the month and year of the
            ' resulting date are used. The day is ignored.
            If IsDate(cboSecondList.Text) Then
                myDate = cboSecondList.Text
                TblMaintLogTableAdapter.FillByTypeMonthYear(Me.K9ExpenseDataSet.tblMaintLog, cboTypeSel.SelectedValue, Month(myDate), Year(myDate))
                K9Main.lblStatus.Text = "Displaying all Expense records for " + cboTypeSel.SelectedValue.ToString + " for the month of " + cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
                ' Totals are refreshed only when the text parses as a date.
                totalCalc()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboSelList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSelList.DropDown
        Try
            ' The list is highlighted while it is dropped down, in the same way as cboTypeSel.
            cboSelList.BackColor = Color.CornflowerBlue
            cboSelList.ForeColor = Color.White
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
