' Lists the training reports in a grid and lets the user filter them, keeping the chosen filter in
' the shared AgyInfo array between openings. On load the form points its table adapters at the
' configured connection string, prepares the grid, then runs a setup routine for the mode in
' AgyInfo(19) and copies AgyInfo(20) to AgyInfo(22) back into the selection combos. When the form
' is shown, fillTngDatagridview reads those combos, writes the chosen handler back to AgyInfo(20)
' and runs the matching query. Clicking a row passes its ID through myGuid and InfoPass to a new
' TngForm and closes this list. Two helpers fill CboSelList with distinct dog or handler names
' through OleDb.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms.DateTimePicker
Imports System.Security.Permissions
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Reporting.WinForms
Partial Public Class Training
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-enables the main window's View and Tools menus whenever this list closes, including when
    ''' a row click closes it to open TngForm.
    ''' </summary>
    Private Sub Training_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            K9Main.mnuView.Enabled = True
            K9Main.mnuTools.Enabled = True
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Training_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Mono lays out an auto-sized maximized child over and over (tens of seconds).
            Me.AutoSize = False
            ' The wait cursor is painted by DoEvents before the slow setup starts; Training_Shown
            ' sets it back to default at its end.
            Me.Cursor = Cursors.WaitCursor
            System.Windows.Forms.Application.DoEvents()
            Call hideInfoBar()
            ' All three adapters get their connection string here, before any Fill call; the first
            ' fill runs later, in Training_Shown.
            Me.TrainingTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.DataTable1TableAdapter.Connection.ConnectionString = My.Settings.K9ConnString

            Call setRecCount()

            Call InitializeDataGridView(Me.TrainingDataGridView)
            usePositionBox(Me.TrainingBindingNavigator)

            ' Sorts on the second column, descending, before any rows are loaded in
            ' Training_Shown.
            TrainingDataGridView.Sort(Me.TrainingDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)

            ' Restores the last filter mode. Each combo's text is set after its setup routine
            ' runs, so these are the values fillTngDatagridview reads on Shown. The slots match
            ' that method: in the type modes cboThirdlist or cboSecondList carries the handler in
            ' AgyInfo(20), and in the handler and K9 modes CboSelList carries it.
            Select Case AgyInfo(19)
                Case Is = "ByEnteredDateByHandler"
                    Call setupEnteredDateSelHandler()
                    Me.cboSecondList.Text = AgyInfo(21)
                    CboSelList.Text = AgyInfo(20)
                Case Is = "ByEnteredDate"
                    Call setupAllByEnteredDate()
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "AllToday"
                    Call setupAllToday()
                Case Is = "ByTypeSelYear"
                    Call setupTypeSelYear()
                    CboSelList.Text = AgyInfo(21)
                    Me.cboSecondList.Text = AgyInfo(22)
                    Me.cboThirdlist.Text = AgyInfo(20)
                Case Is = "ByTypeSelMonth"
                    Call setupTypeSelMonth()
                    CboSelList.Text = AgyInfo(21)
                    Me.cboSecondList.Text = AgyInfo(22)
                    Me.cboThirdlist.Text = AgyInfo(20)
                Case Is = "TypeThisMonth"
                    Call setupTypeThisMonth()
                    Me.CboSelList.Text = AgyInfo(21)
                    Me.cboSecondList.Text = AgyInfo(20)
                Case Is = "ByType"
                    Call setupTypeAll()
                    Me.CboSelList.Text = AgyInfo(21)
                    Me.cboSecondList.Text = AgyInfo(20)
                Case Is = "ByK9SelYear"
                    Call setupByK9SelYear()
                    CboSelList.Text = AgyInfo(20)
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "ByK9SelMonth"
                    Call setupK9BySelMonth()
                    CboSelList.Text = AgyInfo(20)
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "K9ThisMonth"
                    Call setupByK9ThisMonth()
                    CboSelList.Text = AgyInfo(20)
                Case Is = "ByK9"
                    Call setupByK9()
                    CboSelList.Text = AgyInfo(20)
                Case Is = "ByHandlerSelYear"
                    Call setupByHandlerSelYear()
                    CboSelList.Text = AgyInfo(20)
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "ByHandlerSelMonth"
                    Call setupByHandlerSelMonth()
                    CboSelList.Text = AgyInfo(20)
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "HandlerThisMonth"
                    Call setupByHandlerThisMonth()
                    CboSelList.Text = AgyInfo(20)
                Case Is = "ByHandler"
                    Call setupByHandler()
                    CboSelList.Text = AgyInfo(20)
                Case Is = "BySelYear"
                    Call setupBySelYear()
                    Me.cboSecondList.Text = AgyInfo(21)
                Case Is = "ShowAll"
                    Call setupShowAllRecords()
                Case Is = "All current month"
                    Call setupAllThisMonth()
                Case Is = "BySelMonth"
                    Call setupAllSelMonth()
                    Me.cboSecondList.Text = AgyInfo(21)
                ' An unknown or empty mode falls back to the handler view, preselecting
                ' AgyInfo(3), the same name the hours summary title uses.
                Case Else
                    Call setupByHandler()
                    Me.CboSelList.Text = AgyInfo(3)
            End Select
            ' Tooltip colours come from the same settings as the info bar, so both match the
            ' user's colour scheme.
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
            Me.rbWrapOff.Checked = True

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub Training_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The grid is filled here rather than in Load, so the rows are queried only after the
            ' form's setup has finished.
            Call fillTngDatagridview()
            K9Main.Panel1.Width = 0
            Me.WindowState = FormWindowState.Maximized
            ' Records this list as the current form in the shared AgyInfo(18) slot; the info bar
            ' entry at index 6 is selected to match.
            AgyInfo(18) = "TrainingList"
            frmK9Main.lstInfoBar.SelectedIndex = 6
            frmK9Main.lblInfbarForm.Text = "Listing of K-9 Training Reports"
            ' SetTotals runs after the fill, so the hours summary reflects the rows just loaded.
            Call SetTotals()
            Me.GroupBox2.Visible = True
            Me.GroupBox2.Text = "Training Hours Summary for " & AgyInfo(3)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Runs the query for the mode in AgyInfo(19). Handler-aware modes first turn the handler combo
    ''' into AgyInfo(20). An empty box or "Select a Handler" becomes AgyInfo(3). "All Users" runs
    ''' that mode's unfiltered query instead. Any other name is used as typed. For example, in
    ''' ByHandler mode an empty CboSelList gives AgyInfo(20) = AgyInfo(3) and calls byHandler, "All
    ''' Users" calls ShowAllRecords, and "Smith" stores "Smith" and calls byHandler.
    ''' </summary>
    Public Sub fillTngDatagridview()
        Try
            Select Case AgyInfo(19)
                Case Is = "ByEnteredDateByHandler"
                    ' AgyInfo(20) and AgyInfo(21) are updated only when the second box holds a
                    ' valid date. Otherwise both keep their previous values, and
                    ' ByEnteredDateByHandler still runs with them.
                    If IsDate(Me.cboSecondList.Text) = True Then
                        AgyInfo(21) = Me.cboSecondList.Text
                        If CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            ByEnteredDate()
                            AgyInfo(20) = "All Users"
                            ' Exit Select here, and in the other "All Users" branches, skips the
                            ' filtered query but still reaches the AgencyInfo fill, the report
                            ' refresh and the grid focus at the end of this method.
                            Exit Select
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                    End If
                    ByEnteredDateByHandler()
                Case Is = "ByEnteredDate"
                    ByEnteredDate()
                Case Is = "AllToday"
                    AllToday()
                Case Is = "ByTypeSelYear"
                    If Me.cboThirdlist.Text = "Select a Handler" Or Me.cboThirdlist.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If Me.cboThirdlist.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeSelYearAll()
                            Exit Select
                        End If
                        AgyInfo(20) = Me.cboThirdlist.Text
                    End If
                    TypeSelectedYear()
                Case Is = "ByTypeSelMonth"
                    ' The month text is saved to AgyInfo(22) before the handler check, so it is
                    ' kept even when the "All Users" path exits early.
                    AgyInfo(22) = Me.cboSecondList.Text
                    If Me.cboThirdlist.Text = "Select a Handler" Or Me.cboThirdlist.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If Me.cboThirdlist.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeSelMonthAll()
                            Exit Select
                        End If
                        AgyInfo(20) = Me.cboThirdlist.Text
                    End If
                    TypeSelectedMonth()
                Case Is = "TypeThisMonth"
                    If Me.cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If Me.cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeShowAllThisMonth()
                            Exit Select
                        End If
                        AgyInfo(20) = Me.cboSecondList.Text
                    End If
                    bytypeThisMonth()
                Case Is = "ByType"
                    If Me.cboSecondList.Text = "Select a Handler" Or Me.cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If Me.cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeAll()
                            Exit Select
                        End If
                        AgyInfo(20) = Me.cboSecondList.Text
                    End If
                    ByType()
                ' The K9 modes read no handler box here and leave AgyInfo(20) as it is.
                Case Is = "ByK9SelYear"
                    K9bySelYear()
                Case Is = "ByK9SelMonth"
                    K9SelectedMonth()
                Case Is = "K9ThisMonth"
                    K9ThisMonth()
                Case Is = "ByK9"
                    byK9()
                Case Is = "ByHandlerSelYear"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            bySelYear()
                            Exit Select
                        End If
                        AgyInfo(20) = CboSelList.Text
                    End If


                    handlerBySelYear()
                Case Is = "ByHandlerSelMonth"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            bySelMonth()
                            Exit Select
                        End If
                        AgyInfo(20) = CboSelList.Text
                    End If
                    HandlerSelectedMonth()
                Case Is = "HandlerThisMonth"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            CurrentMonth()
                            Exit Select
                        End If
                        AgyInfo(20) = CboSelList.Text
                    End If
                    HandlerThisMonth()
                Case Is = "ByHandler"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            ShowAllRecords()
                            Exit Select
                        End If
                        AgyInfo(20) = CboSelList.Text
                    End If
                    byHandler()
                Case Is = "BySelYear"
                    bySelYear()
                Case Is = "ShowAll"
                    ShowAllRecords()
                Case Is = "All current month"
                    CurrentMonth()
                Case Is = "BySelMonth"
                    bySelMonth()
                ' Reached only when the mode string matches no case; it shows the rows for
                ' AgyInfo(3), like the fallback in Training_Load.
                Case Else
                    Me.TrainingTableAdapter.FillByHandler(Me.WELDEFENDataSet.training, AgyInfo(3))
            End Select
            ' AgencyInfo is refilled after every successful filter.
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)

            ' The report is refilled only when it is already open, so it shows the same filter as
            ' the grid.
            If reportOpen = True Then
                Call ReportFiller()
            End If
            Me.TrainingDataGridView.Focus()
            ' The Tab keystroke goes to the grid that has just taken focus, moving its current
            ' cell forward by one.
            SendKeys.Send("{TAB}")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Any click records the row's ID in myGuid, but only a click in column 0 opens the record. An
    ''' empty grid has no CurrentRow, so the error is shown as "no records" instead of the generic
    ''' message.
    ''' </summary>
    Private Sub TrainingDataGridView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TrainingDataGridView.Click
        Try
            ' InfoPass and myGuid are set before TngForm is created, so they are in place when it
            ' loads.
            InfoPass = "selected"
            myGuid = TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value
            If TrainingDataGridView.CurrentCell.ColumnIndex = 0 Then
                Dim frmTng As New TngForm
                frmTng.WindowState = FormWindowState.Maximized
                frmTng.MdiParent = K9Main
                frmTng.Show()
                ' This list closes once the record form is shown; its FormClosing handler then
                ' re-enables the main menus.
                Me.Close()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("There are no records showing!", "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the record from a double-click in any column, unlike the single click, which requires
    ''' column 0.
    ''' </summary>
    Private Sub TrainingDataGridView_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles TrainingDataGridView.DoubleClick
        Try
            InfoPass = "selected"
            myGuid = TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value
            Dim frmTng As New TngForm
            frmTng.WindowState = FormWindowState.Maximized
            frmTng.MdiParent = K9Main
            frmTng.Show()
            ' Closed after the grid's own double-click handling: Mono's grid still reads the mouse
            ' position after this handler, which fails once the form is disposed.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Replaces CboSelList's items with each dog name from k9info, skipping nulls and sorting
    ''' alphabetically. Unlike the handler list, no "All Users" entry is added.
    ''' </summary>
    Private Sub fillK9List()
        Dim reader As OleDbDataReader
        Dim command As OleDbCommand
        Try
            ' Clearing first keeps repeated calls from adding duplicate names.
            CboSelList.Items.Clear()
            Call connectToDB()
            command = New OleDbCommand
            command.Connection = K9Connection
            ' DISTINCT covers only the name, so each dog appears once whatever its training
            ' types.
            command.CommandText = "Select DISTINCT K9_Name FROM k9info WHERE (((K9_Name) Is Not Null))ORDER BY K9_Name; "
            reader = command.ExecuteReader
            Do While reader.Read
                CboSelList.Items.Add(reader.Item("K9_Name"))
            Loop
            ' The reader is closed before the connection, and the command is disposed after both.
            reader.Close()
            K9Connection.Close()
            If command IsNot Nothing Then
                command.Dispose()
            End If

            If reader IsNot Nothing Then
                If Not reader.IsClosed Then
                    reader.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' The Finally block closes K9Connection if it is still open and disposes it, both
            ' after a successful read and after an exception.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Refills the grid with the rows for the dog named in cboSecondList, then refreshes the report
    ''' if it is open.
    ''' </summary>
    Private Sub cboK9Select_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.TrainingTableAdapter.FillByK9(Me.WELDEFENDataSet.training, Me.cboSecondList.Text)

            If reportOpen = True Then
                Call ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Builds the handler choices for CboSelList: "All Users" first, then each distinct non-null
    ''' handler from handlerinfo in alphabetical order. fillTngDatagridview treats that first entry
    ''' as the request for unfiltered results.
    ''' </summary>
    Private Sub fillHandlerList()
        Dim reader As OleDbDataReader
        Dim command As OleDbCommand
        Try
            CboSelList.Items.Clear()
            ' "All Users" is added before the database names, so it stays at the top whatever the
            ' ORDER BY returns.
            Me.CboSelList.Items.Add("All Users")
            Call connectToDB()
            command = New OleDbCommand
            command.Connection = K9Connection
            command.CommandText = "Select DISTINCT Handler_Info FROM handlerinfo WHERE (((Handler_Info) Is Not Null))ORDER BY Handler_Info; "
            reader = command.ExecuteReader
            Do While reader.Read
                CboSelList.Items.Add(reader.Item("Handler_Info"))
            Loop
            reader.Close()
            K9Connection.Close()
            If command IsNot Nothing Then
                command.Dispose()
            End If

            If reader IsNot Nothing Then
                If Not reader.IsClosed Then
                    reader.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' As in fillK9List, the connection is closed if open and disposed on every exit from
            ' this method.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Loads every training row with no filter and refreshes the open report to match. Unlike
    ''' fillTngDatagridview, it does not change AgyInfo(19) or AgyInfo(20).
    ''' </summary>
    Private Sub btnListAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.TrainingTableAdapter.Fill(Me.WELDEFENDataSet.training)
            If reportOpen = True Then
                Call ReportFiller()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
