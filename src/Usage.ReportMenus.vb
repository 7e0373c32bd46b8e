' Drives the Usage form's report menus: two menu items prepare an entered-date selection filled in
' with today's date, setRecCount reads the row count of USEMain, and seven click handlers swap the
' usage grid for one of ten report viewers and back. The caption of btnPreview serves as the
' open/closed state: "View Report" means the grid is showing and a menu click opens its report,
' while "Close Report" means a report is up and the next click closes it. Opening sets reportOpen,
' calls ReportFiller, docks and refreshes one viewer, hides the grid and disables the add and
' delete buttons, and closing reverses this. Shared state is the form-level reportOpen flag, the
' AgyInfo array, recCount and K9Connection.
Imports System.Data.OleDb
Imports Microsoft
Imports System.Windows.Forms.MessageBox
Imports System.Drawing.Printing
Imports Microsoft.Office.Interop

Partial Public Class Usage
    Inherits System.Windows.Forms.Form

#Region "Report Selection"

    'User Entered Date
    Private Sub subEnteredDateAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subEnteredDateAll.Click
        Try
            ' Any exception from the setup call or the date conversion goes to the Catch, which
            ' only shows ex.Message; steps that already ran are not undone.
            setupByEnteredDateAll()
            ' Date.Now.Date has a midnight time part, so CType gives only the date in the current
            ' culture's short date form with no time. Because this runs after the setup call,
            ' today's date is what the combo shows when the handler ends.
            Me.cboSecondList.Text = CType(Date.Now.Date, String)
            ' AgyInfo(21) is copied from the combo rather than from the date itself, so both hold
            ' exactly the same string.
            AgyInfo(21) = Me.cboSecondList.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub subEnteredDateByHandler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subEnteredDateByHandler.Click
        Try
            ' Follows the same steps as subEnteredDateAll_Click, then also puts the value from
            ' AgyInfo(3) into the selection combo.
            setupEnteredDateByHandler()
            Me.cboSecondList.Text = CType(Date.Now.Date, String)
            AgyInfo(21) = Me.cboSecondList.Text
            ' set the text of the combo box
            Me.CboSelList.Text = AgyInfo(3) 'get the handler
            ' After this line CboSelList.Text, AgyInfo(3) and AgyInfo(20) start from the same
            ' value.
            AgyInfo(20) = AgyInfo(3) 'display it in the lstbox
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Record Count"
    ''' <summary>
    ''' Stores the number of USEMain rows in recCount, using the shared K9Connection that
    ''' Module1.connectToDB is expected to prepare. On any failure a message box is shown and
    ''' recCount keeps whatever value it had before.
    ''' </summary>
    Public Sub setRecCount()
        Dim comm As OleDbCommand = Nothing
        Try
            Module1.connectToDB()
            comm = New OleDbCommand("SELECT COUNT(*) from " & _
                                    "USEMain", K9Connection)
            ' ExecuteScalar returns an Object, so it is converted implicitly on assignment;
            ' COUNT(*) on an empty table yields 0, not Nothing.
            recCount = comm.ExecuteScalar
            ' The connection is closed here and again in Finally; calling Close on an already
            ' closed OleDbConnection does nothing, so the second call only matters when the query
            ' failed.
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' comm is still Nothing if the failure came before the command was built, hence the
            ' check before Dispose.
            If comm IsNot Nothing Then comm.Dispose()
            If K9Connection IsNot Nothing Then K9Connection.Close()
        End Try
    End Sub

#End Region


#Region "ReportFiller"


    ''' <summary>
    ''' Only closes a report, with the same steps as the close branch of mnuUseSummary1_Click minus
    ''' the DisplayStyle reset.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Try
            ' There is no "View Report" case, so clicking the button while the grid is showing
            ' does nothing; reports are opened only from the menu items.
            Select Case btnPreview.Text
                ' Hides all ten viewers, so it clears whichever report is up regardless of which
                ' menu opened it.
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer1.Visible = False
                    Me.ReportViewer2.Visible = False
                    Me.ReportViewer3.Visible = False
                    Me.ReportViewer4.Visible = False
                    Me.ReportViewer5.Visible = False
                    Me.ReportViewer6.Visible = False
                    Me.ReportViewer7.Visible = False
                    Me.ReportViewer8.Visible = False
                    Me.ReportViewer9.Visible = False
                    Me.ReportViewer10.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Toggles ReportViewer1. From "View Report" it builds and shows the report; from "Close
    ''' Report" it returns to the grid, so a second click on any report item while a report is open
    ''' closes instead of opening.
    ''' </summary>
    Private Sub mnuUseSummary1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUseSummary1.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    ' The wait cursor plus DoEvents let the form repaint before ReportFiller and
                    ' RefreshReport block the UI thread.
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ' ReportFiller runs before the viewer is shown and refreshed, so the viewer's
                    ' refresh comes after it.
                    ReportFiller()
                    Me.ReportViewer1.Visible = True
                    ' Dock Fill makes the viewer take the space the hidden grid used.
                    Me.ReportViewer1.Dock = DockStyle.Fill
                    ReportViewer1.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable listing of Usage Records."
                    ' ImageAndText here and Image in the close branch switch the button between
                    ' showing its caption and showing only its image; the handlers for viewers 2,
                    ' 3 and 7 do not touch DisplayStyle.
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                ' This close branch hides all ten viewers, not just ReportViewer1.
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer1.Visible = False
                    Me.ReportViewer2.Visible = False
                    Me.ReportViewer3.Visible = False
                    Me.ReportViewer4.Visible = False
                    Me.ReportViewer5.Visible = False
                    Me.ReportViewer6.Visible = False
                    Me.ReportViewer7.Visible = False
                    Me.ReportViewer8.Visible = False
                    Me.ReportViewer9.Visible = False
                    Me.ReportViewer10.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            ' Resets the cursor, which the other handlers' Catch blocks leave as the wait cursor.
            Cursor = Cursors.Default
            ' If the caption is still "View Report", the failure came before the switch to "Close
            ' Report", so reportOpen is cleared to match the grid still being on screen. For
            ' example, an exception in ReportFiller leaves the caption unchanged and reportOpen
            ' False.
            If btnPreview.Text = "View Report" Then reportOpen = False
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same open/close toggle as mnuUseSummary1_Click but for ReportViewer2. Its close branch hides
    ''' only ReportViewer2, so a viewer opened from another menu keeps its Visible setting.
    ''' </summary>
    Private Sub mnuUsageSummary2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUsageSummary2.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer2.Visible = True
                    Me.ReportViewer2.Dock = DockStyle.Fill
                    ReportViewer2.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Usage Summary Report."
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer2.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            ' No cursor reset or reportOpen rollback here; a failure after the wait cursor is set
            ' leaves it showing and reportOpen True.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Toggle for ReportViewer3, built the same way as mnuUsageSummary2_Click, with DisplayStyle
    ''' unchanged on both branches.
    ''' </summary>
    Private Sub mnuUsageSummaryTimeGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUsageSummaryTimeGraph.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer3.Visible = True
                    Me.ReportViewer3.Dock = DockStyle.Fill
                    ReportViewer3.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Usage Time Graph."
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer3.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Toggle for ReportViewer4, setting DisplayStyle like mnuUseSummary1_Click but hiding only
    ''' ReportViewer4 on close.
    ''' </summary>
    Private Sub mnuUseActSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUseActSummary.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer4.Visible = True
                    Me.ReportViewer4.Dock = DockStyle.Fill
                    ReportViewer4.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Activity Summary Report."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()

                ' Reached when any report is open, not just this one, since the branch is chosen
                ' from the shared button caption alone.
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer4.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True

            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Toggle for ReportViewer5, with the same steps and DisplayStyle handling as
    ''' mnuUseActSummary_Click.
    ''' </summary>
    Private Sub mnuUseActSummaryGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUseActSummaryGraph.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer5.Visible = True
                    Me.ReportViewer5.Dock = DockStyle.Fill
                    ReportViewer5.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Activity Summary Graph."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()

                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer5.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True

            End Select
        Catch ex As Exception
            ' reportOpen and the cursor are not rolled back here, so after a failed open they may
            ' not match what is on screen.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Toggle for ReportViewer6, following the same pattern as mnuUseActSummaryGraph_Click.
    ''' </summary>
    Private Sub mnuUseActTotalsGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUseActTotalsGraph.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer6.Visible = True
                    Me.ReportViewer6.Dock = DockStyle.Fill
                    ReportViewer6.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Activity Totals Graph."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    reportOpen = False
                    ' Only ReportViewer6 is hidden; the caption reset makes the next menu click
                    ' open a report again.
                    Me.ReportViewer6.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True

            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Toggle for ReportViewer7, following the pattern of mnuUsageSummary2_Click, leaving
    ''' DisplayStyle untouched.
    ''' </summary>
    Private Sub mnuUseActAlertEval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUseActAlertEval.Click
        Try
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer7.Visible = True
                    Me.ReportViewer7.Dock = DockStyle.Fill
                    ReportViewer7.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Usage Alert Report."
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                ' Restores the grid and the add and delete buttons, and sets the caption back so
                ' the next report click opens instead of closes.
                Case "Close Report"
                    reportOpen = False
                    Me.ReportViewer7.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region

End Class
