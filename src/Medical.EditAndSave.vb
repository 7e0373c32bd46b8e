' Manages the vet-treatment records form: it loads one K-9's records into a bound grid and detail
' fields, lets the user add, delete, validate and save them, fills date fields from a calendar
' panel, and switches between the grid and a report view. fillMe loads rows through table adapters
' into WELDEFENDataSet, and rows reach the database only through UpdateDB, which the save button
' runs after ValidateMedical passes and which checkForBlank calls directly. The shared errLevel
' flag carries the outcome: ValidateMedical and UpdateDB set it to 1 on failure, and exit closes
' the form only while it is 0. AgyInfo supplies the handler name given to new records, a
' permission value and the K-9 used to filter rows. CalSender records which date field the
' calendar panel is filling, so its OK and Cancel buttons know where to act.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Reporting.WinForms


Partial Public Class Medical
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs both from the toolbar and through PerformClick from exit and from grid row deletion, so
    ''' errLevel after this call decides whether exit closes the form.
    ''' </summary>
    Private Sub VettreatmentBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VettreatmentBindingNavigatorSaveItem.Click
        Try
            ' Saving is allowed when the record's handler matches AgyInfo(3), when the record has
            ' no handler, or when AgyInfo(4) is "3". A denied save leaves errLevel as it was and
            ' writes nothing.
            If AgyInfo(3) = VetRecord_HandlerTextBox.Text Or VetRecord_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                ' With no rows there is nothing to validate; pending deletions are still written.
                If VettreatmentBindingSource.Count >= 1 Then
                    Call ValidateMedical()
                    If errLevel = 0 Then
                        Call UpdateDB()
                    End If
                Else
                    ' ValidateMedical is skipped here, so the flag is cleared directly; otherwise
                    ' a stale 1 from an earlier failure would block exit after deletions are
                    ' saved.
                    errLevel = 0
                    Call UpdateDB()
                End If

            Else
                'User not authorized message..
                K9Main.lblStatus.Text = "Save action cancelled. User not authorized."
                K9Main.lblStatus.ForeColor = Color.Blue
                Exit Sub
            End If


        Catch concEx As System.Data.DBConcurrencyException

            Dim errstr As String
            errstr = "Concurrency violation" + vbCrLf
            ' The current values of a deleted row can't be read, so the first column is taken from
            ' its original version instead.
            If concEx.Row.RowState = DataRowState.Deleted Then
                errstr = errstr + CStr(concEx.Row(0, DataRowVersion.Original))
            Else
                errstr = errstr + CStr(concEx.Row(0))
            End If


            MessageBox.Show(errstr)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try


    End Sub

    ''' <summary>
    ''' Adds a row and pre-fills its key fields. With AgyInfo(7) set to "NO", a fifth row is the
    ''' last one allowed: at 5 or more rows showing, the addition is refused before any row is
    ''' created.
    ''' </summary>
    Private Sub btnAddMedical_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddMedical.Click
        Dim Medring As String
        Dim guidEx As Exception
        Try
            If VettreatmentBindingSource.Count >= 5 And AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            addCurrentRow(VettreatmentBindingSource)

            ' A new GUID string becomes the record ID, so new rows get unique keys without a
            ' database round trip.
            Medring = System.Guid.NewGuid().ToString()

            VetRecord_IDTextBox.Text = Medring
            VetRecord_DateTextBox.Text = Date.Now
            ' The new record gets the handler from AgyInfo(3) and the K-9 from AgyInfo(5), the
            ' same value fillMe filters on, so the row stays in the loaded set after a save and
            ' reload.
            VetRecord_HandlerTextBox.Text = AgyInfo(3)
            VetRecord_K9TextBox.Text = AgyInfo(5)
            VetRecord_DateTextBox.Focus()
        Catch guidEx

            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & guidEx.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Medical_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try

            ' Any exception from setting the distance is ignored; the control rejects distances
            ' that don't fit its current size.
            SplitContainer1.SplitterDistance = 310
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same permission rule as the save button, read from the detail field. RemoveCurrent
    ''' only marks the row deleted in the dataset, and the database changes when UpdateDB next runs,
    ''' through save, exit or blank-record cleanup.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Try
            If AgyInfo(3) = VetRecord_HandlerTextBox.Text Or VetRecord_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If result = DialogResult.Yes Then
                    VettreatmentBindingSource.RemoveCurrent()
                    errLevel = 0
                    Exit Sub

                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                    Exit Sub
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")

            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub VettreatmentBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles VettreatmentBindingSource.DataError

        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Loads data first, so the empty check below sees the filtered row count.
    ''' </summary>
    Private Sub Medical_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Call fillMe()

            ' Marks this form as active; exit sets the same slot back to "Control" and the info
            ' bar back to index 0.
            AgyInfo(18) = "Medical"

            frmK9Main.lstInfoBar.SelectedIndex = 7
            frmK9Main.lblInfbarForm.Text = "K-9 Medical Reports"

            VettreatmentDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            WindowState = FormWindowState.Maximized


            'check for empty datasource...
            If VettreatmentBindingSource.Count = 0 Then
                Dim getRec As String
                getRec = MessageBox.Show("There are currently no Medical records showing. Would you like to create a new Medical record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                ' The DialogResult is stored in a string, so it is compared with 6, the numeric
                ' value of DialogResult.Yes.
                If getRec = 6 Then
                    'do yes..
                    btnAddMedical.PerformClick()
                End If

            End If


            SplitContainer1.SplitterDistance = 310

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Fills the vet picker with each distinct, non-null vet name already stored, in sorted order,
    ''' read straight from the database rather than from the dataset.
    ''' </summary>
    Private Sub fillVetList()
        Try
            VetRecord_VetComboBox.Items.Clear()
            ' connectToDB runs first so K9Connection is ready for the command below, and the
            ' Finally block closes and disposes it whether or not the read succeeds.
            Call connectToDB()
            Dim dbCmd As System.Data.OleDb.OleDbCommand
            Dim dbRdr As OleDbDataReader

            dbCmd = New OleDbCommand
            dbCmd.Connection = K9Connection
            dbCmd.CommandText = "Select DISTINCT VetRecord_Vet FROM vettreatment WHERE (((VetRecord_Vet) Is Not Null))ORDER BY VetRecord_Vet; "

            dbRdr = dbCmd.ExecuteReader()

            'add each vet to the list..
            While dbRdr.Read()

                VetRecord_VetComboBox.Items.Add(dbRdr("VetRecord_Vet"))
            End While
            dbRdr.Close()
            'dispose of it all..
            K9Connection.Close()
            If Not dbCmd Is Nothing Then
                dbCmd.Dispose()
            End If
            If Not dbRdr Is Nothing Then
                If Not dbRdr.IsClosed Then dbRdr.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then K9Connection.Close()
                K9Connection.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' checkForBlank runs before the save so an abandoned new record can be removed instead of
    ''' failing validation. The form closes only if both steps leave errLevel at 0; otherwise it
    ''' stays open with the validation or save error showing.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Try

            'Call check blank function
            Call checkForBlank()

            'Save any new records
            VettreatmentBindingNavigatorSaveItem.PerformClick()

            If errLevel = 0 Then
                K9Main.lblStatus.Text = "Select a task from the menu... "
                K9Main.lblStatus.ForeColor = Color.Blue

                K9Main.Panel1.Width = 200
                K9Main.MnuStripMain.Visible = True


                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"

                Me.Close()
            End If
            ' Cleared on every exit attempt, including ones where the form stays open.
            InfoPass = Nothing

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Opens the calendar panel for the treatment date. CalSender tells BbtnOk and btnCancel which
    ''' field is being edited, and the masks are cleared so the formatted date and time text go in
    ''' unchanged.
    ''' </summary>
    Private Sub btnUdateCal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUdateCal.Click
        Try
            CalSender = "ApptDate"
            Panel1.Height = 175
            Panel1.Visible = True

            Label6.Text = "Select the date on which the Medical treatment occured."
            DateRem = MonthCalendar1.SelectionRange.Start

            MaskedTextBox1.Mask = ""
            MaskedTextBox2.Mask = ""
            ' Both boxes are pre-filled: the date from the calendar's current selection, the time
            ' from now.
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")
            MaskedTextBox2.Visible = True
            MaskedTextBox2.Text = Format(Now, "Short time")


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Same panel setup as the treatment-date button, but routes the result to the next-visit
    ''' field.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            CalSender = "NextDate"
            Panel1.Height = 175
            Panel1.Visible = True

            Label6.Text = "Select the date on which the next vet visit is scheduled."
            DateRem = MonthCalendar1.SelectionRange.Start

            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")
            MaskedTextBox2.Visible = True
            MaskedTextBox2.Text = Format(Now, "Short time")


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the panel's date and time into the field chosen by CalSender.
    ''' </summary>
    Private Sub BbtnOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BbtnOk.Click
        Try
            Dim theVar As String
            Dim daTemp As DateTime

            theVar = CalSender
            Select Case theVar
                Case "ApptDate"
                    ' For the treatment date, both boxes must parse as dates, or nothing is
                    ' written. The panel is still hidden below in either case.
                    If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
                        VetRecord_DateTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
                        ' With noSelList at False, focusing the handler box opens its lookup
                        ' dialog through the Enter handler.
                        noSelList = False
                        Panel1.Height = 20
                        Panel1.Visible = False
                        VetRecord_K9TextBox.Focus()
                    End If

                Case "NextDate"
                    daTemp = MonthCalendar1.SelectionRange.Start
                    ' For the next visit, unparseable input falls back to the calendar's selected
                    ' date plus the current time, so this field is always filled. For example, a
                    ' blank time box with 3 March selected gives 3 March with the current time.
                    If IsDate(MaskedTextBox1.Text) And IsDate(MaskedTextBox2.Text) Then
                        VetRecord_NextVisitTextBox.Text = MaskedTextBox1.Text & " " & Format(MaskedTextBox2.Text, "Short time")
                    Else
                        VetRecord_NextVisitTextBox.Text = daTemp & " " & Format(DateTime.Now, "Short time")
                    End If
                    noSelList = False
                    Panel1.Height = 20
                    Panel1.Visible = False
                    ' Moving focus here fires the handler box's Enter event, which opens the
                    ' handler lookup because noSelList was just set to False.
                    VetRecord_HandlerTextBox.Focus()
            End Select

            daTemp = Nothing
            ' Hiding the panel here covers both branches and any CalSender value that matches no
            ' case.
            Panel1.Height = 20
            Panel1.Visible = False

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads agency info and the vet-treatment rows for the K-9 in AgyInfo(5), then reapplies
    ''' grid column widths. UpdateDB calls it after each successful save, so the grid shows what the
    ''' database now holds.
    ''' </summary>
    Private Sub fillMe()

        Try
            Call AgencyInfoTableAdapter.Fill(WELDEFENDataSet.AgencyInfo)
            Call VettreatmentTableAdapter.Fill(WELDEFENDataSet.vettreatment, AgyInfo(5))

            'call this to set column widths..
            Call InitializeDataGridView(VettreatmentDataGridView)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Fires on both double-click and focus entry. opensList can stop it early, and noSelList at
    ''' True suppresses the dialog.
    ''' </summary>
    Private Sub VetRecord_HandlerTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles VetRecord_HandlerTextBox.DoubleClick, VetRecord_HandlerTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try

            If noSelList = False Then
                Gpass = "VetRecord_Handler"
                Dim selList As New LookUp
                ' The dialog is modal, so the Dispose call below runs only after the user closes
                ' it.
                selList.ShowDialog()
                selList.Dispose()


            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Validate and EndEdit push pending control edits into the current row before the changes are
    ''' collected. Otherwise the latest typing would be missing from the change sets.
    ''' </summary>
    Private Sub UpdateDB()
        Me.Validate()
        writeBoundValues(Me.VettreatmentBindingSource)
        Me.VettreatmentBindingSource.EndEdit()

        ' GetChanges returns copies grouped by state, and each copy is saved separately: deletions
        ' first, then additions, then modifications.
        Dim deletedRecords As WELDEFENDataSet.vettreatmentDataTable = CType(WELDEFENDataSet.vettreatment.GetChanges(DataRowState.Deleted), WELDEFENDataSet.vettreatmentDataTable)
        Dim newRecords As WELDEFENDataSet.vettreatmentDataTable = CType(WELDEFENDataSet.vettreatment.GetChanges(DataRowState.Added), WELDEFENDataSet.vettreatmentDataTable)
        Dim modifiedRecords As WELDEFENDataSet.vettreatmentDataTable = CType(WELDEFENDataSet.vettreatment.GetChanges(DataRowState.Modified), WELDEFENDataSet.vettreatmentDataTable)

        Try

            If Not deletedRecords Is Nothing Then
                ' Update marks rows in the copy, not in the form's table, so the matching rows in
                ' the table are accepted by hand. Otherwise they would stay pending, for example
                ' as deleted rows still waiting to be removed.
                VettreatmentTableAdapter.Update(deletedRecords)
                For Each r As DataRow In WELDEFENDataSet.vettreatment.Select("", "", DataViewRowState.Deleted)
                    r.AcceptChanges()
                Next
            End If
            If Not newRecords Is Nothing Then
                VettreatmentTableAdapter.Update(newRecords)
                For Each r As DataRow In WELDEFENDataSet.vettreatment.Select("", "", DataViewRowState.Added)
                    r.AcceptChanges()
                Next
            End If
            If Not modifiedRecords Is Nothing Then
                VettreatmentTableAdapter.Update(modifiedRecords)
            End If
            ' Clears any remaining pending state, including modified rows, before the reload.
            WELDEFENDataSet.AcceptChanges()

            Call fillMe()

        Catch concEx As DBConcurrencyException
            ' A failed save sets errLevel, which keeps exit from closing the form. The reload is
            ' skipped, so the user's unsaved rows stay on screen.
            errLevel = 1
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' The change-set copies are disposed whether the save succeeded or failed.
            If Not deletedRecords Is Nothing Then
                deletedRecords.Dispose()
            End If
            If Not newRecords Is Nothing Then
                newRecords.Dispose()
            End If
            If Not modifiedRecords Is Nothing Then
                modifiedRecords.Dispose()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Treats the current record as abandoned when it has an ID but both the K-9 and type fields
    ''' are empty, the state of a record that was added but never filled in. Answering Yes removes
    ''' it and saves at once. Answering No leaves it for the exit save, which will then fail
    ''' validation.
    ''' </summary>
    Private Sub checkForBlank()
        Try
            'this function deletes unused blank records in the db.
            'First check to see if records exist...
            Dim result As DialogResult

            If VettreatmentBindingSource.Count >= 1 Then
                'now do some checks..
                If VetRecord_IDTextBox.Text <> "" And VetRecord_K9TextBox.Text = "" And VetRecord_TypeComboBox.Text = "" Then
                    result = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If result = DialogResult.Yes Then
                        VettreatmentBindingSource.RemoveCurrent()
                        errLevel = 0
                        Call UpdateDB()
                        Exit Sub
                    Else
                        Exit Sub
                    End If

                End If
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the error icons on the three fields that ValidateMedical checks.
    ''' </summary>
    Private Sub clearErrors()

        Try
            ErrorProvider1.SetError(VetRecord_DateTextBox, "")
            ErrorProvider1.SetError(VetRecord_K9TextBox, "")
            ErrorProvider1.SetError(VetRecord_TypeComboBox, "")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each field is checked even after an earlier one fails, so every blank field gets an icon,
    ''' and focus ends on the last failing field. For example, with the date and type blank, both
    ''' are flagged, focus lands on the type box, and errLevel is 1.
    ''' </summary>
    Private Sub ValidateMedical()
        Try
            ' Reset first so a previous failure doesn't block a now-valid save.
            errLevel = 0

            'Check Date..
            If VetRecord_DateTextBox.Text = "" Then
                ErrorProvider1.SetError(VetRecord_DateTextBox, "Medical record Date field cannot be blank!")
                VetRecord_DateTextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                'date is ok
                ErrorProvider1.SetError(VetRecord_DateTextBox, "")
            End If

            If VetRecord_K9TextBox.Text = "" Then
                ErrorProvider1.SetError(VetRecord_K9TextBox, "The K-9 field cannot be blank!")
                VetRecord_K9TextBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                'k-9 is ok
                ErrorProvider1.SetError(VetRecord_K9TextBox, "")
            End If

            If VetRecord_TypeComboBox.Text = "" Then
                ErrorProvider1.SetError(VetRecord_TypeComboBox, "Handler field cannot be blank!")
                VetRecord_TypeComboBox.Focus()
                errLevel = 1
                TabControl1.SelectedTab = TabPage1
            Else
                'type ok
                ErrorProvider1.SetError(VetRecord_TypeComboBox, "")
            End If

            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Grid deletions are saved straight away through the save button. Its permission check then
    ''' runs against whichever record is current after the removal.
    ''' </summary>
    Private Sub VettreatmentDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles VettreatmentDataGridView.UserDeletedRow
        Try
            VettreatmentBindingNavigatorSaveItem.PerformClick()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same permission rule as the delete button, but reads the handler from the row
    ''' being deleted instead of the detail field. Cancelling the event keeps the row in the grid.
    ''' </summary>
    Private Sub VettreatmentDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles VettreatmentDataGridView.UserDeletingRow
        Try
            Dim rowHandler As String = Convert.ToString(CType(e.Row.DataBoundItem, DataRowView)("VetRecord_Handler"))
            If Not (AgyInfo(3) = rowHandler Or rowHandler = "" Or AgyInfo(4) = "3") Then
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
                e.Cancel = True
                Exit Sub
            End If
            Dim response As String
            response = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' 7 is the numeric value of DialogResult.No.
            If response = 7 Then
                e.Cancel = True
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the calendar panel without writing anything and returns focus to the field that opened
    ''' it, chosen by CalSender.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            'cancel additional calendar selections...
            Panel1.Height = 17
            Panel1.Visible = False

            Select Case CalSender
                Case "ApptDate"
                    VetRecord_DateTextBox.Focus()
                Case "NextDate"
                    VetRecord_NextVisitTextBox.Focus()

            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button being unchecked, so each handler acts only when its
    ''' own option becomes checked.
    ''' </summary>
    Private Sub rbWrapOff_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWrapOff.CheckedChanged
        Try
            If rbWrapOff.Checked = True Then
                VettreatmentDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.False
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub rbWrapOn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbWrapOn.CheckedChanged
        Try
            If rbWrapOn.Checked = True Then
                VettreatmentDataGridView.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The button's caption holds the view state: "View Report" refreshes and shows the report and
    ''' hides the grid, and "Close Report" restores the grid. A caption matching neither case does
    ''' nothing.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim ex As Exception
        Try
            Select Case btnReport.Text
                Case "View Report"
                    Me.ReportViewer1.RefreshReport()
                    ReportViewer1.Visible = True
                    SplitContainer1.SplitterDistance = 47
                    btnReport.Text = "Close Report"
                    VettreatmentDataGridView.Visible = False
                    btnReport.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                Case "Close Report"
                    VettreatmentDataGridView.Visible = True
                    ReportViewer1.Visible = False
                    btnReport.Text = "View Report"
                    SplitContainer1.SplitterDistance = 289

            End Select
        Catch ex
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Hides both filter lists before ShowAllRecords runs.
    ''' </summary>
    Private Sub subMedAllRecs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedAllRecs.Click
        'sub function to display all records...

        Try
            cboSelList.Visible = False
            cboSecondList.Visible = False

            Call ShowAllRecords()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
