' Drives the expense form's record filters, its entry-field checks and lookups, and the export of
' records to a separate home database. Filter menu handlers set the shared FilterType string, show
' the combo boxes that filter needs and fill them. cboSecondList_TextChanged later reads
' FilterType to choose which table-adapter query reloads K9ExpenseDataSet.tblMaintLog. The export
' menu items run exportBackup first and then exportUseRecs, which walks the rows now loaded in the
' grid and copies them by LOG_ID into the database whose path is AgyInfo(13). Status text goes to
' K9Main.lblStatus, and most steps catch errors and show them in a message box.
Imports System.Data.SqlTypes
Imports System.Data.OleDb
Imports System.IO
Imports System.Data.Odbc
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop
Partial Public Class Expenses
   Inherits System.Windows.Forms.Form

   Private Sub fillYearList()
      ' fill cboSecondList for selecting a year
      Dim theCurrentYear As Integer = Year(Date.Now) - 10
      Dim i As Integer
      Dim displayYear As Integer
      Try
         ' Clearing first keeps repeated menu clicks from adding the same years again.
         Me.cboSecondList.Items.Clear()
         For i = theCurrentYear To theCurrentYear + 10
            displayYear = i
            cboSecondList.Items.Add(displayYear)
         Next

      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub subExpAllSelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpAllSelYr.Click
      Try
         cboSecondList.Visible = True
         cboTypeSel.Visible = False
         cboSelList.Visible = False
         Me.cboSelList.Items.Clear()
         Me.cboSecondList.Text = "Select a Year"
         ' FilterType is the shared switch that cboSecondList_TextChanged reads whenever the
         ' second list's text changes.
         FilterType = "BySelYear"
         fillYearList()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub
   Private Sub subExpAllSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpAllSelMonth.Click

      Try
         cboSecondList.Visible = True
         cboTypeSel.Visible = False
         cboSelList.Visible = False
         Me.cboSelList.Items.Clear()
         ' Setting this prompt raises TextChanged before FilterType is updated on the next line,
         ' so that event is handled under the previous filter type. The date cases ignore it
         ' because IsDate rejects the prompt text.
         Me.cboSecondList.Text = "Type 'Month/Year'"
         FilterType = "BySelMonth"
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub CurrentMonth()

      Try
         ' Month and year come from the system clock, and the table is reloaded with only that
         ' month's rows.
         myDate = Date.Now
         intMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myDate)
         intYearNum = Microsoft.VisualBasic.DateAndTime.Year(myDate)
         Me.TblMaintLogTableAdapter.FillByMonthYear(Me.K9ExpenseDataSet.tblMaintLog, intMonthNum, intYearNum)
         K9Main.lblStatus.Text = "Displaying all Expense records for the current month. "
         K9Main.lblStatus.ForeColor = Color.Blue
         ' totalCalc runs after the fill so the totals match the rows just loaded.
         Me.totalCalc()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub subExpAllThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpAllThisMonth.Click
      Try
         cboSelList.Items.Clear()
         cboSelList.Text = "All current month"
         cboSelList.Visible = False
         cboSecondList.Visible = False
         cboTypeSel.Visible = False
         ' The filter combos are hidden because the current-month view needs no further selection.
         CurrentMonth()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub ShowAllRecords()

      Try
         Me.cboSelList.Items.Clear()
         Me.cboSelList.Text = ""
         ' Fill reloads the whole table with no filter, replacing whatever rows a filtered query
         ' had loaded.
         Me.TblMaintLogTableAdapter.Fill(Me.K9ExpenseDataSet.tblMaintLog)
         K9Main.lblStatus.Text = "Displaying all Expense records."
         K9Main.lblStatus.ForeColor = Color.Blue
         Me.totalCalc()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub subExpAllFor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpAllFor.Click
      Try
         cboSecondList.Visible = False
         cboTypeSel.Visible = False
         cboSelList.Visible = True
         Me.cboSelList.Items.Clear()
         Me.cboSelList.Text = "Make a Selection"
         ' "ByFor" is the filter type in effect while the user picks from the list that
         ' fillForList fills.
         FilterType = "ByFor"
         fillForList()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub subExpPaidtoAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subExpPaidtoAll.Click
      Try
         cboSecondList.Visible = False
         cboSelList.Visible = True
         Me.cboSelList.Text = "Make a Selection"
         ' Unlike the other filter menus, this one leaves cboTypeSel as it is. fillPaidToList
         ' clears and refills cboSelList itself.
         FilterType = "ByPaidTo"
         fillPaidToList()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   ''' <summary>
   ''' Reads payees straight from the shared ExpenseConnection, not through the dataset, and adds
   ''' them to cboSelList.
   ''' </summary>
   Private Sub fillPaidToList()
      Dim thisPaidtoReader As OleDbDataReader
      Dim thisPaidtoCmd As New OleDbCommand
      Try
         Me.cboSelList.Items.Clear()
         Module1.ConnectToExpense()
         thisPaidtoCmd.Connection = ExpenseConnection
         ' DISTINCT drops repeats and ORDER BY sorts them, so a payee on twenty records appears
         ' once. Null payees are left out.
         thisPaidtoCmd.CommandText = "Select DISTINCT Log_Payee FROM tblMaintLog WHERE (((Log_Payee) Is Not Null))ORDER BY Log_Payee; "
         thisPaidtoReader = thisPaidtoCmd.ExecuteReader()
         While thisPaidtoReader.Read()
            Me.cboSelList.Items.Add(thisPaidtoReader.Item("Log_Payee"))
         End While
         ' The reader is closed before the connection it reads from.
         thisPaidtoReader.Close()
         ExpenseConnection.Close()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

      End Try
   End Sub

   ''' <summary>
   ''' Runs on every text change, including each keystroke, so a query runs only once the text
   ''' parses as a date. The month and year go with cboSelList.Text to the query chosen by
   ''' FilterType.
   ''' </summary>
   Private Sub cboSecondList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.TextChanged
      Dim myThisSekDate As Date, thisMonthNum As Integer, thisYearNum As Integer

      Try
         ' myThisSekDate starts as the default Date and is replaced only when the text parses.
         myThisSekDate = New Date()
         Select Case Me.FilterType
            Case "ByForSelMonth"
               If IsDate(cboSecondList.Text) Then
                  ' The string converts to a Date implicitly, under the current culture. Text that
                  ' parses to any day in March of year Y gives 3 and Y, because the day part is
                  ' dropped.
                  myThisSekDate = cboSecondList.Text
                  thisMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myThisSekDate)
                  thisYearNum = Microsoft.VisualBasic.DateAndTime.Year(myThisSekDate)
                  ' The first list's selection and the typed month both narrow the rows.
                  Me.TblMaintLogTableAdapter.FillByForMonthYear( _
                        Me.K9ExpenseDataSet.tblMaintLog, _
                        cboSelList.Text, _
                         thisMonthNum, _
                         thisYearNum)
                  K9Main.lblStatus.Text = "Displaying all Expense records for the month of " & cboSecondList.Text & " for " & cboSelList.Text
                  K9Main.lblStatus.ForeColor = Color.Blue
                  K9Main.lblStatus.ForeColor = Color.Blue
               End If
            Case "ByTypeSelMonth"
               ' This case hands off to TypeSelectedMonth without the IsDate check the other cases
               ' make.
               TypeSelectedMonth()
            Case "BySubTypeSelMonth"
               If IsDate(cboSecondList.Text) Then
                  myThisSekDate = cboSecondList.Text
                  thisMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myThisSekDate)
                  thisYearNum = Microsoft.VisualBasic.DateAndTime.Year(myThisSekDate)
                  ' Same as the case above, but cboSelList.Text is passed as a subtype filter.
                  Me.TblMaintLogTableAdapter.FillBySubtypeMonthYear( _
                        Me.K9ExpenseDataSet.tblMaintLog, _
                        cboSelList.Text, _
                         thisMonthNum, _
                         thisYearNum)
                  K9Main.lblStatus.Text = "Displaying all " & cboSelList.Text & " Expense records for the month of " + cboSecondList.Text
                  K9Main.lblStatus.ForeColor = Color.Blue
               End If

            Case "BySelMonth"
               If IsDate(cboSecondList.Text) Then
                  myThisSekDate = cboSecondList.Text
                  thisMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myThisSekDate)
                  thisYearNum = Microsoft.VisualBasic.DateAndTime.Year(myThisSekDate)
                  ' Month and year alone filter here; cboSelList is not used.
                  Me.TblMaintLogTableAdapter.FillByMonthYear(Me.K9ExpenseDataSet.tblMaintLog, thisMonthNum, thisYearNum)
                  K9Main.lblStatus.Text = "Displaying all Expense records for the month of " + cboSecondList.Text
                  K9Main.lblStatus.ForeColor = Color.Blue
               End If

            ' Any other FilterType value, such as "ByFor" or "ByPaidTo", runs no query here.
            Case Else

         End Select
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
         Exit Sub
      End Try
   End Sub

   Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
      Try
         ' Gpass is set to the target combo's name before listMaint opens modally.
         Gpass = "TYPE_IDComboBox"
         Dim maintListForm As New listMaint()
         maintListForm.ShowDialog()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub
   Private Sub BbtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BbtnOk.Click
      Try
         ' Only the start of the calendar selection is used. A single-day click makes Start that
         ' day.
         DateRem = Me.MonthCalendar1.SelectionRange.Start
         Me.LOG_DateTextBox.Text = DateRem
         DateRem = Nothing
         ' The date panel is collapsed back to height 17 and hidden until it is opened again.
         Me.Panel1.Height = 17
         Me.Panel1.Visible = False
         ' Moving focus to the cost box raises LOG_CostTextBox_Enter, so the transaction-type
         ' check runs right after a date is picked.
         Me.LOG_CostTextBox.Focus()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
      Try
         Me.Panel1.Height = 17
         Me.Panel1.Visible = False
         ' Cancel leaves the date text unchanged and returns focus to the date box.
         Me.LOG_DateTextBox.Focus()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub
   Private Sub LOG_CostTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_CostTextBox.Enter
      Try
         ' Cost entry is allowed only when the type is exactly "Credit" or "Debit", because the
         ' Leave handler's sign rule depends on it.
         If Me.LOG_TransTypeComboBox.Text <> "Credit" And Me.LOG_TransTypeComboBox.Text <> "Debit" Then
            MessageBox.Show("The Transaction Type must be either 'Debit' or 'Credit'.", "Selection required", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The type box is cleared and refocused, so the user must choose a type before typing
            ' a cost.
            Me.LOG_TransTypeComboBox.Text = ""
            Me.LOG_TransTypeComboBox.Focus()
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

   End Sub


   Private Sub LOG_CostTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_CostTextBox.Leave
      Try
         ' An empty or non-numeric box is skipped, because CDbl would throw; Save's validateExpRec
         ' reports it.
         If Not IsNumeric(Me.LOG_CostTextBox.Text) Then
         Else
            ' Math.Sign is -1 only for negatives, so a Debit that is zero or positive is negated.
            ' For example, 25 becomes -25, and -25 stays as it is. Credit amounts keep whatever
            ' sign was typed.
            If Me.LOG_TransTypeComboBox.Text = "Debit" And Math.Sign(CDbl(Me.LOG_CostTextBox.Text)) <> -1 Then
               Me.LOG_CostTextBox.Text = CStr(CDbl(Me.LOG_CostTextBox.Text) * -1)
            End If
            ' Format "c" writes the amount in the current culture's currency form.
            Me.LOG_CostTextBox.Text = Format(CDbl(Me.LOG_CostTextBox.Text), "c")
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub LOG_SubTypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_SubTypeTextBox.DoubleClick, LOG_SubTypeTextBox.Enter
      ' The lookup opens only when opensList returns True for this sender and event.
      If Not opensList(sender, e) Then Exit Sub
      ' Opens lookup.vb
      Try
         ' A subtype lookup needs a main category first; an empty TYPE_IDComboBox shows a prompt
         ' instead.
         If Me.TYPE_IDComboBox.Text <> "" Then
            Gpass = "LOG_SubTypeTextBox"
            Dim subtypeLookUpForm As New LookUp
            subtypeLookUpForm.ShowDialog()
            ' Forms shown with ShowDialog are not disposed on close, so Dispose releases the
            ' lookup once it returns.
            subtypeLookUpForm.Dispose()
         Else
            MessageBox.Show("Please select a 'Main Category Type' first'")
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub LOG_PayeeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_PayeeTextBox.DoubleClick, LOG_PayeeTextBox.Enter
      If Not opensList(sender, e) Then Exit Sub
      Try
         Gpass = "expenses"
         Dim ContactsForm As New Contacts()
         ' The insert button is shown so the contacts dialog can be used to pick a payee.
         ContactsForm.btnInsert.Visible = True
         ContactsForm.ShowDialog()

      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub
   Private Sub LOG_AssigneeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_AssigneeTextBox.DoubleClick, LOG_AssigneeTextBox.Enter
      If Not opensList(sender, e) Then Exit Sub
      Try
         Gpass = "LOG_AssigneeTextBox"
         Dim LU As New LookUp
         LU.ShowDialog()
         LU.Dispose()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try

   End Sub

   Private Sub LOG_UserIDTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_UserIDTextBox.DoubleClick, LOG_UserIDTextBox.Enter
      If Not opensList(sender, e) Then Exit Sub
      Try
         Gpass = "LOG_UserIDTextBox"
         Dim LU As New LookUp
         LU.ShowDialog()
         LU.Dispose()
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub


   Private Sub TYPE_IDComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TYPE_IDComboBox.Leave
      Try
         ' SelectedValue is Nothing when the text matches no list item. The prompt is put back and
         ' focus stays in the box.
         If Me.TYPE_IDComboBox.SelectedValue Is Nothing Then
            Me.TYPE_IDComboBox.Text = "Select from the list"
            Me.TYPE_IDComboBox.Focus()
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
      Try
         ' The button caption doubles as the toggle state, so changing either caption string
         ' elsewhere breaks this switch.
         Select Case btnPreview.Text
            Case "View Report"
               ReportViewer1.Visible = True
               ReportViewer1.Dock = DockStyle.Fill
               ' The report is refreshed each time it opens so it reflects the rows now loaded.
               ReportViewer1.RefreshReport()
               Me.TblMaintLogDataGridView.Visible = False
               btnPreview.Text = "Close Report"
               Me.Label1.Text = "Displaying a printable report."
            Case "Close Report"
               ReportViewer1.Visible = False
               Me.TblMaintLogDataGridView.Visible = True
               btnPreview.Text = "View Report"
               Me.Label1.Text = "Listing of Current Income and Expenditure Records"
         End Select
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub btnSynchHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSynchHome.Click
      ' This enables the "Synch with Oracle" option when it is turned on in the settings.
      Try
         ' The menu item is only ever shown here, never hidden again.
         If My.Settings.ShowOracleFunc = True Then
            Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = True
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   Private Sub ExportNewRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToolStripMenuItem.Click
      ' this procedure backs up the current data, then exports the new records
      Try
         ' The backup runs first, and an exception from it reaches the catch, so the export is
         ' skipped.
         exportBackup()
         ' exportMessage becomes the caption of the confirmation box in exportUseRecs.
         exportMessage = "** Export New Expense Records **"
         exportUseRecs("new")
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

   ''' <summary>
   ''' Copies rows to the home database one LOG_ID at a time by stepping the binding navigator
   ''' through the grid. "all" deletes any matching home row and then inserts the local copy. "new"
   ''' inserts only the rows the home database lacks. Any other exptype exports nothing.
   ''' </summary>
   Private Sub exportUseRecs(ByVal exptype As String)
      Dim dbconn As System.Data.OleDb.OleDbConnection
      Dim strConn, strProvider As String
      Dim aThisTable As String, i As Integer
      Dim appcmd1 As OleDbCommand = New OleDbCommand()
      Dim appcmd2 As OleDbCommand = New OleDbCommand()
      Dim trecords As DialogResult
      Dim thisRecReader As OleDbDataReader

      ' This connection opens the home database at AgyInfo(13) and is used only to look up and
      ' delete rows there.
      strProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AgyInfo(13) & ";Jet OLEDB:Database Password=DB_PASSWORD;"
      dbconn = New System.Data.OleDb.OleDbConnection(strProvider)
      strConn = "MS Access;Database=" & AgyInfo(13) & ";pwd=DB_PASSWORD"
      i = 0
      Try
         ' An empty path exports nothing and shows a warning instead.
         If AgyInfo(13) <> "" Then
            ' The count shown is the number of rows the last filter loaded, so only the records
            ' now displayed are exported.
            trecords = MessageBox.Show("You have chosen to export (" & CStr(TblMaintLogBindingSource.Count) & ") records to " & AgyInfo(13) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If trecords = DialogResult.OK Then
               Cursor.Current = Cursors.WaitCursor
               ' Moving to the first row makes CurrentRow follow the loop as the navigator moves
               ' to the next row.
               BindingNavigatorMoveFirstItem.PerformClick()
               ' The upper bound is read once at the start. Each pass handles the grid's current
               ' row, not row j.
               For j As Integer = 0 To TblMaintLogBindingSource.Count - 1
                  ' The first text column's cell value is used as the LOG_ID key.
                  aThisTable = TblMaintLogDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value
                  ' The connection is opened for each row and closed again within that pass,
                  ' because calling Open on an already open connection throws.
                  dbconn.Open()
                  appcmd1.Connection = dbconn
                  appcmd1.CommandText = "Select * FROM tblMaintLog WHERE LOG_ID = ?; "
                  appcmd1.Parameters.Clear()
                  ' OleDb parameters bind by position to each "?", and If turns a Nothing cell
                  ' into an empty string.
                  appcmd1.Parameters.AddWithValue("@LOG_ID", If(aThisTable, ""))
                  thisRecReader = appcmd1.ExecuteReader()

                  Select Case exptype
                     Case "all"
                        ' In "all" mode an existing home row is deleted first, so the insert below
                        ' replaces it instead of duplicating it.
                        If thisRecReader.HasRows Then
                           K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & TblMaintLogBindingNavigator.BindingSource.Position.ToString & "."
                           ' DoEvents lets the status label repaint during the long loop.
                           Application.DoEvents()
                           appcmd2.Connection = dbconn
                           appcmd2.CommandText = "DELETE tblMaintLog.* FROM tblMaintLog " _
                            & "WHERE LOG_ID = ?; "
                           appcmd2.Parameters.Clear()
                           appcmd2.Parameters.AddWithValue("@LOG_ID", If(aThisTable, ""))
                           appcmd2.ExecuteNonQuery()
                        End If

                        thisRecReader.Close()
                        dbconn.Close()
                        K9Main.lblStatus.Text = "Exporting Item # " & TblMaintLogBindingNavigator.BindingSource.Position.ToString & "."
                        Application.DoEvents()
                        ConnectToExpense()
                        appcmd2.Connection = ExpenseConnection
                        ' The bracketed database prefix makes the local connection insert into the
                        ' home file, copying the row across in one statement.
                        appcmd2.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(13) & ";PWD=DB_PASSWORD].tblMaintLog " _
                         & "Select * FROM tblMaintLog WHERE LOG_ID = ?; "
                        appcmd2.Parameters.Clear()
                        appcmd2.Parameters.AddWithValue("@LOG_ID", If(aThisTable, ""))
                        appcmd2.ExecuteNonQuery()
                        ExpenseConnection.Close()
                        ' i counts inserted rows only.
                        i += 1
                     Case "new"
                        ' In "new" mode the insert runs only when the lookup found no home row
                        ' with this LOG_ID.
                        If Not thisRecReader.HasRows Then
                           K9Main.lblStatus.Text = "Exporting Item # " & TblMaintLogBindingNavigator.BindingSource.Position.ToString & "."
                           Application.DoEvents()
                           ConnectToExpense()
                           appcmd2.Connection = ExpenseConnection
                           appcmd2.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(13) & ";PWD=DB_PASSWORD].tblMaintLog " _
                            & "Select * FROM tblMaintLog WHERE LOG_ID = ?; "
                           appcmd2.Parameters.Clear()
                           appcmd2.Parameters.AddWithValue("@LOG_ID", If(aThisTable, ""))
                           appcmd2.ExecuteNonQuery()
                           ExpenseConnection.Close()
                           i += 1
                        End If
                        thisRecReader.Close()
                        dbconn.Close()
                  End Select
                  ' Moving to the next row changes CurrentRow for the next pass.
                  BindingNavigatorMoveNextItem.PerformClick()

               Next
               K9Main.lblStatus.Text = "Export complete!"
               Application.DoEvents()
               ' With 5 rows shown and 2 already at home, "new" reports 3 and "all" reports 5.
               MessageBox.Show("(" & CStr(i) & ") Records exported to " & AgyInfo(13), "Exportation Complete!")
               BindingNavigatorMoveFirstItem.PerformClick()
               i = 0
               exptype = Nothing
            Else
               MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
            End If
            Cursor.Current = Cursors.Default
         Else
            MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", _
                            "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Warning)
         End If
      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Finally
         ' Runs on success, cancel or error, so both commands are disposed and both connections
         ' end up closed.
         If Not appcmd1 Is Nothing Then
            appcmd1.Dispose()
         End If
         If Not appcmd2 Is Nothing Then
            appcmd2.Dispose()
         End If
         If Not dbconn Is Nothing Then
            If dbconn.State = ConnectionState.Open Then
               dbconn.Close()
            End If
            dbconn.Dispose()
         End If
         ' ExpenseConnection is module-level and shared, so it is closed here if an error left it
         ' open.
         If Not ExpenseConnection Is Nothing AndAlso ExpenseConnection.State = ConnectionState.Open Then
            ExpenseConnection.Close()
         End If
         strProvider = Nothing
         strConn = Nothing
         aThisTable = Nothing
         i = 0

      End Try
   End Sub

   Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
      Try
         exportBackup()
         exportMessage = "** Export and Overwrite Expense Records **"
         ' "all" overwrites matching home records.
         exportUseRecs("all")

      Catch ex As Exception
         MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
      End Try
   End Sub

End Class
