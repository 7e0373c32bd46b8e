' Runs the daily log form from opening to closing and handles its editing actions. On load, it
' makes sure a log database file sits beside the configured main database. If that file is
' missing, it copies a bundled one and stores its path and connection settings. On first show, it
' points the table adapters at the stored connection strings, fills the reference list and grid,
' and offers to create an entry when none are visible. New entries get a fresh GUID id, timestamps
' and the current user. Saving runs validateLog and writes through UpdateDB only when the shared
' errLevel flag stays 0; the exit and citation handlers also read that flag after they trigger a
' save.
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.File
Imports System.Deployment.Application
Imports Microsoft.Office.Interop
Imports System.ComponentModel

Partial Public Class DailyLog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the shared frmDailyLog reference that DailyLog_Load sets, so code that reads it
    ''' afterwards finds no open log form.
    ''' </summary>
    Private Sub DailyLog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            frmDailyLog = Nothing

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    Private Sub DailyLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Publishes this instance through the shared frmDailyLog field until FormClosed resets it.
        frmDailyLog = Me
        keepBoxValues(Me.LogBindingSource)

        Dim dbPath As String

        ' Slot 3 holds the user name that btnLogNew stamps into new entries; it is copied into
        ' slot 20 here.
        AgyInfo(20) = AgyInfo(3)

        ' The log database goes in the folder of the database named by DBPath; for example, a
        ' DBPath of "D:\App\Main.mdb" gives "D:\App\DailyLog.mdb".
        Dim nwPath As String = System.IO.Path.GetDirectoryName(My.Settings.DBPath)

        dbPath = nwPath & "\DailyLog.mdb"

        Dim CheckFor As Boolean

        Try
            ' The combo shows a prompt rather than a real filter choice, and the filter starts as
            ' the officer's entries for today.
            cboLogSelect.Text = "< Select a filter"
            FilterType = "ByOfficerToday"
            CheckFor = File.Exists(dbPath)
            ' The bundled copy is installed and the settings rewritten only when the file is
            ' missing. An existing file keeps whatever LogConnString and LogPath were stored
            ' before.
            If CheckFor = False Then

                ' Network-deployed installs keep the bundled database in the deployment data
                ' directory, and other installs keep it beside the executable. If the source is
                ' absent, File.Copy throws, the Catch reports it, and the settings stay unchanged.
                If ApplicationDeployment.IsNetworkDeployed Then
                    File.Copy(ApplicationDeployment.CurrentDeployment.DataDirectory & "\DailyLog.mdb", dbPath)
                Else
                    System.IO.File.Copy(Application.StartupPath & "\DailyLog.mdb", dbPath)
                End If

                ' The settings are saved so that DailyLog_Shown, which reads LogConnString, and
                ' later sessions open the copied file.
                My.Settings.LogConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                My.Settings.LogPath = dbPath
                My.Settings.Save()

            End If

            ToolTip1.IsBalloon = True

            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    Private Sub DailyLog_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try

            ' Resize and Shown both pin the splitter at 263. Setting it can throw when the
            ' container is too small for that distance, and any such error is ignored here.
            SplitContainer1.SplitterDistance = 263

        Catch ex As Exception


        End Try
    End Sub


    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click

        Try
            ' Stamps the current culture's short date and short time joined by a space, the same
            ' format btnLogNew uses. Focus then moves on to the end field.
            Log_StartTextBox.Text = Format(Date.Now(), "Short date") & " " & Format(Date.Now(), "Short time")

            Log_EndTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click

        Try
            ' Uses the same stamp format as the start button, then moves focus to the entry type
            ' so the entry can be finished.
            Log_EndTextBox.Text = Format(Date.Now(), "Short date") & " " & Format(Date.Now(), "Short time")

            Log_EntryTypeComboBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Unlocks every editable log field and gives it a white background, then puts focus on the
    ''' start time.
    ''' </summary>
    Private Sub LogEnable()
        Try
            Log_StartTextBox.Enabled = True
            Log_StartTextBox.BackColor = Color.White
            Log_EndTextBox.Enabled = True
            Log_EndTextBox.BackColor = Color.White
            Log_EntryTypeComboBox.Enabled = True
            Log_EntryTypeComboBox.BackColor = Color.White
            Log_ReferenceComboBox.Enabled = True
            Log_ReferenceComboBox.BackColor = Color.White
            Log_EntryTextBox.Enabled = True
            Log_EntryTextBox.BackColor = Color.White
            Log_LocationTextBox.Enabled = True
            Log_LocationTextBox.BackColor = Color.White
            Log_UserTextBox.Enabled = True
            Log_UserTextBox.BackColor = Color.White

            Log_StartTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub LogBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles LogBindingSource.DataError
        Try

        Catch ex As Exception

            MessageBox.Show("(CYDERIA 2006Error) " & ex.ToString)
        End Try
    End Sub

    Private Sub LogBindingSource1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub LogTypeBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnAddCite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCite.Click

        Try
            If Not IsDBNull(Log_IDTextBox.Text) Then
                myGuid = (Log_IDTextBox.Text)

            End If
            ' The entry is saved before the citations dialog opens, so citations attach to a row
            ' that already exists in the database. An entry the save refused or failed to write
            ' is still new or added, and gets no citations.
            Dim entry As DataRowView = LogBindingSource.Current
            LogBindingNavigatorSaveItem.PerformClick()

            If entry IsNot Nothing AndAlso Not entry.IsNew AndAlso entry.Row.RowState <> DataRowState.Added Then

                Dim frmCites As New Cites
                frmCites.ShowDialog()

            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "btnAddCite", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' A save needs at least one row. The entry must also belong to the current user (AgyInfo(3)),
    ''' have no user yet, or be saved while AgyInfo(4) is "3". When the save is refused, only the
    ''' status bar changes, and errLevel keeps whatever value it last had.
    ''' </summary>
    Private Sub LogBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogBindingNavigatorSaveItem.Click

        Try

            If LogBindingSource.Count >= 1 Then

                If AgyInfo(3) = Log_UserTextBox.Text Or Log_UserTextBox.Text = "" Or AgyInfo(4) = "3" Then
                    ' validateLog sets errLevel. The write and the record count refresh happen
                    ' only when every required field passed.
                    validateLog()
                    If errLevel = 0 Then
                        UpdateDB()
                        setRecCount()
                    End If
                Else
                    K9Main.lblStatus.Text = ("Save action cancelled. User not authorized.")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "LogBindingNavigatorSaveItem", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub DailyLog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try

            ' The connection strings are applied here, after Load may have rewritten LogConnString
            ' and before checkTable and the fills that use these adapters.
            LogCiteTableTableAdapter.Connection.ConnectionString = My.Settings.LogConnString
            LogTableAdapter.Connection.ConnectionString = My.Settings.LogConnString
            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            checkTable()

            SplitContainer1.SplitterDistance = 263

            ' Slot 18 records the active form; btnExit sets it back to "Control".
            AgyInfo(18) = "Log"

            frmK9Main.lstInfoBar.SelectedIndex = 11
            frmK9Main.lblInfbarForm.Text = "Officers Daily Log/Reminders"
            fillReferenceList()
            fillMe()

            Call InitializeDataGridView(LogDataGridView)
            LogDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            ' Newest-first order assumes the first column sorts that way when descending.
            LogDataGridView.Sort(LogDataGridView.Columns(0), ListSortDirection.Descending)
            Me.WindowState = FormWindowState.Maximized
            HidePanel.Visible = False

            If LogBindingSource.Count = 0 Then

                ' The default button is No, so pressing Enter does not create a record.
                Dim myres As String = MessageBox.Show("There are currently no Log Entries showing. Would you like to create a new Log Entry now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                ' 6 is the numeric value of DialogResult.Yes.
                If myres = 6 Then
                    btnLogNew.PerformClick()
                End If
            End If

            LogDataGridView.Focus()
            ' Tab moves focus from the grid to the next control in tab order.
            SendKeys.Send("{TAB}")
            Call setRecCount()
            Call countItems()
            Call hideInfoBar()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the reference dropdown from the distinct, non-null Log_Reference values already
    ''' stored, sorted, so earlier references can be picked again. It uses the shared LogConnection
    ''' opened by ConnectToLogDB. The Finally block closes and disposes that connection on both the
    ''' success and error paths, so each call relies on ConnectToLogDB to provide a usable
    ''' connection.
    ''' </summary>
    Private Sub fillReferenceList()
        Try
            Log_ReferenceComboBox.Items.Clear()

            ConnectToLogDB()
            Dim MyREADER As OleDbDataReader

            Dim MyCommand5 As New OleDbCommand
            MyCommand5.Connection = LogConnection
            MyCommand5.CommandText = "Select DISTINCT Log_Reference FROM Log WHERE (((Log_Reference) Is Not Null))ORDER BY Log_Reference; "
            MyREADER = MyCommand5.ExecuteReader


            While MyREADER.Read

                Log_ReferenceComboBox.Items.Add(MyREADER("Log_Reference"))

            End While
            ' The reader is closed before its connection, since an open reader keeps the
            ' connection busy.
            MyREADER.Close()
            LogConnection.Close()

            If MyCommand5 IsNot Nothing Then
                MyCommand5.Dispose()
            End If
            If MyREADER IsNot Nothing AndAlso Not MyREADER.IsClosed Then
                MyREADER.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            If LogConnection IsNot Nothing Then
                If LogConnection.State = ConnectionState.Open Then
                    LogConnection.Close()
                End If
                LogConnection.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnLogNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogNew.Click
        Try

            ' While AgyInfo(7) is "NO", adding stops once recCount passes 20. A recCount of 21
            ' refuses the addition, while 20 still allows one more.
            If AgyInfo(7) = "NO" And recCount > 20 Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Exit Sub
            End If
            ' addCurrentRow runs first so the fields filled below land in the newly added row.
            addCurrentRow(LogBindingSource)
            ' A new GUID string becomes the entry id, so no database lookup is needed to make it
            ' unique.
            Dim myGuid As String = Guid.NewGuid.ToString()
            Log_IDTextBox.Text = (myGuid)

            Log_StampTextBox.Text = Format(Date.Now(), "Short date") & " " & Format(Date.Now(), "Short time")
            Log_StartTextBox.Text = Format(Date.Now(), "Short date") & " " & Format(Date.Now(), "Short time")
            ' The entry is stamped with the current user, which the save handler later compares to
            ' decide who may save it.
            Log_UserTextBox.Text = (AgyInfo(3))
            Log_StartTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

	Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
		Try
			' Exiting saves first, and the form closes only when errLevel is 0 afterwards. A
			' failed validation keeps the form open with its error markers shown.
			checkForBlank()
			LogBindingNavigatorSaveItem.PerformClick()
			If errLevel = 0 Then

				K9Main.Panel1.Width = 200
				K9Main.MnuStripMain.Visible = True
				K9Main.lblStatus.Text = ("Select a task..")


				' recCount is reset on exit because it counts this form's records and feeds the
				' demo limit check in btnLogNew.
				recCount = 0

				AgyInfo(18) = "Control"
				frmK9Main.lstInfoBar.SelectedIndex = 0
				frmK9Main.lblInfbarForm.Text = "Main Menu"
				Me.Close()
			End If

		Catch ex As Exception
			MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

		End Try
	End Sub

    Private Sub linkNewAct_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            btnLogNew.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        Try

            ' The button caption doubles as its state. "Close Report" hides all three viewers,
            ' restores the grid and splitter, and re-enables new and delete. Any other caption
            ' only shows the case-related report item when the filter is ByUserRef.
            Dim mytext As String = btnPreview.Text
            Select Case mytext
                Case Is = "Close Report"
                    If FilterType <> "ByUserRef" Then
                        CaseRelatedReportToolStripMenuItem.Visible = False
                    End If

                    reportOpen = False

                    ReportViewer1.Visible = False
                    ReportViewer2.Visible = False
                    ReportViewer3.Visible = False

                    Me.SplitContainer1.SplitterDistance = 263
                    ReportViewer1.Visible = False
                    Me.LogDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Me.LogDataGridView.Visible = True

                    btnDeleteLog.Enabled = True
                    btnLogNew.Enabled = True

                Case Else
                    If FilterType = "ByUserRef" Then
                        CaseRelatedReportToolStripMenuItem.Visible = True
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub validateLog()
        Try
            ' errLevel is reset on entry so an earlier failure does not block this save. The four
            ' required fields are checked independently, so every blank one gets its own marker in
            ' a single pass. Focus ends on the last blank field in checking order; with the start
            ' time and entry text both blank, focus lands on the entry text.
            errLevel = 0
            If Log_StartTextBox.Text = "" Then
                ErrorProvider1.SetError(Log_StartTextBox, "'Start time' field cannot be blank!")
                Log_StartTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Log_StartTextBox, "")
            End If

            If Log_EntryTypeComboBox.Text = "" Then
                ErrorProvider1.SetError(Log_EntryTypeComboBox, "Entry Type field cannot be blank!")
                Log_EntryTypeComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Log_EntryTypeComboBox, "")
            End If

            If Log_ReferenceComboBox.Text = "" Then
                ErrorProvider1.SetError(Log_ReferenceComboBox, "Log Reference field cannot be blank!")
                Log_ReferenceComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Log_ReferenceComboBox, "")
            End If

            If Log_EntryTextBox.Text = "" Then
                ErrorProvider1.SetError(Log_EntryTextBox, "The 'Log entry' field is a primary field and cannot be blank!")
                Log_EntryTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Log_EntryTextBox, "")
            End If

            ' The status bar turns red with a correction prompt on failure and blue on success, so
            ' the result stays visible after focus moves.
            If errLevel > 0 Then
                K9Main.lblStatus.Text = ("There are validation errors. Please correct existing errors and re-save when finished.")
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = ("Validation successful.")
                K9Main.lblStatus.ForeColor = Color.Blue

            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & " validate", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

End Class
