''' <summary>
''' Manages the citation, arrest and warning records linked to the current daily log entry, shown in
''' a grid above bound detail fields. When the form is shown it loads the list of distinct charges
''' and fills the Cite table for myGuid. The add, delete, save and exit handlers then edit that
''' table through CiteBindingSource and send changes with CiteTableAdapter.Update. The errLevel
''' field is shared state: validateCite sets it to 1 when a required field is blank, saving writes
''' only while it is 0, and exit closes the form only if it is still 0 after checkForBlank and a
''' save.
''' </summary>
Public Class Cites
    ''' <summary>
    ''' Zero means the current record passed its last validation, was just deleted, or has just
    ''' become current; 1 means validateCite found at least one blank required field.
    ''' </summary>
    Dim errLevel As Integer = 0

    Private Sub Cites_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Collection has been moved to the shown event
            frmCite = Me
            hideInfoBar()
            ' Points the adapter at the log database from settings before the Fill in Shown or any
            ' Update in the save handlers.
            CiteTableAdapter.Connection.ConnectionString = My.Settings.LogConnString
            keepBoxValues(CiteBindingSource)
            K9Main.lblStatus.Text = "Displaying all Citation/Arrests/Warnings for the current Daily log entry. " & AgyInfo(3) & " that were entered today."
            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Cites_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        'If the form is resized, reduce the height of the datagridview to accomodate the screen resolution differences
        Try
            ' Puts the splitter back at 150 pixels on every resize. Any exception, such as one
            ' raised when the panels cannot fit that distance, is swallowed, so resizing never
            ' shows an error box.
            SplitContainer1.SplitterDistance = 150
        Catch ex As Exception

        End Try

    End Sub



    Private Sub CiteBindingSource_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles CiteBindingSource.DataError

        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddCite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCite.Click
        'Create a new Record
        Try
            If Not IsDBNull(DailyLog.Log_IDTextBox) Then
                ' The new row gets a fresh GUID string as its own key. Its Log_ID is myGuid, the
                ' same value Shown passes to Fill, so the row belongs to the current log entry and
                ' appears with the others on reload.
                addCurrentRow(CiteBindingSource)
                Dim myCiteId As String = System.Guid.NewGuid.ToString
                Cite_IDTextBox.Text = myCiteId
                Log_IDTextBox.Text = myGuid
                ' Formats the date with the current culture's short date pattern, so the text
                ' shown depends on the machine's regional settings.
                Cite_DateTextBox.Text = Format(Now(), "Short Date")
                Cite_TypeComboBox.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnDeleteCite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteCite.Click
        'Delete the current record
        Try
            ' Button2 makes No the default, so pressing Enter does not delete.
            Dim btnChoice As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If btnChoice = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only marks the row deleted in the dataset; the database is not
                ' changed until the next save calls Update. errLevel is reset so errors from the
                ' removed record cannot block exit.
                CiteBindingSource.RemoveCurrent()
                errLevel = 0
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")

            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the charge combo box with every distinct non-null charge already stored in Cite,
    ''' sorted, so earlier wording can be picked again. Shown calls it before the table is filled.
    ''' </summary>
    Private Sub fillChargeList()

        'Used only to read the rows sequentially
        Dim dr As OleDb.OleDbDataReader = Nothing 'Declare the DataReader
        Try
            Cite_ChargeComboBox.Items.Clear()
            ConnectToLogDB()

            Dim cmd As New OleDb.OleDbCommand
            cmd.Connection = LogConnection
            ' DISTINCT removes duplicate charges, and the Is Not Null filter keeps DBNull values
            ' out of Items.Add.
            cmd.CommandText = "Select DISTINCT Cite_Charge FROM Cite WHERE (((Cite_Charge) Is Not Null))ORDER BY Cite_Charge; "

            dr = cmd.ExecuteReader 'Execute the SQL

            ' Loop to read all the rows from the DBMS passed through the OleDbDataReader.
            Do While dr.Read 'While the dr is pointing to a row of data
                Cite_ChargeComboBox.Items.Add(dr("Cite_Charge"))

            Loop
            dr.Close()
            LogConnection.Close()

            If Not cmd Is Nothing Then
                cmd.Dispose()

            End If

            If Not dr Is Nothing Then
                If Not dr.IsClosed Then
                    dr.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally also runs when ExecuteReader or Read throws, so a reader or connection left
            ' open at that point is closed here. The IsClosed and State checks skip objects that
            ' are already closed.
            If Not dr Is Nothing Then
                If Not dr.IsClosed Then
                    dr.Close()
                End If
            End If
            If Not LogConnection Is Nothing Then
                If LogConnection.State = ConnectionState.Open Then
                    LogConnection.Close()

                End If
            End If
        End Try
    End Sub


    Private Sub btnCiteName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCiteName.Click
        Try
            ' Sets the shared InfoPass value before opening the Names dialog modally;
            ' btnExit_Click sets it back to Nothing.
            InfoPass = "Cites"
            Dim newName As New Names
            newName.ShowDialog()
            newName.txtNameSelect.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CiteBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CiteBindingNavigatorSaveItem.Click

        Try
            'Validate the current record first before saving
            If CiteBindingSource.Count >= 1 Then
                validateCite()
                If errLevel = 0 Then
                    ' Order matters: Validate commits the focused control's edit, and
                    ' writeBoundValues runs on the binding source. EndEdit then pushes the current
                    ' row into the DataTable, so Update can send every insert, change and delete
                    ' in the Cite table.
                    Me.Validate()
                    writeBoundValues(Me.CiteBindingSource)
                    Me.CiteBindingSource.EndEdit()
                    Me.CiteTableAdapter.Update(Me.DsDailyLog.Cite)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Cites_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            fillChargeList()
            ' Selects entry 18 of the main form's info bar and gives it this form's label; exit
            ' changes these back to entry 0 and "Control".
            AgyInfo(18) = "Citations"
            frmK9Main.lstInfoBar.SelectedIndex = 18
            frmK9Main.lblInfbarForm.Text = "Arrests/Citations/Warnings"
            ' As in listMaint: under Mono a grid that allows user-added rows adds one itself while
            ' its list fills.
            CiteDataGridView.AllowUserToAddRows = False
            ' Fill takes myGuid as its query argument, the same value btnAddCite_Click writes into
            ' Log_ID.
            Me.CiteTableAdapter.Fill(Me.DsDailyLog.Cite, myGuid)

            InitializeDataGridView(CiteDataGridView)

            'If no records are available then ask user if a new record is desired.
            If CiteBindingSource.Count = 0 Then

                Dim actiontaken As String = MessageBox.Show("There are currently no Entries showing. Would you like to create a new Log Entry now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                ' A Yes answer reuses the add button's handler, so a new record here gets the same
                ' keys and defaults as a manual add.
                If actiontaken = vbYes Then
                    btnAddCite.PerformClick()
                End If

            End If
            ' Sets the splitter again after the grid has been filled and initialised.
            SplitContainer1.SplitterDistance = 150
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'Verify that any blank records are removed first

        Try
            ' checkForBlank runs first so that an empty record can be deleted before the save
            ' validates it; otherwise that empty record would fail validation and keep the form
            ' open.
            checkForBlank()

            'Validate the current record first before saving
            CiteBindingNavigatorSaveItem.PerformClick()
            ' errLevel now reflects the save just attempted. If validation failed, the form stays
            ' open with the error marks and red status text visible.
            If errLevel = 0 Then
                K9Main.lblStatus.Text = "Officer's daily log"
                InfoPass = Nothing
                AgyInfo(18) = "Control"
                frmK9Main.lstInfoBar.SelectedIndex = 0
                frmK9Main.lblInfbarForm.Text = "Main Menu"
                Me.Close()

            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Fill date with the current date
        Try
            Cite_DateTextBox.Text = Format(DateTime.Now, "Short Date")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Acts only when a current record has an ID, as every record from the add button does, and
    ''' both Type and Charge are blank. Unlike the delete button, a confirmed deletion here is
    ''' written to the database at once through Update.
    ''' </summary>
    Private Sub checkForBlank()
        'check for blank or empty record, which can lead to errors, then ask user to delete if so
        Try
            If CiteBindingSource.Count >= 1 Then

                If Cite_IDTextBox.Text <> "" Then

                    'If all necessary fields are blank then ask the user if the record can be deleted.
                    'If user answers affirmative then delete the current record.
                    If Cite_TypeComboBox.Text = "" And Cite_ChargeComboBox.Text = "" Then
                        Dim btnChoice As DialogResult = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If btnChoice = Windows.Forms.DialogResult.Yes Then
                            CiteBindingSource.RemoveCurrent()
                            Me.Validate()
                            CiteBindingSource.EndEdit()
                            CiteTableAdapter.Update(DsDailyLog.Cite)
                            errLevel = 0
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub clearErrors()
        'Clear all errors in ErrorProvider on the specific control
        Try
            ' Clears the marks on the three controls that validateCite can flag.
            ErrorProvider1.SetError(Cite_TypeComboBox, "")

            ErrorProvider1.SetError(Cite_ChargeComboBox, "")
            ErrorProvider1.SetError(Cite_NameTextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub validateCite()

        'Reccord validation code. SHould include logic to check for each type of entry. This will easily expand the
        'Validation code as the need arises.
        Try
            ' Each check runs even after an earlier one fails, so every blank field gets marked,
            ' and the last failing check takes the focus. Example: Type blank, Charge filled, Name
            ' blank gives Type and Name marked, focus on the name box, errLevel 1.
            errLevel = 0
            If Cite_TypeComboBox.Text = "" Then
                ErrorProvider1.SetError(Cite_TypeComboBox, "'Type' field cannot be blank!")
                Cite_TypeComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Cite_TypeComboBox, "")
            End If
            If Cite_ChargeComboBox.Text = "" Then
                ErrorProvider1.SetError(Cite_ChargeComboBox, "Entry Type field cannot be blank!")
                Cite_ChargeComboBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Cite_ChargeComboBox, "")
            End If
            If Cite_NameTextBox.Text = "" Then
                ErrorProvider1.SetError(Cite_NameTextBox, "The 'Log entry' field is a primary field and cannot be blank!")
                Cite_NameTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Cite_NameTextBox, "")
            End If

            'General error checking
            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CiteDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles CiteDataGridView.UserDeletedRow
        'After row deletion then save
        Try
            ' The save validates the record that is current after the deletion. If that record has
            ' a blank required field, no Update runs, and the deletion stays pending in the
            ' dataset until a later save succeeds. Exceptions here are swallowed.
            CiteBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CiteDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles CiteDataGridView.UserDeletingRow
        'Before actually deleting the row, display confirmation message.
        Try
            Dim actionSelected As String = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            'If user selects No then do not delete the row
            If actionSelected = vbNo Then
                e.Cancel = True
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub CiteBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CiteBindingSource.CurrentChanged
        'Clear all errors whenever user moves to the next record otherwise it will roll over and cause an error.
        'Doing this reinitializes the error flag for the next record.
        Try
            ' Resetting errLevel on every record change stops a previous record's failed
            ' validation from blocking exit or save for the new one.
            errLevel = 0
            clearErrors()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
