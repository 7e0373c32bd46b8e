''' <summary>
''' Bolo ("be on the lookout") people and vehicles. While open it is reachable through the global
''' frmBolo, which Names fills with the person picked from NameBase.
''' </summary>
Public Class Bolo

    Private Sub BoloBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoloBindingNavigatorSaveItem.Click
        Try
            UpdateDB()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Bolo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            frmBolo = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Bolo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Names writes the picked person through frmBolo.
            frmBolo = Me
            ' Mono leaves the boxes of this MDI child bound to nothing (no record shows or is
            ' saved); a binding context of their own binds them.
            For Each box As Control In Panel1.Controls
                box.BindingContext = New BindingContext
            Next
            hideInfoBar()
            ' Both adapters get the connection string here in Load, and fillMe only fills them
            ' later in Shown, so every Fill and Update runs against the configured database.
            Me.BoloTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.BoloVehTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(Me.BoloBindingSource, Me.BoloVehBindingSource)
            K9Main.lblStatus.Text = "Displaying all Bolo entries"
            InitializeDataGridView(BoloDataGridView)
            InitializeDataGridView(BoloVehDataGridView)
            ' The vehicles are typed into their grid (Add Bolo Vehicle starts the row).
            BoloVehDataGridView.ReadOnly = False
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Bolo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Loading happens in Shown, after the bindings set up in Load, so the empty check
            ' below sees the filled row count.
            fillMe()
            Me.WindowState = FormWindowState.Maximized
            If Me.BoloBindingSource.Count = 0 Then
                Dim ans As String
                ' The default button is No, so pressing Enter leaves the form empty instead of
                ' starting a record.
                ans = MessageBox.Show("There are currently no Bolo entries showing. Would you like to create a new Bolo entry now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If ans = vbYes Then
                    Me.btnAddBolo.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fillMe()
        Try
            ' Each table is filled from its own adapter, person entries first and vehicles second.
            Me.BoloTableAdapter.Fill(Me.WELDEFENDataSet.Bolo)
            Me.BoloVehTableAdapter.Fill(Me.WELDEFENDataSet.BoloVeh)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddBolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddBolo.Click
        Try
            ' Count is the number of rows the binding source lists, so while a search filter is on
            ' it counts only the matches. The limit applies only when AgyInfo(7) is "NO"; for
            ' example 1000 listed entries with "NO" block the add, while 999 allow it.
            If BoloBindingSource.Count >= 1000 And Module1.AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                TabControl1.SelectedTab = TabPage1
                ' The new row is made current first, so the boxes write into it.
                addCurrentRow(Me.BoloBindingSource)
                ' The GUID becomes the new entry's ID; checkForBlank later reads a filled ID with
                ' an empty name as an entry left unused.
                Me.Bolo_IDTextBox.Text = System.Guid.NewGuid.ToString
                ' The person is picked from NameBase (or entered there as a new name) and written
                ' back into this record through frmBolo.
                InfoPass = "Bolo"
                Dim frmNames As New Names
                ' ShowDialog blocks until Names closes, so focus moves to the reason box only
                ' after the person has been written back.
                frmNames.ShowDialog()
                Me.Bolo_ReasonTextBox.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVeh.Click
        Try
            If BoloVehBindingSource.Count >= 1000 And Module1.AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                ' The row comes back from addCurrentRow, so its ID is set on the row itself rather
                ' than through a bound box.
                Dim newVeh As DataRowView = addCurrentRow(Me.BoloVehBindingSource)
                newVeh("BoloVeh_ID") = System.Guid.NewGuid.ToString
                ' EndEdit commits the new row into BoloVeh, so it is counted as Added at the next
                ' save even if no cell is typed.
                Me.BoloVehBindingSource.EndEdit()
                ' Mono's grid shows a committed new row twice until its list is reset.
                Me.BoloVehBindingSource.ResetBindings(False)
                ' Focus goes to the grid so the new vehicle's cells can be typed at once.
                Me.BoloVehDataGridView.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' RemoveCurrent only marks the row deleted; the database changes on the next save.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim MsgAns As DialogResult
            ' The default button is No; only an explicit Yes removes the entry.
            MsgAns = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If MsgAns = Windows.Forms.DialogResult.Yes Then
                Me.BoloBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteVeh.Click
        Try
            Dim MsgAns As DialogResult
            MsgAns = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If MsgAns = Windows.Forms.DialogResult.Yes Then
                Me.BoloVehBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' Any part of the name matches; an empty box lists everyone again. Mono keeps the
            ' position through the change, past the end of a shorter list: the first entry is shown.
            Me.BoloBindingSource.Position = 0
            If txtSearch.Text = "" Then
                Me.BoloBindingSource.RemoveFilter()
            Else
                ' Single quotes are doubled so a name with an apostrophe stays one string literal
                ' in the filter expression; the percent signs make LIKE match the text anywhere in
                ' Bolo_Name.
                Me.BoloBindingSource.Filter = "Bolo_Name LIKE '%" & txtSearch.Text.Replace("'", "''") & "%'"
            End If
            ' Count reflects the filter just applied, so the status shows how many entries
            ' matched.
            K9Main.lblStatus.Text = "Displaying " & Me.BoloBindingSource.Count & " Bolo entries"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' The blank check comes first, so an unused entry is removed before the save below.
            checkForBlank()
            ' The adapter calls in UpdateDB report their own errors and do not rethrow, so a
            ' failed save there does not stop the close; an exception earlier in UpdateDB lands in
            ' the Catch below and the form stays open.
            UpdateDB()
            K9Main.lblStatus.Text = "Select a task from the menu... "
            K9Main.lblStatus.ForeColor = Color.Blue
            K9Main.Panel1.Width = 200
            K9Main.MnuStripMain.Visible = True
            ' Clears the "Bolo" value btnAddBolo put into InfoPass.
            InfoPass = Nothing
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A current person entry with no name is offered for deletion; Yes removes it and saves.
    ''' </summary>
    Private Sub checkForBlank()
        Try
            ' The check needs a current row; with none, nothing is asked.
            If Me.BoloBindingSource.Count >= 1 Then
                ' Not applies only to the ID comparison: the prompt appears when the ID is filled
                ' and the name is empty, as after Add Bolo is left without a name.
                If Not Me.Bolo_IDTextBox.Text = "" And Me.Bolo_NameTextBox.Text = "" Then
                    Dim MsgAns As DialogResult
                    MsgAns = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If MsgAns = Windows.Forms.DialogResult.Yes Then
                        Me.BoloBindingSource.RemoveCurrent()
                        ' Saved at once so the removal reaches the database; when this save
                        ' succeeds, the save that btnExit_Click runs next finds no Bolo changes
                        ' left.
                        Me.UpdateDB()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves both tables, deletes first, then adds, then modifications, each from its own copy.
    ''' </summary>
    Private Sub UpdateDB()
        ' Validate and the EndEdit calls push the edits still in boxes and grid cells into the
        ' rows before the changes are collected below.
        Me.Validate()
        writeBoundValues(BoloBindingSource)
        BoloBindingSource.EndEdit()
        ' The grid's cell edit is committed to its row first; BoloVehBindingSource.EndEdit then
        ' ends that row's edit.
        BoloVehDataGridView.EndEdit()
        BoloVehBindingSource.EndEdit()

        ' GetChanges returns Nothing when no row is in the asked state, which the checks below
        ' rely on; otherwise it returns a separate table holding copies of those rows.
        Dim inDelete As WELDEFENDataSet.BoloDataTable = CType(Me.WELDEFENDataSet.Bolo.GetChanges(DataRowState.Deleted), WELDEFENDataSet.BoloDataTable)
        Dim inAdd As WELDEFENDataSet.BoloDataTable = CType(Me.WELDEFENDataSet.Bolo.GetChanges(DataRowState.Added), WELDEFENDataSet.BoloDataTable)
        Dim inMod As WELDEFENDataSet.BoloDataTable = CType(Me.WELDEFENDataSet.Bolo.GetChanges(DataRowState.Modified), WELDEFENDataSet.BoloDataTable)
        Dim vehDelete As WELDEFENDataSet.BoloVehDataTable = CType(Me.WELDEFENDataSet.BoloVeh.GetChanges(DataRowState.Deleted), WELDEFENDataSet.BoloVehDataTable)
        Dim vehAdd As WELDEFENDataSet.BoloVehDataTable = CType(Me.WELDEFENDataSet.BoloVeh.GetChanges(DataRowState.Added), WELDEFENDataSet.BoloVehDataTable)
        Dim vehMod As WELDEFENDataSet.BoloVehDataTable = CType(Me.WELDEFENDataSet.BoloVeh.GetChanges(DataRowState.Modified), WELDEFENDataSet.BoloVehDataTable)

        Try
            ' A failure stops the rest: later Updates are skipped and AcceptChanges does not run,
            ' so the rows in the data set keep their pending state.
            If Not (inDelete Is Nothing) Then Me.BoloTableAdapter.Update(inDelete)
            If Not (inAdd Is Nothing) Then Me.BoloTableAdapter.Update(inAdd)
            If Not (inMod Is Nothing) Then Me.BoloTableAdapter.Update(inMod)
            If Not (vehDelete Is Nothing) Then Me.BoloVehTableAdapter.Update(vehDelete)
            If Not (vehAdd Is Nothing) Then Me.BoloVehTableAdapter.Update(vehAdd)
            If Not (vehMod Is Nothing) Then Me.BoloVehTableAdapter.Update(vehMod)
            ' The adapter updated copies, so the rows here are marked saved only now.
            Me.WELDEFENDataSet.AcceptChanges()
        Catch DBConcurrEx As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The copies are released whether or not the save got through.
            If Not inDelete Is Nothing Then inDelete.Dispose()
            If Not inAdd Is Nothing Then inAdd.Dispose()
            If Not inMod Is Nothing Then inMod.Dispose()
            If Not vehDelete Is Nothing Then vehDelete.Dispose()
            If Not vehAdd Is Nothing Then vehAdd.Dispose()
            If Not vehMod Is Nothing Then vehMod.Dispose()
        End Try
    End Sub
End Class
