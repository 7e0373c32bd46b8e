' Sets up the selection combo boxes and loads the training table for each filter mode of the
' Training form: by year, by handler, by K9 and by training type, alone or combined with a month
' or year. Each setup method writes a mode key into AgyInfo(19), shows or hides CboSelList,
' cboSecondList and cboThirdlist, and fills them. The matching query method later reads the chosen
' values from AgyInfo(20), AgyInfo(21) and AgyInfo(22) and calls a TrainingTableAdapter fill
' method on WELDEFENDataSet.training. After a fill, ReportFiller runs only when reportOpen is
' True, and K9Main.lblStatus describes what is shown. Every method catches its own exceptions and
' shows them in a message box instead of passing them to the caller.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb

Partial Public Class Training
    Inherits System.Windows.Forms.Form

#Region "ByCurrentYear"
    ''' <summary>
    ''' Loads every training row for the year held in AgyInfo(21). It does so only when that value
    ''' reads as a number above 1950 and not past the current year. For example, "2005" passes,
    ''' while "" gives Val 0 and "1950" fails the lower bound. On a failed check nothing happens, so
    ''' the grid, report and status text keep their previous state.
    ''' </summary>
    Private Sub bySelYear()
        Try
            ' Val reads leading digits and stops at the first non-numeric character, so "2005abc"
            ' counts as 2005. And evaluates both comparisons.
            If (Val(AgyInfo(21)) > 1950) And (Val(AgyInfo(21)) <= Year(Date.Now)) Then
                'show the selected year
                Me.TrainingTableAdapter.FillByYear(Me.WELDEFENDataSet.training, AgyInfo(21))
                ' The report is only rebuilt when a report view is already open; otherwise only
                ' the dataset changes.
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for the month of " & AgyInfo(21)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByHandler"
    ''' <summary>
    ''' Switches the form to the plain handler filter. Only CboSelList is shown, filled by
    ''' fillHandlerList. The key "ByHandler" tells the selection code which query to run.
    ''' </summary>
    Private Sub setupByHandler()
        Try
            AgyInfo(19) = "ByHandler"
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
            CboSelList.Visible = True
            ' The list is enabled first and may be disabled again below. When AgyInfo(4) is "1",
            ' the list is still visible but the user cannot pick a different entry.
            CboSelList.Enabled = True
            fillHandlerList()
            If AgyInfo(4) = "1" Then
                'read-only
                CboSelList.Enabled = False
            Else
                CboSelList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Loads all training rows for the name in AgyInfo(20) with no date limit. There is no range
    ''' check here, so whatever AgyInfo(20) holds, including an empty string, goes to FillByHandler.
    ''' </summary>
    Private Sub byHandler()
        Try
            Me.TrainingTableAdapter.FillByHandler(Me.WELDEFENDataSet.training, AgyInfo(20))
            If reportOpen = True Then
                'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByHandlerThisMonth"
    ''' <summary>
    ''' Uses the same layout and read-only rule as setupByHandler but stores "HandlerThisMonth", so
    ''' later selection code can tell this mode apart from the all-time handler filter.
    ''' </summary>
    Private Sub setupByHandlerThisMonth()
        Try
            AgyInfo(19) = "HandlerThisMonth"
            CboSelList.Visible = True
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
            fillHandlerList()
            If AgyInfo(4) = "1" Then
                'read-only
                CboSelList.Enabled = False
            Else
                CboSelList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByHandlerSelMonth"
    ''' <summary>
    ''' Shows and enables cboSecondList beside the handler list. Nothing here fills or clears
    ''' cboSecondList, so it keeps whatever items it already holds.
    ''' </summary>
    Private Sub setupByHandlerSelMonth()
        Try
            AgyInfo(19) = "ByHandlerSelMonth"
            CboSelList.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            fillHandlerList()
            If AgyInfo(4) = "1" Then
                'read-only
                CboSelList.Enabled = False
            Else
                CboSelList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByHandlerSelYear"
    ''' <summary>
    ''' Fills the year list before the handler list. As in the other handler setups, the read-only
    ''' rule is applied to CboSelList only, leaving cboSecondList enabled.
    ''' </summary>
    Private Sub setupByHandlerSelYear()
        Try
            AgyInfo(19) = "ByHandlerSelYear"
            CboSelList.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            fillYearList()
            fillHandlerList()
            If AgyInfo(4) = "1" Then
                'read-only
                CboSelList.Enabled = False
            Else
                CboSelList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Needs a name in AgyInfo(20) and a year in AgyInfo(21); the year must pass the same
    ''' 1950-to-current-year check as bySelYear. Unlike bySelYear and K9bySelYear, a failed check
    ''' asks the user to pick a year.
    ''' </summary>
    Private Sub handlerBySelYear()
        Try
            If (Val(AgyInfo(21)) > 1950) And (Val(AgyInfo(21)) <= Year(Date.Now)) Then
                'show records for the selected user
                Me.TrainingTableAdapter.FillByHandlerYear(Me.WELDEFENDataSet.training, AgyInfo(20), AgyInfo(21))
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for the Year of " & AgyInfo(21)
            Else
                MessageBox.Show("Please select a year.", "No year selected")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByK9"
    ''' <summary>
    ''' Sets up the K9 filter with fillK9List. There is no AgyInfo(4) check here, so CboSelList
    ''' stays enabled whatever that flag holds.
    ''' </summary>
    Private Sub setupByK9()
        Try
            AgyInfo(19) = "ByK9"
            cboSecondList.Visible = False
            CboSelList.Visible = True
            CboSelList.Enabled = True
            cboThirdlist.Visible = False
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Loads all training rows for the K9 in AgyInfo(20). The status text has the same wording as
    ''' byHandler, so it does not show whether a handler or a K9 was chosen.
    ''' </summary>
    Private Sub byK9()
        Try
            Me.TrainingTableAdapter.FillByK9(Me.WELDEFENDataSet.training, AgyInfo(20))
            If reportOpen = True Then
                'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByK9ThisMonth"
    ''' <summary>
    ''' Uses the same layout as setupByK9 but stores "K9ThisMonth" as the mode key.
    ''' </summary>
    Private Sub setupByK9ThisMonth()
        Try
            AgyInfo(19) = "K9ThisMonth"
            CboSelList.Visible = True
            CboSelList.Enabled = True
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "K9SelMonth"
    ''' <summary>
    ''' Stores "ByK9SelMonth" and shows an emptied cboSecondList beside the K9 list; this method
    ''' does not refill cboSecondList.
    ''' </summary>
    Private Sub setupK9BySelMonth()
        Try
            AgyInfo(19) = "ByK9SelMonth"
            CboSelList.Visible = True
            CboSelList.Enabled = True
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            'clear the 2nd list, otherwise the list repopulates
            cboSecondList.Items.Clear()
            'dont show the 3rd list
            cboThirdlist.Visible = False
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "K9SelYear"
    ''' <summary>
    ''' Shows the year list in cboSecondList next to the K9 list and stores "ByK9SelYear".
    ''' </summary>
    Private Sub setupByK9SelYear()
        Try
            AgyInfo(19) = "ByK9SelYear"
            CboSelList.Visible = True
            CboSelList.Enabled = True
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            'for cboSecondList
            fillYearList()
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the same year range check as bySelYear to AgyInfo(21) and does nothing if it fails.
    ''' For example, a K9 name and "2004" lead to FillByK9Year with that name and "2004".
    ''' </summary>
    Private Sub K9bySelYear()
        Try
            If (Val(AgyInfo(21)) > 1950) And (Val(AgyInfo(21)) <= Year(Date.Now)) Then
                'show records for the selected user
                Me.TrainingTableAdapter.FillByK9Year(Me.WELDEFENDataSet.training, AgyInfo(20), AgyInfo(21))
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " for the Year of " & AgyInfo(21)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
#Region "ByTypeAll"
    ''' <summary>
    ''' In the type filter, CboSelList holds the types and cboSecondList holds "All Users" followed
    ''' by handler names. Here the read-only rule locks cboSecondList rather than CboSelList, so a
    ''' read-only user can still change the type.
    ''' </summary>
    Private Sub setupTypeAll()
        Try
            AgyInfo(19) = "ByType"
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            CboSelList.Visible = True
            CboSelList.Enabled = True
            fillTngTypes()
            fillHandlerSecondList()
            If AgyInfo(4) = "1" Then
                'read-only
                cboSecondList.Enabled = False
            Else
                cboSecondList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by the type in AgyInfo(21) and the handler in AgyInfo(20). FillByType takes the type
    ''' first, the reverse order of FillByHandlerYear.
    ''' </summary>
    Private Sub ByType()
        Try
            'this applies only to Review Tab
            Me.TrainingTableAdapter.FillByType(Me.WELDEFENDataSet.training, AgyInfo(21), AgyInfo(20))
            If reportOpen = True Then
                'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records of type " & AgyInfo(21) & " for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by type alone; AgyInfo(20) is not passed to the query. The status text still appends
    ''' AgyInfo(20), whatever it currently holds.
    ''' </summary>
    Private Sub byTypeAll()
        Try
            'for both tabs
            Me.TrainingTableAdapter.FillByTypeAll(Me.WELDEFENDataSet.training, AgyInfo(21))
            If reportOpen = True Then
                'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records of type " & AgyInfo(21) & " for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Uses the same layout and read-only rule as setupTypeAll, but stores "TypeThisMonth" and puts
    ''' a prompt into CboSelList.
    ''' </summary>
    Private Sub setupTypeThisMonth()
        Try
            AgyInfo(19) = "TypeThisMonth"
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            CboSelList.Visible = True
            CboSelList.Enabled = True
            fillTngTypes()
            fillHandlerSecondList()
            ' The prompt is set after the types are filled. byTypeShowAllThisMonth passes
            ' CboSelList.Text straight to the query, so the type filter is whatever text the box
            ' holds when that method runs.
            CboSelList.Text = "Select a Type"
            If AgyInfo(4) = "1" Then
                'read-only
                cboSecondList.Enabled = False
            Else
                cboSecondList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the month (1 to 12) and the four-digit year from the system clock and loads rows of
    ''' the type in CboSelList.Text for every handler. It writes the class-level myDate, intMonthNum
    ''' and intYearNum, overwriting their previous values. The status text uses AgyInfo(21), not the
    ''' box text used by the query.
    ''' </summary>
    Private Sub byTypeShowAllThisMonth()
        Try
            myDate = Date.Now
            intMonthNum = DateAndTime.Month(myDate)
            intYearNum = DateAndTime.Year(myDate)
            Me.TrainingTableAdapter.FillByTypeMonthYearAll(Me.WELDEFENDataSet.training, CboSelList.Text, intMonthNum, intYearNum)
            If reportOpen = True Then
                'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records of type " & AgyInfo(21) & " for " & AgyInfo(20)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds cboSecondList with "All Users" at index 0, followed by each distinct non-null
    ''' Handler_Info value in sorted order. "All Users" is the literal text that selection code
    ''' compares against to run the all-handler queries.
    ''' </summary>
    Private Sub fillHandlerSecondList()
        Try
            cboSecondList.Items.Clear()
            cboSecondList.Items.Add("All Users")
            'fill the users selection list
            Call connectToDB()
            Dim HandlerReader As OleDb.OleDbDataReader
            Dim HandlerCmd As New OleDb.OleDbCommand
            With HandlerCmd
                .Connection = K9Connection
                ' DISTINCT and the null filter mean each handler name appears once and no blank
                ' item follows "All Users". The query takes no parameters.
                .CommandText = "Select DISTINCT Handler_Info FROM handlerinfo WHERE (((Handler_Info) Is Not Null))ORDER BY Handler_Info; "
                HandlerReader = .ExecuteReader()
            End With
            Do While HandlerReader.Read
                ' Items are added as the objects the reader returns, and the combo box shows their
                ' string form.
                cboSecondList.Items.Add(HandlerReader.Item("Handler_Info"))
            Loop
            ' The reader is closed before the connection because an open data reader keeps the
            ' connection busy.
            HandlerReader.Close()
            K9Connection.Close()

            ' On the normal path the reader is already closed, so the IsClosed test skips a second
            ' Close; the command is disposed either way.
            If Not HandlerCmd Is Nothing Then
                HandlerCmd.Dispose()
            End If
            If Not HandlerReader Is Nothing Then
                If Not HandlerReader.IsClosed Then
                    HandlerReader.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Finally
            ' This runs on success and on error and disposes the shared K9Connection. That is
            ' why each list filler calls connectToDB before touching it.
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Sets up type plus chosen month. CboSelList holds the types, cboSecondList is emptied, and
    ''' cboThirdlist gets "All Users" and handler names from fillThirdHandlerList. A pick in
    ''' cboThirdlist then runs the "ByTypeSelMonth" branch, which reads the month from
    ''' cboSecondList.Text. The read-only rule locks cboThirdlist, which is the handler list in this
    ''' mode.
    ''' </summary>
    Private Sub setupTypeSelMonth()
        Try
            AgyInfo(19) = "ByTypeSelMonth"
            CboSelList.Visible = True ' list containing types
            cboSecondList.Visible = True ' users list
            cboSecondList.Enabled = True ' users list
            'clear cboSecondList (users) list
            cboSecondList.Items.Clear()
            cboThirdlist.Visible = True ' months list
            cboThirdlist.Enabled = True ' months list
            fillTngTypes()
            fillThirdHandlerList()
            If AgyInfo(4) = "1" Then
                'read-only
                cboThirdlist.Enabled = False
            Else
                cboThirdlist.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same query, ordering and cleanup as fillHandlerSecondList but fills cboThirdlist.
    ''' The "All Users" entry at index 0 is what cboThirdlist_SelectedIndexChanged checks for.
    ''' </summary>
    Private Sub fillThirdHandlerList()
        Try
            cboThirdlist.Items.Clear()
            cboThirdlist.Items.Add("All Users")
            'fill the users selection list
            Call connectToDB()
            Dim HandlerReader As OleDb.OleDbDataReader
            Dim HandlerCmd As New OleDb.OleDbCommand
            With HandlerCmd
                .Connection = K9Connection
                .CommandText = "Select DISTINCT Handler_Info FROM handlerinfo WHERE (((Handler_Info) Is Not Null))ORDER BY Handler_Info; "
                HandlerReader = .ExecuteReader()
            End With
            Do While HandlerReader.Read
                cboThirdlist.Items.Add(HandlerReader.Item("Handler_Info"))
            Loop
            HandlerReader.Close()
            K9Connection.Close()

            If Not HandlerCmd Is Nothing Then
                HandlerCmd.Dispose()
            End If
            If Not HandlerReader Is Nothing Then
                If Not HandlerReader.IsClosed Then
                    HandlerReader.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Finally
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Highlights the list while it is open; the DropDownClosed handler below restores a white
    ''' background with blue text.
    ''' </summary>
    Private Sub cboThirdlist_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThirdlist.DropDown
        Try
            cboThirdlist.BackColor = Color.CornflowerBlue
            cboThirdlist.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub cboThirdlist_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThirdlist.DropDownClosed
        Try
            cboThirdlist.BackColor = Color.White
            cboThirdlist.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when AgyInfo(19) is "ByTypeSelYear" or "ByTypeSelMonth"; every other mode does
    ''' nothing here. Each branch turns the handler text into AgyInfo(20). A blank value or the
    ''' "Select a Handler" prompt falls back to AgyInfo(3). "All Users" runs the all-handler query
    ''' and exits. Any other name is used as it stands before the per-handler query runs.
    ''' </summary>
    Private Sub cboThirdlist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThirdlist.SelectedIndexChanged
        Try
            Select Case AgyInfo(19)
                Case "ByTypeSelYear"
                    ' This value is set before the checks and then overwritten by whichever branch
                    ' applies, so only the branch decides what AgyInfo(20) ends up holding.
                    AgyInfo(20) = cboThirdlist.Text
                    If cboThirdlist.Text = "Select a Handler" Or cboThirdlist.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboThirdlist.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        ' Exit Sub keeps TypeSelectedYear from also running with "All Users" as a
                        ' handler name.
                        byTypeSelYearAll()
                        Exit Sub
                    Else
                        AgyInfo(20) = cboThirdlist.Text
                    End If
                    TypeSelectedYear()
                Case "ByTypeSelMonth"
                    ' The month text is copied into AgyInfo(22) before branching because
                    ' byTypeSelMonthAll and TypeSelectedMonth both read it from there. The year
                    ' branch above does not set AgyInfo(22), so byTypeSelYearAll uses whatever
                    ' value that slot already holds.
                    AgyInfo(22) = cboSecondList.Text
                    If cboThirdlist.Text = "Select a Handler" Or cboThirdlist.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboThirdlist.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        byTypeSelMonthAll()
                        Exit Sub
                    Else
                        AgyInfo(20) = cboThirdlist.Text
                    End If
                    TypeSelectedMonth()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Loads rows of the type in AgyInfo(21) for all handlers in one month, taking both the month
    ''' and the year from the date text in AgyInfo(22). If that text is not a date, nothing is
    ''' loaded and no message is shown.
    ''' </summary>
    Private Sub byTypeSelMonthAll()
        ' This local myDate hides the class-level myDate used by byTypeShowAllThisMonth, so that
        ' field is not changed here.
        Dim myDate As Date
        Try
            myDate = Nothing
            'this at the very beginning
            If IsDate(AgyInfo(22)) = True Then
                myDate = CDate(AgyInfo(22))
                Me.TrainingTableAdapter.FillByTypeMonthYearAll(Me.WELDEFENDataSet.training, AgyInfo(21), DateAndTime.Month(myDate), DateAndTime.Year(myDate))
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying Training records of type " & AgyInfo(21) & " for the month of " & AgyInfo(22) & " for " & AgyInfo(20)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as byTypeSelMonthAll but limits the rows to one handler, passing AgyInfo(20)
    ''' as the last argument of FillByTypeMonthYear.
    ''' </summary>
    Private Sub TypeSelectedMonth()
        Dim myDate As Date
        Try
            myDate = Nothing
            'this at the very beginning
            If IsDate(AgyInfo(22)) = True Then
                myDate = CDate(AgyInfo(22))
                Me.TrainingTableAdapter.FillByTypeMonthYear(Me.WELDEFENDataSet.training, AgyInfo(21), DateAndTime.Month(myDate), DateAndTime.Year(myDate), AgyInfo(20))
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying Training records of type " & AgyInfo(21) & " for the month of " & AgyInfo(22) & " for " & AgyInfo(20)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the year from AgyInfo(22) instead of AgyInfo(21), because AgyInfo(21) holds the type
    ''' in this mode. It applies the same 1950-to-current-year check as the other year queries, and
    ''' a failed check does nothing and shows no message.
    ''' </summary>
    Private Sub byTypeSelYearAll()
        Try
            If (Val(AgyInfo(22)) > 1950) And (Val(AgyInfo(22)) <= Year(Date.Now)) Then
                'show records for the selected user, type, year
                Me.TrainingTableAdapter.FillByTypeYearAll(Me.WELDEFENDataSet.training, AgyInfo(21), AgyInfo(22))
                If reportOpen = True Then
                    'Call the ReportFiller procedure; creates a parameter, sets a data source and runs the report.
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Usage records of Type " & AgyInfo(21) & " for " & AgyInfo(20) & " for " & AgyInfo(22)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
End Class
