' Usage records are browsed, filtered, added and deleted here, with every filter reading and
' writing the shared AgyInfo array. Menu handlers run a setup routine, seed default selections
' into AgyInfo(20) and AgyInfo(21) and usually fill the grid at once. Later combo changes go
' through CboSelList_SelectedIndexChanged, which uses the mode string in AgyInfo(19) to choose a
' fill routine. Each fill routine reloads WELDEFENDataSet.USEMain through one USEMainTableAdapter
' query, updates K9Main's status label and calls ReportFiller when reportOpen is set. Deletions
' from the button or from the grid are saved with SaveList, and adding a record hands control to a
' new UseForm before this form closes.
Partial Public Class Usage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts as the central dispatcher for every filter mode. AgyInfo(19) names the active mode, and
    ''' the combo text is copied into AgyInfo(20) or AgyInfo(21) before the matching fill routine
    ''' runs. The fill routine reads its filter from those slots, so the copy must come first. Any
    ''' text other than the listed mode strings does nothing.
    ''' </summary>
    Private Sub CboSelList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboSelList.SelectedIndexChanged
        Try
            If AgyInfo(19) = "ByHandler" Then
                If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                    ' An empty combo or the placeholder text falls back to AgyInfo(3), which the
                    ' delete check also compares against the record's handler column.
                    AgyInfo(20) = AgyInfo(3)
                ElseIf CboSelList.Text = "All Users" Then
                    AgyInfo(20) = "All Users"
                    ' "All Users" switches to the unfiltered fill and returns early, so byHandler
                    ' is skipped.
                    ShowAllRecords()
                    Exit Sub
                Else
                    AgyInfo(20) = CboSelList.Text
                End If
                byHandler()
            ElseIf AgyInfo(19) = "ByHandlerSelMonth" Then
                If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                    ' The month and year handler modes keep the handler in AgyInfo(21) instead of
                    ' AgyInfo(20).
                    AgyInfo(21) = AgyInfo(3)
                ElseIf CboSelList.Text = "All Users" Then
                    AgyInfo(21) = "All Users"
                    bySelMonth()
                    Exit Sub
                Else
                    AgyInfo(21) = CboSelList.Text
                End If
                HandlerSelectedMonth()
            ElseIf AgyInfo(19) = "ByHandlerSelYear" Then
                If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                    AgyInfo(21) = AgyInfo(3)
                ElseIf CboSelList.Text = "All Users" Then
                    AgyInfo(21) = "All Users"
                    bySelYear()
                    Exit Sub
                Else
                    AgyInfo(21) = CboSelList.Text
                End If
                HandlerSelectedYear()
            ElseIf AgyInfo(19) = "ByK9" Then
                ' The K9 modes do not replace placeholder text, so the combo text becomes the
                ' filter as it stands.
                AgyInfo(20) = CboSelList.Text
                byK9()
            ElseIf AgyInfo(19) = "ByType" Then
                ' In the type modes the combo holds the type, which goes in AgyInfo(21). The
                ' handler chosen earlier in AgyInfo(20) then decides between the all-users query
                ' and the per-handler query.
                AgyInfo(21) = CboSelList.Text
                If AgyInfo(20) = "All Users" Then
                    byTypeShowAll()
                    Exit Sub
                Else
                    byType()
                End If
            ElseIf AgyInfo(19) = "ByTypeSelMonth" Then
                AgyInfo(21) = CboSelList.Text
                If AgyInfo(20) = "All Users" Then
                    byTypeSelMonthAll()
                    Exit Sub
                Else
                    TypeSelectedMonth()
                End If
            ElseIf AgyInfo(19) = "ByTypeSelYear" Then
                AgyInfo(21) = CboSelList.Text
                If AgyInfo(20) = "All Users" Then
                    byTypeSelYearAll()
                    Exit Sub
                Else
                    TypeSelectedYear()
                End If
            ElseIf AgyInfo(19) = "K9ThisMonth" Then
                AgyInfo(20) = CboSelList.Text
                K9ThisMonth()
            ElseIf AgyInfo(19) = "HandlerThisMonth" Then
                ' Only the placeholder text is replaced here. Unlike ByHandler, an empty combo
                ' text passes through unchanged.
                If CboSelList.Text = "Select a Handler" Then
                    AgyInfo(20) = AgyInfo(3)
                ElseIf CboSelList.Text = "All Users" Then
                    ' CurrentMonth does not read AgyInfo(20), so setting "All Users" after the
                    ' fill does not change the query it runs.
                    CurrentMonth()
                    AgyInfo(20) = "All Users"
                    Exit Sub
                Else
                    AgyInfo(20) = CboSelList.Text
                End If
                HandlerThisMonth()
            ElseIf AgyInfo(19) = "TypeThisMonth" Then
                AgyInfo(21) = CboSelList.Text
                If AgyInfo(20) = "All Users" Then
                    byTypeShowAllThisMonth()
                    Exit Sub
                Else
                    bytypeThisMonth()
                End If
            ElseIf AgyInfo(19) = "ByK9SelMonth" Then
                AgyInfo(20) = CboSelList.Text
                K9SelectedMonth()
            ElseIf AgyInfo(19) = "ByK9SelYear" Then
                AgyInfo(20) = CboSelList.Text
                K9SelectedYear()
            ElseIf AgyInfo(19) = "ByEnteredDateByHandler" Then
                If CboSelList.Text = "Select a Handler" Then
                    AgyInfo(20) = AgyInfo(3)
                ElseIf CboSelList.Text = "All Users" Then
                    byEnteredDateAll()
                    AgyInfo(20) = "All Users"
                    Exit Sub
                Else
                    AgyInfo(20) = CboSelList.Text
                End If
                byEnteredDateByHandler()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' Returns the main window to its menu state before this form closes: the panel is
            ' resized, the menu strip is shown, the info bar is reset and AgyInfo(18) is set to
            ' "Control".
            K9Main.Panel1.Width = 200
            K9Main.lblStatus.Text = "Select a task from the menu... "
            K9Main.MnuStripMain.Visible = True
            ' recCount is cleared so the entry limit in btnAddNewUsage_Click starts from zero next
            ' time.
            recCount = 0
            AgyInfo(18) = "Control"
            frmK9Main.lstInfoBar.SelectedIndex = 0
            frmK9Main.lblInfbarForm.Text = "Main Menu"
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddNewUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNewUsage.Click
        Try
            ' Only when AgyInfo(7) is "STUDENT" or "NO" is the record count capped. With recCount
            ' at 19 the add goes ahead; at 20 or more it is refused.
            If AgyInfo(7) = "STUDENT" Or AgyInfo(7) = "NO" Then
                If recCount >= 20 Then
                    MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
            Dim NewUseForm As New UseForm
            ' InfoPass and FirstSave are set before Show, so they already hold these values when
            ' the new form starts.
            InfoPass = "new"
            FirstSave = True
            NewUseForm.WindowState = FormWindowState.Maximized
            ' The new form opens maximised inside K9Main, and then this form closes.
            NewUseForm.MdiParent = K9Main
            NewUseForm.Show()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills CboSelList with each distinct, non-null usage type in sorted order, replacing whatever
    ''' list was there before.
    ''' </summary>
    Private Sub fillUseTypes()
        Try
            CboSelList.Items.Clear()
            connectToDB()
            Dim myReader As System.Data.OleDb.OleDbDataReader
            Dim myCommand As New OleDb.OleDbCommand


            myCommand.Connection = K9Connection
            myCommand.CommandType = System.Data.CommandType.Text
            myCommand.CommandText = "Select DISTINCT UseType_Type" & _
            " FROM usagetypes WHERE (((UseType_Type) Is Not Null))" & _
            "ORDER BY UseType_Type; "

            ' Each row read adds one combo item, so an empty table leaves the list empty.
            myReader = myCommand.ExecuteReader()
            Do While myReader.Read()
                CboSelList.Items.Add(myReader.Item("UseType_Type"))
            Loop
            myReader.Close()
            K9Connection.Close()

            If Not myCommand Is Nothing Then
                myCommand.Dispose()
            End If
            If myReader IsNot Nothing AndAlso Not myReader.IsClosed Then
                myReader.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block closes and disposes the shared K9Connection on both the success
            ' path and the error path.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The toolbar button and the grid's context-menu item share this handler, so both go through
    ''' the same permission check.
    ''' </summary>
    Private Sub btnDelUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelUsage.Click, DeleteSelectedRecordToolStripMenuItem.Click
        Dim message As DialogResult
        Try
            ' Deletion is allowed only when AgyInfo(3) matches the record's handler column, or
            ' when AgyInfo(4) is "3". With no row showing there is nothing to delete.
            If USEMainDataGridView.CurrentRow Is Nothing Then
                MessageBox.Show("There are no records showing!", "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf AgyInfo(3) = CStr(USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn15").Value) Or AgyInfo(4) = "3" Then
                message = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If message = DialogResult.Yes Then
                    ' RemoveCurrent only changes the bound data. SaveList is called straight after
                    ' so the removal is written back.
                    USEMainBindingSource.RemoveCurrent()
                    SaveList()
                Else
                    ' Answering No leaves the record in place and just reports the abort.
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
    ''' Runs after the grid has removed a row that UserDeletingRow did not cancel, and saves that
    ''' removal.
    ''' </summary>
    Private Sub USEMainDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles USEMainDataGridView.UserDeletedRow
        Try
            SaveList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Confirms a deletion the user starts with the Delete key on the grid. This path has no
    ''' handler or supervisor check like the one in btnDelUsage_Click.
    ''' </summary>
    Private Sub USEMainDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles USEMainDataGridView.UserDeletingRow
        Dim message As String
        Try
            message = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' 7 is the numeric value of DialogResult.No. Setting Cancel keeps the row, so
            ' UserDeletedRow never fires and nothing is saved.
            If message = 7 Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every USEMain row with the adapter's plain Fill. Both the "All Users" handler choice
    ''' and the all-records menu item use it.
    ''' </summary>
    Private Sub ShowAllRecords()
        Try
            Me.USEMainTableAdapter.Fill(Me.WELDEFENDataSet.USEMain)
            K9Main.lblStatus.Text = "Displaying all Usage records."
            If reportOpen Then
                ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the current month and year as the filter. The values are kept in the shared fields
    ''' myDate, intMonthNum and intYearNum, which later calls overwrite.
    ''' </summary>
    Private Sub CurrentMonth()
        Try
            myDate = System.DateTime.Now
            intMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myDate)
            intYearNum = Microsoft.VisualBasic.DateAndTime.Year(myDate)
            ' FillBySelMonth takes the year before the month. Each adapter query has its own
            ' parameter order, so check it when swapping one query for another.
            Me.USEMainTableAdapter.FillBySelMonth(Me.WELDEFENDataSet.USEMain, intYearNum, intMonthNum)
            K9Main.lblStatus.Text = "Displaying all Usage records for the current month. "
            If reportOpen Then
                ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Lists years newest first, from the current year back twenty years, which gives 21 entries in
    ''' cboSecondList.
    ''' </summary>
    Private Sub fillYearList()
        Dim x As Integer
        Dim startYear As Integer = Microsoft.VisualBasic.DateAndTime.Year(System.DateTime.Now)
        Try
            cboSecondList.Items.Clear()
            For x = startYear To startYear - 20 Step -1
                cboSecondList.Items.Add(x)
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by the K9 name in AgyInfo(20) for the current month.
    ''' </summary>
    Private Sub K9ThisMonth()
        Try
            myDate = System.DateTime.Now
            intMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myDate)
            intYearNum = Microsoft.VisualBasic.DateAndTime.Year(myDate)
            ' FillByK9Monthly takes the name, then the month, then the year.
            Me.USEMainTableAdapter.FillByK9Monthly(Me.WELDEFENDataSet.USEMain, AgyInfo(20), intMonthNum, intYearNum)
            K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20) & " for this month."
            If reportOpen Then
                ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the setup routine before the fill, in the same order the other menu handlers use.
    ''' </summary>
    Private Sub mmnuAllRecordsToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mmnuAllRecordsToday.Click
        Try
            setupAllRecordsToday()
            allRecordsToday()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAllRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllRecords.Click
        Try
            setupShowAll()
            ShowAllRecords()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the handler with AgyInfo(3) and shows a placeholder type, but fills nothing here. The
    ''' grid changes only after a type is picked in CboSelList.
    ''' </summary>
    Private Sub mnuTypeShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeShowAll.Click
        Try
            setupTypeShowAll()
            CboSelList.Text = "Select a Type"
            cboSecondList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The default K9 comes from AgyInfo(5) and is stored in AgyInfo(20) before byK9 runs, because
    ''' byK9 is given no argument.
    ''' </summary>
    Private Sub mnuK9ShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9ShowAll.Click
        Try
            setupByK9()
            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)
            byK9()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same default K9 as mnuK9ShowAll_Click, but narrowed to the current month.
    ''' </summary>
    Private Sub mnuK9ShoeThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9ShoeThisMonth.Click
        Try
            setupK9ThisMonth()
            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = AgyInfo(5)
            K9ThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Filters by the handler in AgyInfo(20) for the current month.
    ''' </summary>
    Private Sub HandlerThisMonth()
        Try
            myDate = System.DateTime.Now
            intMonthNum = Microsoft.VisualBasic.DateAndTime.Month(myDate)
            intYearNum = Microsoft.VisualBasic.DateAndTime.Year(myDate)
            ' FillByHandlerMonth takes the month, then the handler, then the year, which differs
            ' from the K9 monthly query.
            Me.USEMainTableAdapter.FillByHandlerMonth(Me.WELDEFENDataSet.USEMain, intMonthNum, AgyInfo(20), intYearNum)
            K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20) & " for this month."
            If reportOpen Then
                ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAllRecordeSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllRecordeSelYear.Click
        Try
            setupShowAllSelYear()
            ' The current year number is turned into text for both the combo and AgyInfo(20).
            cboSecondList.Text = Microsoft.VisualBasic.DateAndTime.Year(System.DateTime.Now)
            AgyInfo(20) = Microsoft.VisualBasic.DateAndTime.Year(System.DateTime.Now)
            bySelYear()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Like mnuTypeShowAll_Click, this only seeds AgyInfo(20) with AgyInfo(3) and copies the
    ''' current type text into AgyInfo(21). It runs no query.
    ''' </summary>
    Private Sub mnuTypeThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeThisMonth.Click
        Try
            setupTypeThisMonth()
            AgyInfo(20) = AgyInfo(3)
            cboSecondList.Text = AgyInfo(3)
            AgyInfo(21) = CboSelList.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuK9ShowSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9ShowSelMonth.Click
        Try
            setupK9BySelMonth()
            ' Builds month and year text from the current date, joined by "-". It goes into
            ' AgyInfo(21), where K9SelectedMonth later checks it with IsDate.
            cboSecondList.Text = Microsoft.VisualBasic.DateAndTime.Month(System.DateTime.Now) & "-" & Microsoft.VisualBasic.DateAndTime.Year(System.DateTime.Now)
            AgyInfo(21) = cboSecondList.Text
            CboSelList.Text = AgyInfo(5)
            AgyInfo(20) = CboSelList.Text
            ' The K9 list is reloaded last, after AgyInfo(20) and AgyInfo(21) already hold the
            ' defaults.
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9SelectedMonth()
        Dim myDateMonth As New Date

        Try
            ' Text that IsDate rejects leaves the grid as it was. Exceptions here are shown in an
            ' error message.
            If IsDate(AgyInfo(21)) Then
                ' IsDate has already accepted the text, so this implicit conversion gives a Date
                ' whose month and year become the query arguments.
                myDateMonth = AgyInfo(21)
                Me.USEMainTableAdapter.FillByK9Monthly(Me.WELDEFENDataSet.USEMain, AgyInfo(20), Microsoft.VisualBasic.DateAndTime.Month(myDateMonth), Microsoft.VisualBasic.DateAndTime.Year(myDateMonth))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20) & " for the month of " & AgyInfo(21)
                If reportOpen Then
                    ReportFiller()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9SelectedYear()
        Try
            ' The year must be after 1950 and no later than the current year. "1950" is rejected,
            ' "1951" is accepted, and text that Val reads as 0 is rejected. A rejected value
            ' leaves the grid unchanged.
            If Val(AgyInfo(21)) > 1950 And Val(AgyInfo(21)) <= Microsoft.VisualBasic.DateAndTime.Year(System.DateTime.Now) Then
                ' The year goes to FillByK9SelYear as the AgyInfo(21) text, with no further
                ' conversion here.
                Me.USEMainTableAdapter.FillByK9SelYear(Me.WELDEFENDataSet.USEMain, AgyInfo(20), AgyInfo(21))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20) & " for the Year of " & AgyInfo(21)
                If reportOpen Then
                    ReportFiller()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Changes the colours while the list is open. cboSecondList_DropDownClosed puts them back when
    ''' it closes.
    ''' </summary>
    Private Sub cboSecondList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDown
        Try
            cboSecondList.BackColor = Color.CornflowerBlue
            cboSecondList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the colours that cboSecondList_DropDown changed.
    ''' </summary>
    Private Sub cboSecondList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDownClosed
        Try
            cboSecondList.BackColor = Color.White
            cboSecondList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
