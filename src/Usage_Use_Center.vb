' Lists usage records in a grid, lets the user filter them by several modes, and opens a chosen
' record in the detail form. State is shared through the AgyInfo array. Slot 19 holds the filter
' mode and slots 20 to 22 hold that mode's values. Slot 3 supplies the default handler, and slot
' 18 is set when the list is shown. Load points the adapters at the configured database, prepares
' the grid and restores the combo texts for the saved mode. Shown then calls fillUseDatagridview,
' which reads those texts back into AgyInfo and dispatches to one query routine per mode. The
' combo lists come from direct OleDb readers on the shared K9Connection.
Imports Microsoft.Reporting.WinForms
Imports System.Data
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Imports System.Drawing.Printing
Partial Public Class Usage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validate commits any edit still pending in a control, and EndEdit pushes the current row
    ''' into the dataset before Update writes the changed USEMain rows. Without those two steps, a
    ''' cell still being edited would be left out of the save. On failure the message is shown and
    ''' the unsaved changes stay in the dataset.
    ''' </summary>
    Private Sub SaveList()
        Try
            Me.Validate()
            Me.USEMainBindingSource.EndEdit()
            Me.USEMainTableAdapter.Update(Me.WELDEFENDataSet.USEMain)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub Usage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The wait cursor stays on through the first data fill and is reset at the end of
            ' Usage_Shown. DoEvents lets the cursor change paint before the slower setup work
            ' starts.
            Cursor = Cursors.WaitCursor
            Application.DoEvents()
            hideInfoBar()

            ' All four adapters must point at the connection string from settings before any fill
            ' runs; otherwise they keep whatever string they were built with.
            Me.USEMainTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UsageReportDataTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.UsageActsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString

            InitializeDataGridView(USEMainDataGridView)
            usePositionBox(USEMainBindingNavigator)
            ' Sorts descending on the column at index 1, so the largest values in that column come
            ' first.
            Me.USEMainDataGridView.Sort(Me.USEMainDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Descending)
            setRecCount()

            ' AgyInfo(19) holds the last filter mode and AgyInfo(20) to AgyInfo(22) hold its
            ' values. Which slot feeds which box changes with the mode, so each case restores them
            ' in its own order. The combo text set here is read back by fillUseDatagridview when
            ' Usage_Shown runs.
            Select Case AgyInfo(19)
                Case "BySelMonth"
                    setupShowAllSelMonth()
                Case "BySelYear"
                    setupShowAllSelYear()
                Case "showAllThisMonth"
                    setupShowAllThisMonth()
                Case "ShowAll"
                    setupShowAll()
                Case "AllToday"
                    setupAllRecordsToday()
                Case "ByEnteredDate"
                    setupByEnteredDateAll()
                    cboSecondList.Text = AgyInfo(21)
                Case "ByEnteredDateByHandler"
                    setupEnteredDateByHandler()
                    CboSelList.Text = AgyInfo(20)
                    cboSecondList.Text = AgyInfo(21)
                Case "ByTypeSelYear"
                    setupTypeSelYear()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(22)
                    cboThirdList.Text = AgyInfo(20)
                Case "ByTypeSelMonth"
                    setupTypeSelMonth()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(22)
                    cboThirdList.Text = AgyInfo(20)
                Case "TypeThisMonth"
                    setupTypeThisMonth()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(20)
                Case "ByType"
                    setupTypeShowAll()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(20)
                Case "ByK9SelYear"
                    setupk9BySelYear()
                    CboSelList.Text = AgyInfo(20)
                    cboSecondList.Text = AgyInfo(21)
                Case "ByK9SelMonth"
                    setupK9BySelMonth()
                    CboSelList.Text = AgyInfo(20)
                    cboSecondList.Text = AgyInfo(21)
                Case "K9ThisMonth"
                    setupK9ThisMonth()
                    CboSelList.Text = AgyInfo(20)
                Case "ByHandler"
                    setupByHandler()
                    CboSelList.Text = AgyInfo(20)
                Case "ByK9"
                    setupByK9()
                    CboSelList.Text = AgyInfo(20)
                Case "ByHandlerSelYear"
                    setupHandlerSelYear()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(20)
                Case "ByHandlerSelMonth"
                    setupHandlerSelMonth()
                    CboSelList.Text = AgyInfo(21)
                    cboSecondList.Text = AgyInfo(20)
                Case "HandlerThisMonth"
                    setupsubHandlerThisMonth()
                    CboSelList.Text = AgyInfo(20)
                ' An empty or unknown mode falls back to handler mode with AgyInfo(3) as the
                ' handler. Both the mode and slot 20 are written, so the fill in Usage_Shown and
                ' the next load see a matching state.
                Case Else
                    setupByHandler()
                    AgyInfo(19) = "ByHandler"
                    CboSelList.Text = AgyInfo(3)
                    AgyInfo(20) = AgyInfo(3)
            End Select
            ' Checking this button raises rbWrapOff_CheckedChanged, so the grid always starts with
            ' wrapping off.
            rbWrapOff.Checked = True
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' The two wrap buttons are a pair. CheckedChanged fires on both when the selection moves, so
    ''' each handler acts only when its own button becomes checked.
    ''' </summary>
    Private Sub rbWrapOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWrapOff.CheckedChanged
        Try
            If rbWrapOff.Checked = True Then
                USEMainDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.[False]
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    Private Sub rbWrapOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWrapOn.CheckedChanged
        Try
            If rbWrapOn.Checked = True Then
                USEMainDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.[True]
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' The fill runs here rather than in Load because Load must first set up the mode and combo
    ''' texts that fillUseDatagridview reads back.
    ''' </summary>
    Private Sub Usage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            fillUseDatagridview()
            WindowState = FormWindowState.Maximized
            ' Marks this list as the current one and updates the main form's info bar to entry 5
            ' with a matching label.
            AgyInfo(18) = "UseList"
            frmK9Main.lstInfoBar.SelectedIndex = 5
            frmK9Main.lblInfbarForm.Text = "Listing of K-9 Usage Reports"
            ' SetTotals runs after the fill, so it sees the rows that were just loaded.
            SetTotals()
            GroupBox2.Visible = True
            GroupBox2.Text = "Usage Count Summary for " & AgyInfo(3)
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    Private Sub fillK9List()
        Try
            CboSelList.Items.Clear()
            connectToDB()
            Dim readerInfo As OleDbDataReader
            Dim KeyCommand As New OleDbCommand
            KeyCommand.Connection = K9Connection
            ' DISTINCT covers the name and training-type pair, but only the name is added, so a
            ' name appears once for each distinct training type it has.
            KeyCommand.CommandText = "Select DISTINCT K9_Name, K9Info_TypeTraining FROM k9info WHERE (((K9_Name) Is Not Null))ORDER BY K9_Name; "
            readerInfo = KeyCommand.ExecuteReader
            Do While (readerInfo.Read)
                CboSelList.Items.Add(readerInfo.Item("K9_Name"))
            Loop
            readerInfo.Close()
            K9Connection.Close()
            If KeyCommand IsNot Nothing Then
                KeyCommand.Dispose()
            End If
            If readerInfo IsNot Nothing Then
                If Not readerInfo.IsClosed Then
                    readerInfo.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This block runs on both success and failure, closing and disposing the shared
            ' connection. Each later routine relies on connectToDB to supply a usable connection
            ' again.
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then

                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub
    Private Sub fillHandlerList()
        Try
            CboSelList.Items.Clear()
            ' "All Users" is always the first entry. fillUseDatagridview treats that text as "no
            ' handler filter" instead of a handler name.
            CboSelList.Items.Add("All Users")
            connectToDB()
            Dim readerInfo As OleDbDataReader
            Dim KeyCommand As New OleDbCommand
            KeyCommand.Connection = K9Connection
            ' Handler names are distinct, non-null and sorted, and they follow the fixed "All
            ' Users" entry.
            KeyCommand.CommandText = "Select DISTINCT Handler_Info FROM handlerinfo WHERE (((Handler_Info) Is Not Null))ORDER BY Handler_Info; "
            readerInfo = KeyCommand.ExecuteReader
            Do While (readerInfo.Read)
                CboSelList.Items.Add(readerInfo.Item("Handler_Info"))
            Loop
            readerInfo.Close()
            K9Connection.Close()
            If KeyCommand IsNot Nothing Then
                KeyCommand.Dispose()
            End If
            If readerInfo IsNot Nothing Then
                If Not readerInfo.IsClosed Then
                    readerInfo.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If K9Connection IsNot Nothing Then
                If K9Connection.State = ConnectionState.Open Then

                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub
    Public Sub fillUseDatagridview()
        Try
            ' With constraints off, rows loaded into DsTngReport are not checked against its keys
            ' and relations.
            DsTngReport.EnforceConstraints = False
            ' A branch that ends in Exit Select skips the filtered query but still reaches the
            ' AgencyInfo fill, the report refresh and the focus change below.
            Select Case AgyInfo(19)
                Case "AllToday"
                    allRecordsToday()
                Case "ByEnteredDate"
                    ' The query runs only when the box text parses as a date. Otherwise, for
                    ' example with "abc", the grid keeps its previous contents and slot 21 is
                    ' unchanged.
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(21) = cboSecondList.Text
                        byEnteredDateAll()
                    End If
                ' An empty handler box means the default handler in AgyInfo(3). "All Users" runs
                ' the unfiltered entered-date query instead and leaves the Select. If the date
                ' text does not parse, byEnteredDateByHandler still runs with whatever slots 20
                ' and 21 already hold.
                Case "ByEnteredDateByHandler"
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(21) = cboSecondList.Text
                        If CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        Else
                            If CboSelList.Text = "All Users" Then
                                byEnteredDateAll()
                                AgyInfo(20) = "All Users"
                                Exit Select
                            Else
                                AgyInfo(20) = CboSelList.Text
                            End If
                        End If
                    End If
                    byEnteredDateByHandler()
                ' "Select a Handler" or an empty third box falls back to the default handler. The
                ' "All Users" test reads the stored AgyInfo(20), so it matches only when a
                ' previous fill or Load left that value there.
                Case "ByTypeSelYear"
                    If cboThirdList.Text = "Select a Handler" Or cboThirdList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If AgyInfo(20) = "All Users" Then
                            byTypeSelYearAll()
                            Exit Select
                        Else
                            AgyInfo(20) = cboThirdList.Text
                        End If
                    End If
                    TypeSelectedYear()
                Case "ByTypeSelMonth"
                    ' Slot 22 is stored from the second box first, which matches Load restoring
                    ' cboSecondList from slot 22 for this mode.
                    AgyInfo(22) = cboSecondList.Text
                    If cboThirdList.Text = "Select a Handler" Or cboThirdList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If AgyInfo(20) = "All Users" Then
                            byTypeSelMonthAll()
                            Exit Select
                        Else
                            AgyInfo(20) = cboThirdList.Text
                        End If
                    End If
                    TypeSelectedMonth()
                ' In the TypeThisMonth and ByType modes the handler comes from the second box,
                ' which Load restores from slot 20. The first box here is restored from slot 21.
                Case "TypeThisMonth"
                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeShowAllThisMonth()
                            Exit Select
                        Else
                            AgyInfo(20) = cboSecondList.Text
                        End If
                    End If
                    bytypeThisMonth()
                Case "ByType"

                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            byTypeShowAll()
                            Exit Select
                        Else
                            AgyInfo(20) = cboSecondList.Text
                        End If
                    End If
                    byType()
                ' The K9 modes copy no combo text into AgyInfo here before calling their routines.
                Case "ByK9SelYear"
                    K9SelectedYear()
                Case "ByK9SelMonth"
                    K9SelectedMonth()
                Case "K9ThisMonth"
                    K9ThisMonth()
                Case "ByK9"
                    byK9()
                ' In handler-year and handler-month modes the handler is kept in slot 21, not 20,
                ' matching Load, which restores CboSelList from slot 21 for these modes.
                Case "ByHandlerSelYear"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(21) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(21) = "All Users"
                            bySelYear()
                            Exit Select
                        Else
                            AgyInfo(21) = CboSelList.Text
                        End If
                    End If
                    HandlerSelectedYear()
                Case "ByHandlerSelMonth"
                    ' The "All Users" branch here does not write slot 21, so that slot keeps the
                    ' previous handler.
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(21) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            bySelMonth()
                            Exit Select
                        Else
                            AgyInfo(21) = CboSelList.Text
                        End If
                    End If
                    HandlerSelectedMonth()
                Case "HandlerThisMonth"
                    ' Only the placeholder text maps to the default handler here. An empty box is
                    ' stored into slot 20 as an empty string and passed on to HandlerThisMonth.
                    If CboSelList.Text = "Select a Handler" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            CurrentMonth()
                            AgyInfo(20) = "All Users"
                            Exit Select
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                    End If
                    HandlerThisMonth()
                Case "ByHandler"
                    If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    Else
                        If CboSelList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            ShowAllRecords()
                            Exit Select
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                    End If
                    byHandler()
                Case "BySelYear"
                    ' Val reads the leading number, so "2015" and "2015x" both give 2015 and pass
                    ' when it is no later than the current year. "1950" fails the lower bound, and
                    ' "abc" gives 0 and is skipped.
                    If Val(AgyInfo(20)) > 1950 And Val(AgyInfo(20)) <= Year(Date.Now) Then
                        bySelYear()
                    End If
                Case "ShowAll"
                    ShowAllRecords()
                Case "showAllThisMonth"
                    CurrentMonth()
                Case "BySelMonth"
                    bySelMonth()
                Case Else
                    byHandler()
            End Select
            ' AgencyInfo is refilled after every mode, including the branches that left through
            ' Exit Select.
            AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)


            ' The report is refreshed only while reportOpen says it is showing, so it follows the
            ' new filter.
            If reportOpen = True Then
                ReportFiller()
            End If

            ' Focuses the grid and sends it a Tab keystroke.
            USEMainDataGridView.Focus()
            SendKeys.Send("{TAB}")


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' A click stores the key from "DataGridViewTextBoxColumn1" in myGuid, but only a click in
    ''' column 0 opens the record. With no rows, CurrentRow is Nothing, and the resulting exception
    ''' shows the "no records" message instead of an error.
    ''' </summary>
    Private Sub USEMainDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles USEMainDataGridView.Click
        Try
            InfoPass = "selected"
            myGuid = CStr(USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
            If USEMainDataGridView.CurrentCell.ColumnIndex = 0 Then
                Dim frm As New UseForm()
                frm.WindowState = FormWindowState.Maximized
                ' The detail form becomes a child of K9Main and is maximized. This list then
                ' closes at once, inside the click handler.
                frm.MdiParent = My.Forms.K9Main
                frm.Show()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("There are no records showing!", "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Having a handler for DataError suppresses the grid's default error dialog when a cell value
    ''' cannot be shown or parsed.
    ''' </summary>
    Private Sub USEMainDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles USEMainDataGridView.DataError
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' A double-click opens the current row from any column, using the same myGuid and InfoPass
    ''' hand-off as a single click in column 0.
    ''' </summary>
    Private Sub USEMainDataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles USEMainDataGridView.DoubleClick
        Try
            InfoPass = "selected"
            myGuid = CStr(USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
            Dim frm As New UseForm()
            frm.WindowState = FormWindowState.Maximized
            frm.MdiParent = My.Forms.K9Main
            frm.Show()
            ' Closed after the grid's own double-click handling: Mono's grid reads the mouse position
            ' after this handler, which fails once the form is disposed.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the box while its list is open. CboSelList_DropDownClosed restores the normal
    ''' colours.
    ''' </summary>
    Private Sub CboSelList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDown
        Try
            CboSelList.BackColor = Color.CornflowerBlue
            CboSelList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
    ''' <summary>
    ''' Returns the box to white with blue text once its list closes.
    ''' </summary>
    Private Sub CboSelList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDownClosed
        Try
            CboSelList.BackColor = Color.White
            CboSelList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
    End Sub
End Class
