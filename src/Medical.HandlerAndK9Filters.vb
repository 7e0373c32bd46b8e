' Filters the Medical form's vet treatment grid by handler, K-9, treatment type, month or year.
' Menu click handlers set the shared FilterType string, show or hide the two combo boxes, and fill
' them with choices: handler or K-9 names read through OleDb, or a run of recent years. When the
' user picks from cboSelList or cboSecondList, the SelectedIndexChanged handlers branch on
' FilterType, call the matching VettreatmentTableAdapter fill with the picked text, and report on
' K9Main's status label. The current-month paths share the myDate, intMonthNum and intYearNum
' fields, and most steps catch exceptions and show them in a message box.
Imports System.Data.OleDb

Partial Public Class Medical
    Inherits System.Windows.Forms.Form

    ' Variables

#Region "Medical Treatments"
    ''' <summary>
    ''' Drops any filter. The list items and the typed text are cleared so the combo box no longer
    ''' shows a value from an earlier filter, and then every vettreatment row is loaded.
    ''' </summary>
    Private Sub ShowAllRecords()
        Try
            ' Show All button was clicked
            cboSelList.Items.Clear()
            cboSelList.Text = ""
            Me.VettreatmentTableAdapter.FillByShowAll(Me.WELDEFENDataSet.vettreatment)
            K9Main.lblStatus.Text = "Displaying all Medical records."
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs a DISTINCT query on handlerinfo and replaces cboSelList's items with the non-null
    ''' Handler_Info values in sorted order. The handler-based click handlers call it before the
    ''' user picks a handler.
    ''' </summary>
    Private Sub fillHandlerList()
        'Fill the handler list with distinct values from the database for the FilterType = ByHandler, BySelMonth, BySelYear
        ' Closes and disposes both the reader and the command before the connection
        Dim reader As OleDbDataReader
        Dim command As New OleDbCommand
        Try
            ' Clearing first keeps names from an earlier fill from piling up when the user
            ' switches between menu paths.
            cboSelList.Items.Clear()
            ' Each fill goes through connectToDB before the command is given K9Connection.
            connectToDB()

            command.Connection = K9Connection
            command.CommandText = "Select DISTINCT Handler_Info FROM handlerinfo " & _
               "WHERE (((Handler_Info) Is Not Null))" & _
                    "ORDER BY Handler_Info; "
            ' ExecuteReader needs an open connection, so connectToDB must have opened K9Connection
            ' before this point.
            reader = command.ExecuteReader()
            'Fill Handlers combobox with values from handler info records
            Do While reader.Read
                cboSelList.Items.Add(reader.Item("Handler_Info"))
            Loop

            ' On success the reader is closed before the connection, because an open reader ties
            ' up its connection.
            reader.Close()
            K9Connection.Close()
            If Not (command Is Nothing) Then
                command.Dispose()
            End If
            If Not (reader Is Nothing) Then
                If Not reader.IsClosed Then reader.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Make sure our connection was opened and if it is, close it.
            If Not (K9Connection Is Nothing) Then
                ' If ExecuteReader or the read loop threw, the connection may still be open here.
                ' It is closed and then disposed, so K9Connection is disposed after every call,
                ' and the next fill depends on connectToDB again.
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as fillHandlerList but reads k9info. It puts each non-null K9_Name into
    ''' cboSelList in sorted order for the K-9 filters.
    ''' </summary>
    Private Sub fillK9List()
        'Fill the K-9 list with distinct values from the database
        ' Closes and disposes both the reader and the command before the connection
        Dim reader As OleDbDataReader
        Dim command As New OleDbCommand
        Try
            cboSelList.Items.Clear()
            connectToDB()

            command.Connection = K9Connection
            ' DISTINCT applies to the name alone, so each K-9 appears once in the combo box.
            command.CommandText = "Select DISTINCT K9_Name FROM k9info " & _
               "WHERE (((K9_Name) Is Not Null))" & _
               "ORDER BY K9_Name; "
            reader = command.ExecuteReader()
            'Fill K-9 combobox with values from K-9 info records
            Do While reader.Read
                cboSelList.Items.Add(reader.Item("K9_Name"))
            Loop

            ' Closes in the same order as fillHandlerList: reader, then connection, then command.
            reader.Close()
            K9Connection.Close()
            If Not (command Is Nothing) Then
                command.Dispose()
            End If
            If Not (reader Is Nothing) Then
                If Not reader.IsClosed Then reader.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Make sure our connection was opened and if it is, close it.
            If Not (K9Connection Is Nothing) Then
                ' Closes a connection left open by a failed query, then disposes it whatever the
                ' outcome.
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' While a list is dropped down it is drawn white on CornflowerBlue. DropDownClosed sets it
    ''' back to blue on white, and cboSelList uses the same pair of colours.
    ''' </summary>
    Private Sub cboSecondList_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDown
        Try
            cboSecondList.BackColor = Color.CornflowerBlue
            cboSecondList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboSecondList_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.DropDownClosed
        Try
            cboSecondList.BackColor = Color.White
            cboSecondList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboSelList_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSelList.DropDown
        Try
            cboSelList.BackColor = Color.CornflowerBlue
            cboSelList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub cboSelList_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSelList.DropDownClosed
        Try
            cboSelList.BackColor = Color.White
            cboSelList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when a value is picked in the first combo box. FilterType, set earlier by a menu click
    ''' handler, chooses which table adapter fill gets cboSelList.Text. A FilterType that matches no
    ''' Case leaves the grid as it was. The BySelMonth and BySelYear cases live only in the second
    ''' combo's handler, because those menus hide cboSelList.
    ''' </summary>
    Private Sub cboSelList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSelList.SelectedIndexChanged
        'Use the FilterType variable and the cboSellList.Text to get filtered information
        Try
            Select Case FilterType
                Case "ByHandler"
                    ' Show=>Handler Med Treatments button was clicked
                    Me.VettreatmentTableAdapter.FillByHandler(Me.WELDEFENDataSet.vettreatment, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                ' Month filters read both combo boxes, so the shared helper runs whichever box
                ' changed last.
                Case "ByHandlerSelMonth"
                    HandlerSelectedMonth()
                Case "ByHandlerSelYear"
                    ' Show=>Handler Med Treatments=>Select a Year button was clicked
                    If IsNumeric(cboSecondList.Text) = True Then
                        ' Worked check: a typed "1850" passes IsNumeric but fails the lower bound,
                        ' a year later than the clock's year fails the upper bound, and "abc"
                        ' fails IsNumeric. Each failure resets the prompt and puts focus back on
                        ' the year box without loading anything.
                        If Val(cboSecondList.Text) > 1900 And Val(cboSecondList.Text) <= Year(Now) Then
                            ' The year goes to the fill as text, and it has already passed the
                            ' numeric and range checks above.
                            Me.VettreatmentTableAdapter.FillByHandlerYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, cboSecondList.Text)
                            K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the Year of " & cboSecondList.Text
                            K9Main.lblStatus.ForeColor = Color.Blue
                        Else
                            MessageBox.Show("Please select a valid year!", "CYDERIA 2006", MessageBoxButtons.OK)
                            cboSecondList.Text = "Select a year"
                            cboSecondList.Focus()
                        End If
                    Else
                        MessageBox.Show("Please select a valid year!", "CYDERIA 2006", MessageBoxButtons.OK)
                        cboSecondList.Text = "Select a year"
                        cboSecondList.Focus()
                    End If
                ' The adapter's plain Fill is the K-9 filter. It takes the K-9 name as its second
                ' argument.
                Case "ByK9"
                    ' Show=>K-9 Med Treatments button was clicked
                    Me.VettreatmentTableAdapter.Fill(Me.WELDEFENDataSet.vettreatment, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByType"
                    ' Show=>Type of Medical Treatments=>Medical Exam button was clicked
                    Me.VettreatmentTableAdapter.FillByType(Me.WELDEFENDataSet.vettreatment, cboSelList.Text)
                    K9Main.lblStatus.Text = "Displaying all Medical records of type " & cboSelList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByTypeSelMonth"
                    TypeSelectedMonth()
                Case "ByTypeSelYear"
                    TypeSelectedYear()
                ' Reached when FilterType holds the text "All current month". The selected list
                ' value is ignored and the current month across all records is loaded.
                Case "All current month"
                    ' Show=>Medical Treatments=>All Medical Treatments=>This Month button was clicked
                    CurrentMonth()
                Case "K9ThisMonth"
                    ' Show=>Medical Treatments=>K-9 Medical Treatments=>This Month button was clicked
                    myDate = System.DateTime.Now
                    intMonthNum = DateAndTime.Month(myDate)
                    intYearNum = DateAndTime.Year(myDate)

                    ' The picked K-9 is combined with the current month and year, so a new pick
                    ' keeps the "this month" scope.
                    Me.VettreatmentTableAdapter.FillByk9MonthYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & AgyInfo(5) & " for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "HandlerThisMonth"
                    'This month when handler is filter type
                    myDate = System.DateTime.Now
                    intMonthNum = DateAndTime.Month(myDate)
                    intYearNum = DateAndTime.Year(myDate)

                    ' The handler the user picks replaces the AgyInfo(3) default that
                    ' HandlerThisMonth loaded first.
                    Me.VettreatmentTableAdapter.FillByHandlerMonthYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & AgyInfo(3) & " for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "TypeThisMonth"
                    'This month when treatment is filter type
                    myDate = System.DateTime.Now
                    intMonthNum = DateAndTime.Month(myDate)
                    intYearNum = DateAndTime.Year(myDate)
                    ' This matches the K-9 and handler branches but filters by the picked
                    ' treatment type.
                    Me.VettreatmentTableAdapter.FillByTypeMonthYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, intMonthNum, intYearNum)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " Treatment Type for this month."
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByK9SelMonth"
                    K9SelectedMonth()
                Case "ByK9SelYear"
                    ' Show=>K9 Med Treatments=>Select a Year button was clicked
                    If IsNumeric(cboSecondList.Text) = True Then
                        If Val(cboSecondList.Text) > 1900 And Val(cboSecondList.Text) <= Year(Now) Then
                            Me.VettreatmentTableAdapter.FillByK9Year(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, cboSecondList.Text)
                            K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the Year of " & cboSecondList.Text
                            K9Main.lblStatus.ForeColor = Color.Blue
                        Else
                            cboSecondList.Text = "Select a year"
                            cboSecondList.Focus()
                        End If
                    Else
                        cboSecondList.Text = "Select a year"
                        cboSecondList.Focus()
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when a value is picked in the second combo box, which holds a year or a typed month.
    ''' The year cases pass cboSecondList.Text straight to the fill with no range check, because the
    ''' choices come from fillYearList.
    ''' </summary>
    Private Sub cboSecondList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.SelectedIndexChanged
        'Use the FilterType variable and the cboSellList.Text to get filtered information
        Try
            Select Case FilterType
                Case "ByK9SelMonth"
                    K9SelectedMonth()
                Case "ByK9SelYear"
                    Me.VettreatmentTableAdapter.FillByK9Year(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, cboSecondList.Text)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the Year of " & cboSecondList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByHandlerSelMonth"
                    HandlerSelectedMonth()
                Case "ByHandlerSelYear"
                    Me.VettreatmentTableAdapter.FillByHandlerYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, cboSecondList.Text)
                    K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the Year of " & cboSecondList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
                Case "ByTypeSelMonth"
                    TypeSelectedMonth()
                Case "ByTypeSelYear"
                    TypeSelectedYear()
                Case "BySelMonth"
                    ' Show=>All Medical Treatments=>Select a Month button was clicked
                    Dim myDate As Date = Nothing
                    ' Text that IsDate accepts becomes a Date, and only its month and year go to
                    ' FillByMonthYear. Text it rejects leaves the grid unchanged and shows no
                    ' message.
                    If IsDate(cboSecondList.Text) Then
                        myDate = cboSecondList.Text
                        Me.VettreatmentTableAdapter.FillByMonthYear(Me.WELDEFENDataSet.vettreatment, DateAndTime.Month(myDate), DateAndTime.Year(myDate))
                        K9Main.lblStatus.Text = "Displaying all Medical records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    End If
                Case "BySelYear"
                    ' Show=>All Medical Treatments=>Select a Year button was clicked
                    Me.VettreatmentTableAdapter.FillByYear(Me.WELDEFENDataSet.vettreatment, CDec(cboSecondList.Text))
                    K9Main.lblStatus.Text = "Displaying all Medical records for the month of " & cboSecondList.Text
                    K9Main.lblStatus.ForeColor = Color.Blue
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hides both combo boxes, because the current-month view needs no choice from the user, and
    ''' then loads it straight away.
    ''' </summary>
    Private Sub subMedAllThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedAllThisMonth.Click
        Try
            cboSelList.Items.Clear()
            cboSelList.Text = "All current month"
            cboSelList.Visible = False
            cboSecondList.Visible = False
            CurrentMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads every record whose month and year match the system clock's current month and year.
    ''' </summary>
    Private Sub CurrentMonth()
        'This month para calendar icon
        Try
            myDate = System.DateTime.Now
            intMonthNum = DateAndTime.Month(myDate)
            intYearNum = DateAndTime.Year(myDate)
            MessageBox.Show(intMonthNum & " " & intYearNum)

            ' Month and year come from the one myDate read above, so they always belong to the
            ' same moment.
            Me.VettreatmentTableAdapter.FillByMonthYear(Me.WELDEFENDataSet.vettreatment, intMonthNum, intYearNum)
            K9Main.lblStatus.Text = "Displaying all Medical records for the current month. "
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Shows only the second box for a typed month and sets FilterType so that cboSecondList's
    ''' handler takes the BySelMonth branch. An exception here is caught with no message.
    ''' </summary>
    Private Sub subMedAllSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedAllSelMonth.Click
        Try
            cboSecondList.Visible = True
            cboSelList.Visible = False
            cboSelList.Items.Clear()
            cboSecondList.Text = "Type 'Month/Year'"
            FilterType = "BySelMonth"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' If the current year is Y, the loop adds Y-10 through Y in ascending order, eleven entries in
    ''' all, replacing any earlier items.
    ''' </summary>
    Private Sub fillYearList()
        ' This will fill a list with the years from 10 years before the current year on the system up to the current year
        Dim curYear As Integer
        Dim intYear As Integer = Year(Now()) - 10
        Dim scrYear As Integer
        Try
            cboSecondList.Items.Clear()
            For scrYear = intYear To intYear + 10
                curYear = scrYear
                cboSecondList.Items.Add(curYear)
            Next
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hides the first box, fills the second with years, and sets FilterType so that picking a year
    ''' runs FillByYear.
    ''' </summary>
    Private Sub subMedAllSelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedAllSelYr.Click
        Try
            cboSecondList.Visible = True
            cboSelList.Visible = False
            cboSelList.Items.Clear()
            cboSecondList.Text = "Select a Year"
            FilterType = "BySelYear"
            fillYearList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the handler list, then loads the grid at once for the handler held in AgyInfo(3), so
    ''' records show before the user picks. A later pick goes through the ByHandler case.
    ''' </summary>
    Private Sub subMedAllHandler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedAllHandler.Click
        Try
            cboSecondList.Visible = False
            cboSelList.Visible = True
            cboSelList.Items.Clear()
            cboSelList.Text = "Select a Handler"
            FilterType = "ByHandler"
            fillHandlerList()
            Me.VettreatmentTableAdapter.FillByHandler(Me.WELDEFENDataSet.vettreatment, AgyInfo(3))
            K9Main.lblStatus.Text = "Displaying all Medical records for " & AgyInfo(3)
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Makes only the handler box visible and hands the loading and the FilterType setup to
    ''' HandlerThisMonth.
    ''' </summary>
    Private Sub subMedHandlerThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedHandlerThisMonth.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = False
            HandlerThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets FilterType to "HandlerThisMonth" so that a later handler pick keeps the current-month
    ''' scope. It then loads the current month for the default handler in AgyInfo(3).
    ''' </summary>
    Private Sub HandlerThisMonth()
        'This month para calendar icon
        Try
            cboSelList.Items.Clear()
            cboSelList.Text = "Select a Handler"
            FilterType = "HandlerThisMonth" 'Used to switch based on the filtertype variable
            ' The list is filled after FilterType is set. Any selection event the fill raises is
            ' handled under the new filter.
            fillHandlerList()
            myDate = System.DateTime.Now
            intMonthNum = DateAndTime.Month(myDate)
            intYearNum = DateAndTime.Year(myDate)

            Me.VettreatmentTableAdapter.FillByHandlerMonthYear(Me.WELDEFENDataSet.vettreatment, AgyInfo(3), intMonthNum, intYearNum)
            K9Main.lblStatus.Text = "Displaying all Medical records for " & AgyInfo(3) & " for this month."
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Both boxes are shown: the handler is picked in one and the month is typed in the other. Both
    ''' SelectedIndexChanged handlers call HandlerSelectedMonth, so the fill uses whatever both
    ''' boxes hold when either selection changes.
    ''' </summary>
    Private Sub subMedHandlerSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedHandlerSelMonth.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Text = "Type 'Month/Year'"
            cboSelList.Text = "Select a Handler"
            FilterType = "ByHandlerSelMonth"
            fillHandlerList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads one handler's records for a typed month. If the month text is not yet a valid date,
    ''' nothing loads, and exceptions are caught with no message.
    ''' </summary>
    Private Sub HandlerSelectedMonth()
        Try
            ' The local myDate keeps the form's shared myDate field unchanged.
            Dim myDate As Date = Nothing
            If IsDate(cboSecondList.Text) Then
                myDate = cboSecondList.Text
                Me.VettreatmentTableAdapter.FillByHandlerMonthYear(Me.WELDEFENDataSet.vettreatment, cboSelList.Text, DateAndTime.Month(myDate), DateAndTime.Year(myDate))
                K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the month of " & cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fills both lists. A handler pick goes through the year range check in cboSelList's handler,
    ''' and a year pick goes straight to FillByHandlerYear from cboSecondList's handler.
    ''' </summary>
    Private Sub subMedHandlerSelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedHandlerSelYr.Click
        Try
            cboSelList.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Text = "Select a Year"
            cboSelList.Text = "Select a Handler"
            FilterType = "ByHandlerSelYear"
            fillYearList()
            fillHandlerList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the K-9 list, then loads the grid at once with the plain Fill for the K-9 in
    ''' AgyInfo(5). Later picks go through the ByK9 case.
    ''' </summary>
    Private Sub subMedK9All_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedK9All.Click
        Try
            cboSecondList.Visible = False
            cboSelList.Visible = True
            cboSelList.Items.Clear()
            cboSelList.Text = "Select a K-9"
            FilterType = "ByK9"
            fillK9List()
            Me.VettreatmentTableAdapter.Fill(Me.WELDEFENDataSet.vettreatment, AgyInfo(5))
            K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Any exception that escapes K9ThisMonth is shown here in the same error box as the other
    ''' handlers use.
    ''' </summary>
    Private Sub subMedK9AllThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedK9AllThisMonth.Click
        Try
            K9ThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
