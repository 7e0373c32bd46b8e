' Runs a one-time upgrade of the log database and handles the form's report views, text-case
' toggle and reference filter. checkTable uses a version row in tblCheckData to decide which
' schema changes still need to run. The three report menu handlers share btnPreview.Text as the
' flag for whether a report is open. The case and filter handlers keep their state in My.Settings,
' FilterType and AgyInfo.
Imports System.Data.OleDb
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms


Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upgrades the database in steps keyed by the DBID row's level. A database with no
    ''' tblCheckData first gets the table, the MEMO column and a level-100 row. It then falls
    ''' straight into the level-100 step below, so a fresh database reaches level 200 in one call.
    ''' Errors go to a message box and are not rethrown.
    ''' </summary>
    Private Sub checkTable() 'Checks LOG database table structure, adds needed columns if not found
        Dim Cmd1 As New OleDbCommand
        Dim CmdUpdateDate As New OleDbCommand

        Try
            ConnectToLogDB()

            ' Restricting the column schema to tblCheckData returns one row per column, so zero
            ' rows means the table does not exist yet.
            Dim TableInfo As DataTable = LogConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, "tblCheckData"})


            If TableInfo.Rows.Count = 0 Then
                Cmd1.Connection = LogConnection
                Cmd1.CommandText = "CREATE TABLE tblCheckData (tblCheckDataID TEXT(50) PRIMARY KEY, " & _
                    "tblCheckData_DBlevel NUMBER, tblCheckData_Date DATE); "
                Cmd1.ExecuteNonQuery()

                Cmd1.Connection = LogConnection
                Cmd1.CommandText = "ALTER TABLE Log ALTER COLUMN Log_Entry MEMO; "
                Cmd1.ExecuteNonQuery()

                CmdUpdateDate.Connection = LogConnection
                ' The level is written as the text '100' into a NUMBER column, and the date comes
                ' from the single positional OleDb parameter.
                CmdUpdateDate.CommandText = "INSERT INTO tblCheckData (tblCheckDataID, tblCheckData_DBlevel, " & _
                    "tblCheckData_Date)VALUES ('DBID', '100', ?); "
                CmdUpdateDate.Parameters.AddWithValue("?", Date.Now)
                CmdUpdateDate.ExecuteNonQuery()

                MessageBox.Show("The DAILY LOG database that you are currently connected to has been updated. It is " & _
                "*VERY IMPORTANT* that the CYDERIA 2006 Software on any other computers that will connect to the DAILY LOG " & _
                "database to which you are currently connected, be updated to at least version 3.2.75.1. If you are part " & _
                "of a large agency that uses CYDERIA software, please notify other department K-9 handlers or your IT department" & _
                " where necessary. An error may occur on any computer that opens the Daily Log form without the update.", "***IMPORTANT MESSAGE***", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If

            Dim lnqstring As String
            ConnectToLogDB()

            ' This query runs whether or not the table was just created, so the new row is
            ' upgraded in the same pass.
            Dim cmdIDLevel As New OleDbCommand("SELECT tblCheckData_DBlevel from tblCheckData WHERE tblCheckDataID ='DBID'; ", LogConnection)
            lnqstring = cmdIDLevel.ExecuteScalar

            ' The scalar is held as a String and compared with the number 100, so only a level of
            ' 100 runs this step. Any other level, such as 200 after the upgrade, leaves the
            ' schema alone.
            Select Case lnqstring
                Case 100
                    Cmd1.Connection = LogConnection
                    Cmd1.CommandText = "ALTER TABLE Log ALTER COLUMN Log_EntryType Text(50); "
                    Cmd1.ExecuteNonQuery()

                    ' Raising the level to 200 only after the ALTER succeeds means a failed ALTER
                    ' leaves the level at 100, and the step is tried again on the next call.
                    Cmd1.CommandText = "UPDATE tblCheckData SET tblCheckData_DBlevel = '200' WHERE tblCheckDataID ='DBID'; "
                    Cmd1.ExecuteNonQuery()

                    MessageBox.Show("The DAILY LOG database that you are currently connected to has been updated.", _
                                    "***DB UPDATED ***", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Select

            LogConnection.Close()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Closing here as well as inside the Try means the connection is not left open when a
            ' schema command throws.
            If Not Cmd1 Is Nothing Then Cmd1.Dispose()
            If LogConnection IsNot Nothing Then
                If LogConnection.State = ConnectionState.Open Then LogConnection.Close()
            End If

        End Try
    End Sub


    ''' <summary>
    ''' Toggles ReportViewer1 over the grid, using btnPreview.Text as the open/closed state. Each
    ''' report handler reads and flips that same label.
    ''' </summary>
    Private Sub DailyLogReport1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyLogReport1ToolStripMenuItem.Click
        Try
            ' Turning off constraint enforcement keeps rows that break the dataset's constraints
            ' from throwing while the report's data loads.
            DsTngReport.EnforceConstraints = False

            Select Case btnPreview.Text 'Check which BUTTON LABEL is shown, and act accordingly
                Case "View Report"
                    ReportViewer1.Visible = True
                    ReportViewer1.RefreshReport()
                    ReportViewer1.Dock = DockStyle.Fill
                    SplitContainer1.SplitterDistance = 50
                    LogDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    ' Disabling delete and new entry stops log edits while a report covers the
                    ' grid.
                    btnDeleteLog.Enabled = False
                    btnLogNew.Enabled = False
                Case "Close Report"
                    ' 367 - 104 = 263 restores the splitter from the 50 used while a report is
                    ' shown.
                    SplitContainer1.SplitterDistance = (367 - 104)
                    ReportViewer1.Visible = False
                    LogDataGridView.Visible = True
                    btnPreview.Text = "View Report"
            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as the first report, but for ReportViewer2.
    ''' </summary>
    Private Sub DailyLogReport2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyLogReport2ToolStripMenuItem.Click
        Try

            Select Case btnPreview.Text 'Check which BUTTON LABEL is shown, and act accordingly
                Case "View Report"
                    ReportViewer2.Visible = True
                    ReportViewer2.RefreshReport()
                    SplitContainer1.SplitterDistance = 50
                    ReportViewer2.Dock = DockStyle.Fill
                    LogDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnDeleteLog.Enabled = False
                    btnLogNew.Enabled = False

                Case "Close Report"
                    SplitContainer1.SplitterDistance = (367 - 104)
                    ReportViewer2.Visible = False
                    LogDataGridView.Visible = True
                    btnPreview.Text = "View Report"
            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as the first report, but for ReportViewer3.
    ''' </summary>
    Private Sub CaseRelatedReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CaseRelatedReportToolStripMenuItem.Click
        Try

            Select Case btnPreview.Text 'Check which BUTTON LABEL is shown, and act accordingly
                Case "View Report"
                    ReportViewer3.Visible = True
                    ReportViewer3.RefreshReport()
                    SplitContainer1.SplitterDistance = 50
                    ReportViewer3.Dock = DockStyle.Fill
                    LogDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    btnDeleteLog.Enabled = False
                    btnLogNew.Enabled = False

                Case "Close Report"
                    SplitContainer1.SplitterDistance = (367 - 104)
                    ReportViewer3.Visible = False
                    LogDataGridView.Visible = True
                    btnPreview.Text = "View Report"
            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Flips the saved casing between Normal and Upper and rewrites the whole entry text to match.
    ''' Going to Upper applies UCase$. Going back to Normal passes the text through
    ''' Module1.mCaseSent. Any other stored casing leaves the text unchanged.
    ''' </summary>
    Private Sub lnkLower_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLower.LinkClicked
        Try

            Dim idx As Integer = Log_EntryTextBox.SelectionStart
            Select Case My.Settings.CharacterCase
                Case CharacterCasing.Normal
                    Log_EntryTextBox.Text = UCase$(Log_EntryTextBox.Text)
                    My.Settings.CharacterCase = CharacterCasing.Upper
                Case CharacterCasing.Upper
                    My.Settings.CharacterCase = CharacterCasing.Normal
                    Log_EntryTextBox.Text = Module1.mCaseSent(Log_EntryTextBox.Text)
            End Select

            ' Saving makes the chosen casing persist across sessions.
            My.Settings.Save()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets both combo boxes, sets the user-by-reference filter mode and fills the reference
    ''' list. It then stores the chosen filter in AgyInfo before calling userByReference.
    ''' </summary>
    Private Sub AllByReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllByReferenceToolStripMenuItem.Click
        Try
            cboLogSelect.Visible = True
            cboLogSelect.Enabled = True
            cboDate.Visible = True
            cboDate.Text = "All Users"
            ' cboDate is locked to show "All Users" because this filter covers every user.
            cboDate.Enabled = False
            cboDate.Items.Clear()
            cboDate.Text = "All Users"
            cboLogSelect.Items.Clear()
            cboLogSelect.Text = "Select a Reference"
            ' FilterType is set before fillRefList and userByReference run, so both run with the
            ' new mode already in place.
            FilterType = "ByUserRef"

            fillRefList()

            AgyInfo(20) = "All Users"
            ' This takes whatever cboLogSelect shows after fillRefList, which is the placeholder
            ' text unless fillRefList changed it.
            AgyInfo(21) = cboLogSelect.Text

            userByReference()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ApplyFilterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyFilterToolStripMenuItem.Click
        Try
            ' Only the exact string "1" disables the all-users reference filter. Any other value,
            ' including an empty one, enables it.
            If AgyInfo(4) = "1" Then
                AllByReferenceToolStripMenuItem.Enabled = False
            Else
                AllByReferenceToolStripMenuItem.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
End Class
