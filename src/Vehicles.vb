''' <summary>
''' Windows Forms editor for vehicle records, bound through VehiclesBindingSource to the vehicles
''' table of WELDEFENDataSet and saved with VehiclesTableAdapter. The shared InfoPass value picks
''' the mode: "Usage", "VehicleOwner" and "VehicleOperator" load only the rows that match myGuid and
''' allow new vehicles, while any other value loads every row with adding turned off. Load sets the
''' connection string and the grid, and Shown fills the data, the combo suggestion lists and the
''' file count. Saves from the toolbar, from exit and from grid deletion all go through the
''' navigator save button into ValidateTng and UpdateDB. The errLevel field is the gate shared by
''' save and exit: UpdateDB runs, and the form closes, only while it is zero.
''' </summary>
Public Class Vehicles
    ''' <summary>
    ''' Zero means the current record passed validation. The save handler calls UpdateDB, and
    ''' btnExit closes the form, only at zero. btnDelete and checkForBlank reset it to zero after
    ''' removing a row.
    ''' </summary>
    Dim errLevel As Integer = 0
    Private Sub VehiclesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VehiclesBindingNavigatorSaveItem.Click
        Try
            ' UpdateDB runs while the binding source holds at least one row or the DataSet has changes.
            If Me.VehiclesBindingSource.Count >= 1 OrElse Me.WELDEFENDataSet.HasChanges() Then
                ' ValidateTng sets errLevel before it is read below, so the value tested comes
                ' from this save attempt rather than an earlier one.
                ValidateTng()
                If Me.errLevel = 0 Then
                    UpdateDB()
                End If
            End If
        Catch ex As System.Data.DBConcurrencyException
            Dim message As String
            message = "Concurrency violation" & vbCrLf
            ' Reading the current version of a deleted row throws DeletedRowInaccessibleException.
            ' For a deleted row the first column is therefore taken from the Original version, and
            ' other rows use the current value.
            If ex.Row.RowState = DataRowState.Deleted Then
                message = message & CStr(ex.Row.Item(0, DataRowVersion.Original))
            Else
                message = message & CStr(ex.Row.Item(0))
            End If

            MessageBox.Show(message)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Vehicles_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clears the shared reference set in Vehicles_Load, so frmVehicles doesn't keep
            ' pointing at a closed form.
            frmVehicles = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Vehicles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmVehicles = Me
            hideInfoBar()
            ' The connection string is assigned here, before the first Fill in Vehicles_Shown, so
            ' every adapter call reads the database named in My.Settings.K9ConnString.
            Me.VehiclesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(Me.VehiclesBindingSource)
            K9Main.lblStatus.Text = "Vehicle records"
            InitializeDataGridView(VehiclesDataGridView)
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNewVeh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewVeh.Click
        Try
            ' addCurrentRow adds the row, and its key fields are then filled through the bound
            ' text boxes. VEH_ID gets a fresh GUID string and USE_ID gets myGuid, the same value
            ' fillMe filters on, so the new vehicle is still listed after the save reloads the
            ' table.
            addCurrentRow(Me.VehiclesBindingSource)
            Dim vehGuid As String = System.Guid.NewGuid.ToString
            Me.VEH_IDTextBox.Text = vehGuid
            Me.USE_IDTextBox.Text = myGuid

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Vehicles_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            ' Each resize puts the splitter back at 214 pixels. Any exception, such as at a window
            ' size where that distance doesn't fit, is ignored without a message.
            SplitContainer1.SplitterDistance = 214
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim response As DialogResult

            response = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

            If response = DialogResult.Yes Then

                ' RemoveCurrent only marks the row deleted in the DataSet; the database changes at
                ' the next save, which btnExit triggers. errLevel is cleared so that exit then
                ' closes the form.
                VehiclesBindingSource.RemoveCurrent()
                errLevel = 0
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VehiclesBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles VehiclesBindingSource.DataError
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Vehicles_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' fillMe runs first so that VehiclesBindingSource.Count below reflects the loaded
            ' rows. In Usage mode an empty result leads to the offer to create a record.
            fillMe()
            AgyInfo(18) = "Vehicles"
            frmK9Main.lstInfoBar.SelectedIndex = 17
            frmK9Main.lblInfbarForm.Text = "Usage Vehicle Information"
            Dim response As String
            Select Case InfoPass
                Case "Usage"
                    If Me.VehiclesBindingSource.Count = 0 Then
                        response = MessageBox.Show("There are currently no Vehicle records entered for the current Usage report. Would you like to create a new Vehicle record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                        If response = vbYes Then
                            ' PerformClick runs btnNewVeh_Click, so the new row has its VEH_ID and
                            ' USE_ID before focus moves to the license number field.
                            btnNewVeh.PerformClick()
                            VEH_LICnumTextBox.Focus()

                        End If
                    End If
            End Select
            SplitContainer1.SplitterDistance = 214
            ' The four suggestion lists are read after the data load. Each one holds the distinct
            ' values already stored in the vehicles table.
            fillVehMakesList()
            fillStyleList()
            fillModelList()
            fillTypeList()
            Me.WindowState = FormWindowState.Maximized
            ' countItems reads USE_IDTextBox, so it has to come after fillMe and after any new
            ' record created above has become the current row.
            countItems()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' checkForBlank may delete and save a blank record first. The save click that follows
            ' then writes the remaining edits, and the errLevel from that save decides below
            ' whether the form closes.
            checkForBlank()
            Me.VehiclesBindingNavigatorSaveItem.PerformClick()
            ' The three usage-path modes send the main form back to the usage report list. Any
            ' other mode returns to the main menu, with the menu panel widened to 200.
            If InfoPass <> "Usage" And InfoPass <> "VehicleOwner" And InfoPass <> "VehicleOperator" Then
                K9Main.Panel1.Width = 200 'set menu panel width
                K9Main.lblStatus.Text = "Select a task from the menu... "
                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"
            Else
                AgyInfo(18) = "UseForm"
                frmK9Main.lstInfoBar.SelectedIndex = 1
                frmK9Main.lblInfbarForm.Text = "K-9 Usage Reports"
            End If
            ' Clearing InfoPass means a later opening of this form falls into the all-records
            ' branch of fillMe unless InfoPass is set again.
            InfoPass = Nothing
            K9Main.MnuStripMain.Visible = True 'Re-enable menu strip
            ' If the save left errLevel above zero, the form stays open, though the main menu
            ' strip is already visible again.
            If errLevel = 0 Then
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "combo fill"
    Private Sub fillVehMakesList()
        Try
            ' Items are cleared first so that calling this again doesn't duplicate entries.
            ' ExecuteReader needs an open connection, so this relies on connectToDB leaving
            ' K9Connection open. The reader is closed before the connection.
            Me.VEH_MakeComboBox.Items.Clear()
            connectToDB()
            Dim OleDbDataReader1 As OleDb.OleDbDataReader
            Dim Ocmdl As New OleDb.OleDbCommand
            Ocmdl.Connection = K9Connection
            ' DISTINCT with the null filter gives one sorted entry per stored make; for example,
            ' rows holding A, A, null and B give the list A, B.
            Ocmdl.CommandText = "Select DISTINCT VEH_Make  FROM vehicles WHERE (((VEH_Make) Is Not Null))ORDER BY VEH_Make; "
            OleDbDataReader1 = Ocmdl.ExecuteReader
            Do While OleDbDataReader1.Read
                VEH_MakeComboBox.Items.Add(OleDbDataReader1.Item("VEH_Make"))
            Loop
            OleDbDataReader1.Close()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub fillModelList()
        Try
            ' Same clear, read and close sequence as fillVehMakesList, applied to VEH_Model.
            Me.VEH_ModelComboBox.Items.Clear()
            connectToDB()
            Dim OleDbDataReader1 As OleDb.OleDbDataReader
            Dim Ocmdl As New OleDb.OleDbCommand
            Ocmdl.Connection = K9Connection
            Ocmdl.CommandText = "Select DISTINCT VEH_Model  FROM vehicles WHERE (((VEH_Model) Is Not Null))ORDER BY VEH_Model; "
            OleDbDataReader1 = Ocmdl.ExecuteReader
            Do While OleDbDataReader1.Read
                VEH_ModelComboBox.Items.Add(OleDbDataReader1.Item("VEH_Model"))
            Loop
            OleDbDataReader1.Close()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub fillTypeList()
        Try
            ' Same sequence again, for the distinct non-null VEH_LICtype values.
            Me.VEH_LICtypeComboBox.Items.Clear()
            connectToDB()
            Dim OleDbDataReader1 As OleDb.OleDbDataReader
            Dim Ocmdl As New OleDb.OleDbCommand
            Ocmdl.Connection = K9Connection
            Ocmdl.CommandText = "Select DISTINCT VEH_LICtype  FROM vehicles WHERE (((VEH_LICtype) Is Not Null))ORDER BY VEH_LICtype; "
            OleDbDataReader1 = Ocmdl.ExecuteReader
            Do While OleDbDataReader1.Read
                VEH_LICtypeComboBox.Items.Add(OleDbDataReader1.Item("VEH_LICtype"))
            Loop
            OleDbDataReader1.Close()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub fillStyleList()
        Try
            ' Same sequence again, for the distinct non-null VEH_Style values.
            Me.VEH_StyleComboBox.Items.Clear()
            connectToDB()
            Dim OleDbDataReader1 As OleDb.OleDbDataReader
            Dim Ocmdl As New OleDb.OleDbCommand
            Ocmdl.Connection = K9Connection
            Ocmdl.CommandText = "Select DISTINCT VEH_Style  FROM vehicles WHERE (((VEH_Style) Is Not Null))ORDER BY VEH_Style; "
            OleDbDataReader1 = Ocmdl.ExecuteReader
            Do While OleDbDataReader1.Read
                VEH_StyleComboBox.Items.Add(OleDbDataReader1.Item("VEH_Style"))
            Loop
            OleDbDataReader1.Close()
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region
    Private Sub btnNameInsert_Click(sender As System.Object, e As System.EventArgs) Handles btnNameInsert.Click
        Try
            ' InfoPass stays "VehicleOwner" after the dialog closes, so later fillMe and btnExit
            ' calls treat the form as being in the filtered usage mode.
            InfoPass = "VehicleOwner"
            Dim msgFrm2 As New Names
            msgFrm2.ShowDialog()
            msgFrm2.txtNameSelect.Focus()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub btnNameInsert2_Click(sender As System.Object, e As System.EventArgs) Handles btnNameInsert2.Click
        Try
            ' Same as btnNameInsert_Click, but InfoPass is left as "VehicleOperator", which fillMe
            ' and btnExit handle the same way.
            InfoPass = "VehicleOperator"
            Dim msgFrm2 As New Names
            msgFrm2.ShowDialog()
            msgFrm2.txtNameSelect.Focus()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub UpdateDB()
        ' Bound values are written, and EndEdit commits the pending edit into the DataRow, before
        ' GetChanges runs. Without this, an edit still in progress would be missing from the three
        ' change tables.
        writeBoundValues(Me.VehiclesBindingSource)
        Me.VehiclesBindingSource.EndEdit()
        ' Create three new DataTable instances.
        Dim deletedRecords As WELDEFENDataSet.vehiclesDataTable = _
            CType(Me.WELDEFENDataSet.vehicles. _
            GetChanges(DataRowState.Deleted), WELDEFENDataSet.vehiclesDataTable)

        ' GetChanges returns Nothing when the table has no rows in that state, which is why each
        ' table is checked before Update and again before Dispose.
        Dim newRecords As WELDEFENDataSet.vehiclesDataTable = _
            CType(Me.WELDEFENDataSet.vehicles. _
            GetChanges(DataRowState.Added), WELDEFENDataSet.vehiclesDataTable)

        Dim modifiedRecords As WELDEFENDataSet.vehiclesDataTable = _
            CType(Me.WELDEFENDataSet.vehicles. _
            GetChanges(DataRowState.Modified), WELDEFENDataSet.vehiclesDataTable)
        Try

            ' Validate the DataSet.
            Me.Validate()

            If deletedRecords IsNot Nothing Then
                ' Deletions are sent first, then additions, then modifications, with one adapter
                ' Update call per row state.
                Me.VehiclesTableAdapter.Update(deletedRecords)
            End If
            If newRecords IsNot Nothing Then
                Me.VehiclesTableAdapter.Update(newRecords)
            End If
            If modifiedRecords IsNot Nothing Then
                Me.VehiclesTableAdapter.Update(modifiedRecords)
            End If
            ' Persist the resultset.
            Me.WELDEFENDataSet.AcceptChanges()
            ' The adapter updated the copies returned by GetChanges, so AcceptChanges on the
            ' DataSet is what clears the change flags on the original rows. fillMe then reloads
            ' the rows from the database in the current mode.
            fillMe()
        Catch concurrencyEx As System.Data.DBConcurrencyException
            ' A concurrency failure skips the rest of the Try, including AcceptChanges and the
            ' reload, so the DataSet keeps its pending changes.
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Dispose the DataTable instances.
            If deletedRecords IsNot Nothing Then deletedRecords.Dispose()
            If newRecords IsNot Nothing Then newRecords.Dispose()
            If modifiedRecords IsNot Nothing Then modifiedRecords.Dispose()
        End Try
    End Sub
    Private Sub ValidateTng()
        'Validates the record before saving.  Error level and error
        'counts are set in this sub.  The global variable errLevel
        'is checked and if it is > 0 then the record is not saved.
        Try

            ' Clearing errLevel first means a failure from an earlier attempt doesn't carry over
            ' to this one.
            errLevel = 0


            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
                Exit Sub
            Else
                ' The result is shown on the main form's status label: red text for errors, blue
                ' for success.
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub checkForBlank()
        'checks for a license number, state and make.  If they are all blank, 
        'then the record is deleted.  Note that once you 
        'delete the record, you must update the database otherwise
        'the record will still be in the database.

        Dim response As DialogResult
        Try
            ' All three checks must hold: a current row exists, it has a VEH_ID, and license
            ' number, state and make are all empty. A row with only an owner filled in is offered
            ' for deletion; a row with just a state is not.
            If Me.VehiclesBindingSource.Count >= 1 Then
                If VEH_IDTextBox.Text <> "" Then
                    If VEH_LICnumTextBox.Text = "" And _
                        VEH_LICstateComboBox.Text = "" And VEH_MakeComboBox.Text = "" Then

                        response = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If response = DialogResult.Yes Then
                            Me.VehiclesBindingSource.RemoveCurrent()
                            errLevel = 0
                            ' The deletion is saved at once through UpdateDB, outside the save
                            ' button's path, so the exit save that follows has no pending deletion
                            ' left.
                            UpdateDB()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub clearErrors()
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VehiclesDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles VehiclesDataGridView.UserDeletedRow
        'This sub is important and also a "gotcha". If you go into the datagridview
        'and delete a row by clicking the blank cell next to the row and then
        'pressing the delete key, it will cause errors in the program and also
        'prevent saving of other records.
        'To prevent this behaviour, an event handler must be used to
        'call the save routine

        Try
            ' PerformClick runs the same handler as the toolbar save button, including ValidateTng
            ' and the errLevel check.
            VehiclesBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("(CYDERIA Error) " & ex.ToString)
        End Try

    End Sub

    Private Sub VehiclesDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles VehiclesDataGridView.UserDeletingRow
        'This sub checks to see if they want to delete a record.
        'Without this following sub, the user can loop in the data grid view
        'and delete records.  This following is an extra check.

        Try
            Dim response As String
            response = MessageBox.Show("Are you sure you want to delete the selected record?", _
                                       "**DELETION WARNING**", _
                                       MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)


            If response = vbNo Then
                ' Cancelling keeps the row in both the grid and the DataSet, so UserDeletedRow and
                ' its save don't run.
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("(CYDERIA Error) " & ex.ToString)
        End Try

    End Sub


    Private Sub VehiclesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VehiclesBindingSource.PositionChanged
        Try
            clearErrors()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub fillMe()
        'Fills the form in accordance with the global variable 'InfoPass'
        Try

            ' The three usage-path modes load through FillByUsage, which takes myGuid. Any other
            ' InfoPass value, including Nothing, loads the whole table.
            Select Case InfoPass
                Case "Usage", "VehicleOwner", "VehicleOperator"                    ' Display Selected record.
                    Me.VehiclesTableAdapter.FillByUsage(Me.WELDEFENDataSet.vehicles, myGuid)
                Case Else                    ' Default- display all records.
                    Me.VehiclesTableAdapter.Fill(Me.WELDEFENDataSet.vehicles)
                    ' In the all-records view adding is switched off, so new vehicles are created
                    ' only in a filtered view, where their USE_ID matches the filter. Nothing in
                    ' this form turns the button back on.
                    Me.btnNewVeh.Enabled = False
                    Me.btnNewVeh.Text = "Additions Disabled"
            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSame_Click(sender As System.Object, e As System.EventArgs) Handles btnSame.Click
        Try
            ' An empty owner never overwrites an operator value that has already been typed.
            If VEH_OwnerTextBox.Text <> "" Then
                VEH_OtherOperatorTextBox.Text = VEH_OwnerTextBox.Text
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPhotos_Click(sender As System.Object, e As System.EventArgs) Handles btnPhotos.Click
        ' The value is captured before the Try so that the Finally can restore it even when the
        ' dialog throws.
        Dim useGuid As String = myGuid
        Try
            currForm = "Vehicle"
            ' Sets the shared myGuid to this vehicle's VEH_ID while the dialog is open. It is
            ' restored afterwards because fillMe and btnNewVeh read myGuid later.
            myGuid = VEH_IDTextBox.Text
            Dim msgFrm2 As New ImageViewer
            msgFrm2.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myGuid = useGuid
        End Try
    End Sub
    Private Sub countItems()
        Try
            connectToDB()
            ' OleDb matches parameters to the ? placeholder by position, not by name, so
            ' "@Pic_Misc" only labels the single value.
            Dim myCommand As New OleDb.OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'usage' AND Pic_Misc = ?", K9Connection)
            myCommand.Parameters.AddWithValue("@Pic_Misc", Me.USE_IDTextBox.Text)

            ' COUNT(*) always returns one row, so ExecuteScalar yields a number. For example,
            ' three matching PicInfo rows make the button read "Files (3)".
            Dim intResult As Integer = CInt(myCommand.ExecuteScalar())
            K9Connection.Close()
            btnPhotos.Text = "Files (" & intResult & ")"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnFillStates_Click(sender As System.Object, e As System.EventArgs) Handles btnFillStates.Click
        Try
            ' Gpass is set to "VehState" before the modal LookUp dialog opens, and it keeps that
            ' value after the dialog closes.
            Gpass = "VehState"
            Dim msgFrm2 As New LookUp
            msgFrm2.ShowDialog()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
