' Manages a contact list form bound through TblNameListBindingSource to the tblNameList table of
' K9ExpenseDataSet. Load makes sure the Access database file exists and points the table adapter
' at it, and Shown then fills the table, so the connection string is set before the first Fill.
' Add, delete, close, save and insert handlers edit rows in memory and send every save through
' UpdateDB, with checkForBlank offering to drop a row left without a name. Two readers query the
' distinct NAME_Type values over ExpenseConnection, one for the type field's drop-down and one for
' the filter list, whose selection reloads the table by type.
Imports System.IO
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports System.IO.File
Public Class Contacts
    Dim FilterType As String
    ''' <summary>
    ''' Validation state: 0 means no errors and validateContactRec sets 1 when the name box is
    ''' blank; the deletion paths reset it to 0.
    ''' </summary>
    Dim errLevel As Integer = 0 'for validation

    ''' <summary>
    ''' Toolbar save: fills a blank type, then saves. UpdateDB reports its own database errors, so
    ''' this Catch only sees failures raised outside UpdateDB's Try.
    ''' </summary>
    Private Sub TblNameListBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblNameListBindingNavigatorSaveItem.Click
        Try
            ' Substituting N/A keeps a blank type out of the saved row; because N/A is then
            ' stored, it appears among the distinct types that the drop-downs list.
            If NAME_TypeComboBox.Text = "" Then
                NAME_TypeComboBox.Text = "N/A"
            End If
            UpdateDB()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The blank-record check runs first, so a nameless row the user chooses to delete is
            ' removed and saved before the final save and close.
            checkForBlank()
            If NAME_TypeComboBox.Text = "" Then
                NAME_TypeComboBox.Text = "N/A"
            End If
            UpdateDB()
            ' The form closes after UpdateDB returns even when the save showed an error, because
            ' UpdateDB catches database exceptions itself.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub checkForBlank()
        Try
            ' The delete offer comes only when there is at least one row, the current row shows an
            ' ID and its name is empty; a row just added with the name left blank meets all three,
            ' while an empty list skips the prompt.
            If Me.TblNameListBindingSource.Count >= 1 Then
                If Not Me.NAME_IDTextBox.Text = "" Then
                    If Me.NAME_PersonsNameTextBox.Text = "" Then
                        Dim MsgAns As DialogResult
                        ' Button2 makes No the default, so pressing Enter keeps the record.
                        MsgAns = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                        If MsgAns = Windows.Forms.DialogResult.Yes Then
                            ' Unlike btnDelete_Click, this removal is saved at once through
                            ' UpdateDB.
                            Me.TblNameListBindingSource.RemoveCurrent()
                            Me.UpdateDB()
                            errLevel = 0
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push the last typed edit into the current row; without them GetChanges
    ''' would miss it. Each GetChanges returns Nothing when no row is in that state, and the changes
    ''' are sent in the order deletes, adds, then modifications: copies of the deleted and modified
    ''' rows, and the added rows themselves, which take the NAME_ID the database gives them.
    ''' </summary>
    Private Sub UpdateDB()
        Dim inDelete As K9ExpenseDataSet.tblNameListDataTable
        Dim inAdd As K9ExpenseDataSet.tblNameListDataTable
        Dim inMod As K9ExpenseDataSet.tblNameListDataTable

        Me.Validate()
        ' writeBoundValues gets the binding source between Validate and EndEdit, so anything it
        ' writes becomes part of the edit that EndEdit commits.
        writeBoundValues(Me.TblNameListBindingSource)
        TblNameListBindingSource.EndEdit()

        inDelete = CType(Me.K9ExpenseDataSet.tblNameList.GetChanges(DataRowState.Deleted), K9ExpenseDataSet.tblNameListDataTable)
        inAdd = CType(Me.K9ExpenseDataSet.tblNameList.GetChanges(DataRowState.Added), K9ExpenseDataSet.tblNameListDataTable)
        inMod = CType(Me.K9ExpenseDataSet.tblNameList.GetChanges(DataRowState.Modified), K9ExpenseDataSet.tblNameListDataTable)

        Try
            If Not (inDelete Is Nothing) Then
                Me.TblNameListTableAdapter.Update(inDelete)
            End If
            If Not (inAdd Is Nothing) Then
                Me.TblNameListTableAdapter.Update(Me.K9ExpenseDataSet.tblNameList.Select("", "", DataViewRowState.Added))
            End If
            If Not (inMod Is Nothing) Then
                Me.TblNameListTableAdapter.Update(inMod)
            End If

            ' The adapter updated copies of the deleted and modified rows, so those in
            ' K9ExpenseDataSet still carry their old state. AcceptChanges marks them unchanged so the
            ' next save does not send them again. It is reached only when all three updates succeed;
            ' after any error the deletes, the modifications and the adds not yet sent stay pending.
            Me.K9ExpenseDataSet.AcceptChanges()

        Catch DBConcurrEx As DBConcurrencyException
            ' A concurrency exception comes when an update affects no database row, for example a
            ' row changed or deleted elsewhere since it was loaded.
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' These are the separate tables GetChanges returned, so disposing them does not touch
            ' the rows held in K9ExpenseDataSet.
            If (Not inDelete Is Nothing) Then
                inDelete.Dispose()
            End If
            If (Not inAdd Is Nothing) Then
                inAdd.Dispose()
            End If
            If (Not inMod Is Nothing) Then
                inMod.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Checks only the name box: it sets or clears the ErrorProvider mark, moves focus to the box
    ''' when it is blank, and reports the outcome on K9Main's status label in red or blue.
    ''' </summary>
    Private Sub validateContactRec()
        Try
            errLevel = 0
            If NAME_PersonsNameTextBox.Text = "" Then
                ErrorProvider1.SetError(Me.NAME_PersonsNameTextBox, "'Record Type' field cannot be blank!")
                NAME_PersonsNameTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Me.NAME_PersonsNameTextBox, "")
            End If

            If errLevel > 0 Then
                K9Main.lblStatus.Text = "There are validation errors. Please correct existing errors and re-save when finished."
                K9Main.lblStatus.ForeColor = Color.Red
            Else
                K9Main.lblStatus.Text = "Validation successful."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim MsgAns As DialogResult

            ' No is the default button, so an Enter press cancels the deletion.
            MsgAns = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If MsgAns = Windows.Forms.DialogResult.Yes Then
                ' RemoveCurrent only changes the dataset (an existing row is marked deleted, a row
                ' never saved is dropped); the database sees it at the next UpdateDB, from save,
                ' close or insert.
                Me.TblNameListBindingSource.RemoveCurrent()
                errLevel = 0
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' Adding is refused when the list already holds 1000 or more rows and AgyInfo(7)
            ' equals "NO"; with 999 rows the add goes through and makes the 1000th.
            If TblNameListBindingSource.Count >= 1000 And Module1.AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Else
                addCurrentRow(Me.TblNameListBindingSource)
                ' The creation date box gets today's date in the current culture's short date
                ' format, then focus moves to the name box for typing.
                Me.NAME_DateCreatedTextBox.Text = Format(Now, "Short Date")
                Me.NAME_PersonsNameTextBox.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Filling happens on Shown, after Load has set the adapter's connection string.
    ''' </summary>
    Private Sub Contacts_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Me.TblNameListTableAdapter.Fill(Me.K9ExpenseDataSet.tblNameList)
            If Me.TblNameListBindingSource.Count = 0 Then
                Dim ans As String
                ' ans is a String, so the DialogResult is stored as text and compared with vbYes
                ' by implicit conversion; DialogResult.Yes and vbYes share the same numeric value.
                ans = MessageBox.Show("There are currently no Contacts showing. Would you like to create a new Contact record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If ans = vbYes Then
                    ' PerformClick runs btnAdd_Click, so the row limit check applies here too.
                    Me.btnAdd.PerformClick()
                End If
            End If
            AgyInfo(18) = "Contacts"
            frmK9Main.lstInfoBar.SelectedIndex = 12
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Contacts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myDBPath As String
        ' GetDirectoryName drops the file name, so a DBPath of Folder\Name.mdb gives Folder, where
        ' the fixed database file name is then looked for.
        myDBPath = Path.GetDirectoryName(My.Settings.DBPath)

        Try
            ' A copy is made only when that folder lacks the file: from the deployment data
            ' directory when network deployed, otherwise from the program folder. A missing source
            ' makes File.Copy throw, which the Catch reports.
            If File.Exists(myDBPath + "\K9Expense.mdb") = False Then
                If (System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed) Then
                    System.IO.File.Copy(ApplicationDeployment.CurrentDeployment.DataDirectory & "\K9Expense.mdb", myDBPath & "\K9Expense.mdb")
                Else
                    System.IO.File.Copy(Application.StartupPath & "\K9Expense.mdb", myDBPath & "\K9Expense.mdb")
                End If
                'update the settings
                My.Settings.K9ExpenseConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & myDBPath & "\K9Expense.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                My.Settings.K9ExpensePath = myDBPath & "\K9Expense.mdb"
                ' Saving the settings lets later runs find the file and skip the copy.
                My.Settings.Save()
            End If
            ' Every later Fill and Update on this adapter uses this connection string, whether it
            ' was just rewritten or loaded from settings.
            Me.TblNameListTableAdapter.Connection.ConnectionString = My.Settings.K9ExpenseConnString
            keepBoxValues(Me.TblNameListBindingSource)
            K9Main.lblStatus.Text = "Displaying all Contacts"
            ' Loads the type drop-down once here; it is loaded again each time that list opens.
            fillEntryType()

            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both the Insert button and a double-click on ListBox1: a non-empty name is copied
    ''' into the payee box on frmExpense, then the row is saved and the form closes.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click, ListBox1.DoubleClick
        Try
            If Not NAME_PersonsNameTextBox.Text = "" Then
                frmExpense.LOG_PayeeTextBox.Text = NAME_PersonsNameTextBox.Text
            End If
            If NAME_TypeComboBox.Text = "" Then
                NAME_TypeComboBox.Text = "N/A"
            End If
            ' The save comes before checkForBlank here, so a nameless row is first saved and then,
            ' if the user agrees, deleted and saved again.
            UpdateDB()
            checkForBlank()
            K9Main.lblStatus.Text = "Income and Expenses"
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The list is cleared first so repeated calls do not stack duplicates. DISTINCT with Is Not
    ''' Null gives each non-null type once, sorted. ExecuteReader needs ExpenseConnection open when
    ''' it runs.
    ''' </summary>
    Private Sub fillEntryType()
        'This will fill the Entry Type combobox making sure to avoid duplicates
        Dim DbAnsRdr As OleDbDataReader = Nothing
        Try
            NAME_TypeComboBox.Items.Clear()
            Call ConnectToExpense()
            Dim DbAnsCmd As New OleDbCommand
            With DbAnsCmd
                .Connection = ExpenseConnection
                .CommandText = "Select DISTINCT NAME_Type FROM tblNameList WHERE (((NAME_Type) Is Not Null))ORDER BY NAME_Type; "
            End With
            DbAnsRdr = DbAnsCmd.ExecuteReader()
            Do While DbAnsRdr.Read()
                ' Each item is the raw field value from the reader, added as an object.
                NAME_TypeComboBox.Items.Add(DbAnsRdr("NAME_Type"))
            Loop
            DbAnsRdr.Close()
            ExpenseConnection.Close()
            If (Not DbAnsCmd Is Nothing) Then
                DbAnsCmd.Dispose()
            End If
            If DbAnsRdr Is Nothing = False Then
                If Not DbAnsRdr.IsClosed Then
                    DbAnsRdr.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally repeats the closes so the reader and connection are shut even when
            ' ExecuteReader or Read throws; the IsClosed and State checks keep a second close from
            ' running.
            If Not DbAnsRdr Is Nothing AndAlso Not DbAnsRdr.IsClosed Then
                DbAnsRdr.Close()
            End If
            If Not ExpenseConnection Is Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
            End If
        End Try
    End Sub

    Private Sub NAME_TypeComboBox_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles NAME_TypeComboBox.DropDown
        Try
            ' Refilling on every drop-down picks up types saved since the last fill.
            fillEntryType()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ViewReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewReportToolStripMenuItem.Click
        Try
            ' The menu item's own text holds the toggle state. Any other text matches neither case
            ' and the click does nothing, so both strings must stay equal to the ones set below.
            Select Case Me.ViewReportToolStripMenuItem.Text
                Case "View Report"
                    Me.ReportViewer1.Visible = True
                    ' Fill docking makes the report cover the form while the window is maximized;
                    ' the close case undocks, hides it and restores Normal size.
                    Me.ReportViewer1.Dock = DockStyle.Fill
                    Me.ReportViewer1.RefreshReport()
                    Me.ViewReportToolStripMenuItem.Text = "Close Report"
                    Me.WindowState = FormWindowState.Maximized
                Case "Close Report"
                    Me.ReportViewer1.Dock = DockStyle.None
                    Me.ReportViewer1.Visible = False
                    Me.ViewReportToolStripMenuItem.Text = "View Report"
                    Me.WindowState = FormWindowState.Normal
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the filter list and loads it with the distinct types; picking one reloads the table
    ''' through CboSelList_SelectedIndexChanged.
    ''' </summary>
    Private Sub subByEntryType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subByEntryType.Click
        Try
            Me.CboSelList.Visible = True
            Me.CboSelList.Items.Clear()
            Me.CboSelList.Text = "Select a Type"
            Me.FilterType = "ByType"
            fillEntryTypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub subShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subShowAll.Click
        Try
            ' Hiding the filter list and refilling without a type brings back the full list.
            Me.CboSelList.Visible = False
            Me.ShowAllRecords()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowAllRecords()
        'This will fill the contact list with all records
        Try
            Me.CboSelList.Items.Clear()
            Me.CboSelList.Text = ""
            ' Fill loads every tblNameList row into the dataset, undoing a type filter applied
            ' through FillByEntryType.
            Me.TblNameListTableAdapter.Fill(Me.K9ExpenseDataSet.tblNameList)
            K9Main.lblStatus.Text = "Displaying all Usage records."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same distinct-type query as fillEntryType, but the results go into the filter list
    ''' CboSelList instead of the type field.
    ''' </summary>
    Private Sub fillEntryTypes()
        'This will fill the Entry Type filter list making sure to avoid duplicates
        Dim DbAnsRdr As OleDbDataReader = Nothing
        Try
            Me.CboSelList.Items.Clear()
            Call ConnectToExpense()
            Dim DbAnsCmd As New OleDbCommand
            With DbAnsCmd
                .Connection = ExpenseConnection
                .CommandText = "Select DISTINCT NAME_Type FROM tblNameList WHERE (((NAME_Type) Is Not Null))ORDER BY NAME_Type; "
            End With
            DbAnsRdr = DbAnsCmd.ExecuteReader()
            Do While DbAnsRdr.Read()
                Me.CboSelList.Items.Add(DbAnsRdr("NAME_Type"))
            Loop
            DbAnsRdr.Close()
            ExpenseConnection.Close()
            If (Not DbAnsCmd Is Nothing) Then
                DbAnsCmd.Dispose()
            End If
            If DbAnsRdr Is Nothing = False Then
                If Not DbAnsRdr.IsClosed Then
                    DbAnsRdr.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not DbAnsRdr Is Nothing AndAlso Not DbAnsRdr.IsClosed Then
                DbAnsRdr.Close()
            End If
            If Not ExpenseConnection Is Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
            End If
        End Try
    End Sub
    Private Sub CboSelList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDown
        Try
            ' These colors mark the list as open; CboSelList_DropDownClosed resets them.
            Me.CboSelList.BackColor = Color.CornflowerBlue
            Me.CboSelList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CboSelList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.DropDownClosed
        Try
            Me.CboSelList.BackColor = Color.White
            Me.CboSelList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CboSelList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSelList.SelectedIndexChanged
        'This will fill the main contact list
        Try
            ' The selected type's text is passed to FillByEntryType, which reloads tblNameList
            ' with that adapter query's rows.
            Me.TblNameListTableAdapter.FillByEntryType(Me.K9ExpenseDataSet.tblNameList, Me.CboSelList.Text)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " + ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
