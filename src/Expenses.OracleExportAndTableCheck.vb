' Copies maintenance log records from the local Access expense database into the Oracle
' tblMaintLog table, one record at a time. It walks the form's binding navigator, and for each
' record it replaces any Oracle row with the same LOG_ID inside its own Oracle transaction. The
' form-level connections OracleConnection1 and ExpenseConnection are opened by connectToOracle and
' ConnectToExpense, and each method here closes and disposes them in its Finally block. checkTable
' prepares the Access file: it creates tblCheckData and widens tblMaintLog.LOG_ID when that table
' is absent, and otherwise seeds a DBID row. The remaining handlers open the date panel, check
' typed dates and open the photo viewer.
Imports System.Data.OleDb
Imports Oracle.DataAccess.Client

Partial Public Class Expenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' exportBackup runs before anything else, so if it throws, no export is attempted.
    ''' exportMessage becomes the title of the confirmation dialog in exportOracle, and "all" is the
    ''' only mode that exportOracle's Select Case acts on.
    ''' </summary>
    Private Sub ExportAndOverwriteAllToOracleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAndOverwriteAllToOracleToolStripMenuItem.Click
        Try
            exportBackup()
            exportMessage = "** Export and Overwrite Log Records **"
            exportOracle("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' With any exptype other than "all", the loop still walks every record but writes nothing, and
    ''' the final message reports (0) records.
    ''' </summary>
    Private Sub exportOracle(ByVal exptype As String)
        Dim strItemId As String
        Dim intSuccesfull As Integer
        Dim Exreader As OleDbDataReader
        Dim exCmd As New OleDb.OleDbCommand
        Dim intDeductable As Integer
        Dim odrReader As OracleDataReader
        Dim oDCmd As New OracleCommand
        Dim oDelCmd As New OracleCommand
        Dim oraTrans As OracleTransaction = Nothing
        'Clear the Items exported count to zero.
        intSuccesfull = 0
        Try
            ' And evaluates all three settings, and any one that is empty sends control to the
            ' warning instead.
            If My.Settings.OrDsource <> "" And My.Settings.OrPass <> "" And My.Settings.OrUserId <> "" Then

                Dim result As DialogResult

                ' The count shown is TblMaintLogBindingSource.Count, which is also the number of
                ' loop passes below.
                result = MessageBox.Show("You have chosen to export (" & TblMaintLogBindingSource.Count & ") records to " & AgyInfo(13) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Asterisk)

                If result = DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor
                    ' The loop reads each id from the grid's current row and advances with
                    ' MoveNext. Starting at the first record makes N passes cover rows 1 to N:
                    ' with 3 records, i = 0, 1, 2 reads the first, second and third row.
                    BindingNavigatorMoveFirstItem.PerformClick()

                    For i As Integer = 0 To TblMaintLogBindingSource.Count - 1
                        ' The id comes from the grid's current row, not from i, so the navigator
                        ' position and the loop count must stay in step.
                        strItemId = TblMaintLogDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value
                        'Connect to Oracle.
                        connectToOracle()
                        oDCmd.Connection = OracleConnection1
                        'The user wishes to overwrite export ALL data
                        oDCmd.Parameters.Clear()
                        oDCmd.CommandText = "Select * FROM tblMaintLog WHERE LOG_ID = :LOG_ID "
                        oDCmd.Parameters.Add(New OracleParameter("LOG_ID", "" & strItemId))
                        ' The reader is used only for HasRows, to decide whether an Oracle row
                        ' must be deleted first.
                        odrReader = oDCmd.ExecuteReader
                        'select from Oracle datasource
                        Select Case exptype
                            Case "all"
                                ' A new transaction is begun for each record, so records committed
                                ' before a failing one stay in Oracle. If record 3 of 5 fails,
                                ' records 1 and 2 remain exported, and records 4 and 5 are never
                                ' attempted.
                                oraTrans = OracleConnection1.BeginTransaction()
                                If odrReader.HasRows = True Then
                                    'Delete the record here
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & TblMaintLogBindingNavigator.BindingSource.Position.ToString & "."
                                    ' DoEvents lets the status label repaint while the loop keeps
                                    ' the UI thread busy.
                                    Application.DoEvents()
                                    oDelCmd.Connection = OracleConnection1
                                    oDelCmd.Parameters.Clear()
                                    oDelCmd.CommandText = "DELETE FROM tblMaintLog WHERE LOG_ID = :LOG_ID "
                                    oDelCmd.Parameters.Add(New OracleParameter("LOG_ID", "" & strItemId))
                                    ' The delete and the insert share one transaction. If the
                                    ' insert fails, the catch below stops the export at that
                                    ' record and the rollback in Finally keeps the agency row.
                                    oDelCmd.ExecuteNonQuery()
                                End If
                                ' The lookup reader is closed before oDCmd is reused for the
                                ' INSERT.
                                odrReader.Close()
                                K9Main.lblStatus.Text = "Exporting Item # " & TblMaintLogBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()
                                'Connect to access database & select *
                                ConnectToExpense()
                                exCmd.Connection = ExpenseConnection
                                exCmd.Parameters.Clear()
                                exCmd.CommandText = "Select * FROM tblMaintLog WHERE LOG_ID = ? "
                                ' OleDb matches ? placeholders by position, not by name, so the
                                ' name "@LOG_ID" does not affect the binding.
                                exCmd.Parameters.AddWithValue("@LOG_ID", "" & strItemId)
                                Exreader = exCmd.ExecuteReader
                                ' If Access has no row for this id, nothing is inserted. The
                                ' commit at 98 still runs, so a deleted Oracle row is not
                                ' replaced, and the record is still counted.
                                If Exreader.HasRows = True Then
                                    While Exreader.Read
                                        intDeductable = trueFalseConvert(Exreader("LOG_Deductable"))
                                        oDCmd.Connection = OracleConnection1
                                        oDCmd.Parameters.Clear()
                                        ' The to_date mask requires the text form of the Access
                                        ' Log_Date value to match MM-DD-YYYY:hh:mi:ssam. Any other
                                        ' form makes Oracle raise an error, which stops the export
                                        ' at this record.
                                        oDCmd.CommandText = "INSERT INTO tblMaintLog (LOG_ID, LOG_Assignee, Log_Date, Log_UserID, TYPE_ID, LOG_SubType, LOG_Mileage," & _
                                            "LOG_Cost, LOG_Gallons, LOG_MPG, LOG_Comment, LOG_PoTicketNum, LOG_Miles, LOG_RecType, ACCOUNT_ID, LOG_TransType, LOG_Payee, LOG_Deductable)" & _
                                            "VALUES (:LOG_ID, :LOG_Assignee, to_date(:Log_Date, 'MM-DD-YYYY:hh:mi:ssam'), :Log_UserID, :TYPE_ID, :LOG_SubType, :LOG_Mileage, :LOG_Cost, " & _
                                            ":LOG_Gallons, :LOG_MPG, :LOG_Comment, :LOG_PoTicketNum, :LOG_Miles, :LOG_RecType, :ACCOUNT_ID, :LOG_TransType, :LOG_Payee, :LOG_Deductable) "
                                        ' ODP.NET binds parameters by position unless BindByName
                                        ' is set, so this array must list the names in the same
                                        ' order as the placeholders in the INSERT. Each name is
                                        ' also read as a column of the Access row, so it must
                                        ' exist there.
                                        For Each colName As String In New String() {"LOG_ID", "LOG_Assignee", "Log_Date", "Log_UserID", "TYPE_ID", "LOG_SubType", "LOG_Mileage", _
                                            "LOG_Cost", "LOG_Gallons", "LOG_MPG", "LOG_Comment", "LOG_PoTicketNum", "LOG_Miles", "LOG_RecType", "ACCOUNT_ID", "LOG_TransType", "LOG_Payee", "LOG_Deductable"}
                                            ' Each value but LOG_Deductable is bound as text, and
                                            ' Oracle converts it to the column type. LOG_Deductable
                                            ' takes the 0 or 1 of trueFalseConvert, as Oracle reads
                                            ' no True or False text as a number.
                                            oDCmd.Parameters.Add(New OracleParameter(colName, If(colName = "LOG_Deductable", CObj(intDeductable), "" & Exreader(colName))))
                                        Next
                                        ' One INSERT runs for each Access row returned for the id.
                                        oDCmd.ExecuteNonQuery()
                                    End While
                                End If
                                ' Clearing oraTrans after the commit stops the rollback in Finally
                                ' from acting on work that is already committed.
                                oraTrans.Commit()
                                oraTrans = Nothing
                                Exreader.Close()
                                ' The Access connection is closed for every record, and
                                ' ConnectToExpense reopens it on the next pass.
                                ExpenseConnection.Close()
                                ' This counts every record whose transaction committed, including
                                ' records with no Access row.
                                intSuccesfull += 1
                        End Select
                        'Move to the next record
                        BindingNavigatorMoveNextItem.PerformClick()
                    Next
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & intSuccesfull & ") Records exported to " & AgyInfo(13), "Exportation Complete!")

                    'Move back to the first item
                    BindingNavigatorMoveFirstItem.PerformClick()
                    'Clear the Items exported count to zero.
                    intSuccesfull = 0
                    'Clear the string
                    exptype = Nothing
                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the Oracle UserId, Password and datasource. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' Any exception ends the whole loop. The Finally below rolls back only the record that
            ' was in progress.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            'Dispose of the Access oject.
            If exCmd IsNot Nothing Then
                exCmd.Dispose()
            End If
            'Dispose of the Oracle oject.
            If oDCmd IsNot Nothing Then
                oDCmd.Dispose()
            End If
            'Dispose of the Oracle oject.
            If oDelCmd IsNot Nothing Then
                oDelCmd.Dispose()
            End If

            If Not OracleConnection1 Is Nothing Then
                If OracleConnection1.State = ConnectionState.Open Then
                    ' oraTrans is non-Nothing only between BeginTransaction and Commit, so the
                    ' rollback undoes just the failed record's delete or insert.
                    If oraTrans IsNot Nothing Then oraTrans.Rollback()
                    OracleConnection1.Close()
                End If
                ' OracleConnection1 is disposed here, so a later export depends on connectToOracle
                ' to supply a usable connection again.
                OracleConnection1.Dispose()
            End If

            If Not ExpenseConnection Is Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
                ' ExpenseConnection is disposed as well, so later Access work must go through
                ' ConnectToExpense again.
                ExpenseConnection.Dispose()
            End If
            strItemId = Nothing
            'Clear the Items exported count to zero.
            intSuccesfull = 0
        End Try
    End Sub

    ''' <summary>
    ''' A call that creates tblCheckData does not seed it. The DBID row is inserted only on a later
    ''' call, when the table already exists.
    ''' </summary>
    Private Sub checkTable()
        'OleDB stuff
        Dim cmdPrimaryRespdtls As OleDbCommand
        Dim cmdUpdtCnt As OleDbCommand

        cmdPrimaryRespdtls = New OleDbCommand
        cmdUpdtCnt = New OleDbCommand
        'Get the schema information from the existing table
        Dim schemaDT As DataTable

        Dim customerquery As String
        Dim drCustomer As OleDbDataReader
        Try
            ConnectToExpense()
            ' The restriction array is catalog, schema, table name. The result has one row per
            ' column of tblCheckData, so zero rows means the table does not exist.
            schemaDT = ExpenseConnection.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, "tblCheckData"})

            If schemaDT.Rows.Count <> 0 Then
                ConnectToExpense()

                cmdPrimaryRespdtls.Connection = ExpenseConnection
                customerquery = _
                "Select DISTINCT tblCheckData_DBlevel FROM tblCheckData" & _
                " WHERE (((tblCheckData_DBlevel) Is Not Null)); "
                cmdPrimaryRespdtls.CommandText = customerquery
                drCustomer = cmdPrimaryRespdtls.ExecuteReader

                ' Read returning False means no row has a non-null tblCheckData_DBlevel.
                If drCustomer.Read() = False Then
                    cmdUpdtCnt.Connection = ExpenseConnection
                    customerquery = "INSERT INTO tblCheckData (tblCheckDataID, tblCheckData_DBlevel, tblCheckData_Date)" & _
                    "VALUES ('DBID', '100', '" & Date.Now & "'); "
                    cmdUpdtCnt.CommandText = customerquery
                    cmdUpdtCnt.ExecuteNonQuery()

                End If

                drCustomer.Close()

                ExpenseConnection.Close()

            Else
                'Create a new table for the current table.
                cmdPrimaryRespdtls.Connection = ExpenseConnection
                ' If the ALTER below then fails, the table still exists, so the next call takes
                ' the other branch and the ALTER is not retried.
                cmdPrimaryRespdtls.CommandText = "CREATE TABLE tblCheckData (tblCheckDataID TEXT(50) PRIMARY KEY, tblCheckData_DBlevel NUMBER, tblCheckData_Date DATE); "
                cmdPrimaryRespdtls.ExecuteNonQuery()

                cmdPrimaryRespdtls.Connection = ExpenseConnection
                ' Widening LOG_ID to TEXT(50) matches the way ids are read from the grid and bound
                ' as text in exportOracle.
                cmdPrimaryRespdtls.CommandText = "ALTER TABLE tblMaintLog ALTER COLUMN LOG_ID TEXT(50); "
                cmdPrimaryRespdtls.ExecuteNonQuery()
                MessageBox.Show("The EXPENSE database that you are currently connected to has been updated. " & _
                                "This database update is part of the latest software update and is necessary for future software updates. " & _
                                "It is *VERY IMPORTANT* that the CYDERIA Software on any other computers that will connect to the expense database to which you are currently connected, " & _
                                "be updated to at least version 3.2.61.1. If you are part of a large agency that uses CYDERIA software, " & _
                                "please notify other department K-9 handlers or your IT department where necessary. An error will occur on " & _
                                "any computer that opens the Expense form without the update.", "***IMPORTANT MESSAGE***", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ExpenseConnection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            'Dispose of the Cmd oject.
            If cmdPrimaryRespdtls IsNot Nothing Then
                cmdPrimaryRespdtls.Dispose()
            End If

            'Dispose of the Access connection.
            If Not ExpenseConnection Is Nothing Then
                If ExpenseConnection.State = ConnectionState.Open Then
                    ExpenseConnection.Close()
                End If
                ExpenseConnection.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnUdateCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdateCal.Click
        'Switch the date picker panel to visible.
        Try
            Panel1.Height = 196
            Panel1.Visible = True
            Label6.Text = "Select the date on which the expense or income was incurred."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LOG_DateTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LOG_DateTextBox.Leave
        'This private sub validates that the date has been set to a date value.
        Try
            ' An empty box is accepted. Only non-empty text that is not a date reopens the picker
            ' panel through btnUdateCal.
            If LOG_DateTextBox.Text <> "" And Not IsDate(LOG_DateTextBox.Text) Then
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                btnUdateCal.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPhotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhotos.Click
        Try
            ' The form context and the record's LOG_ID are passed by setting these two variables
            ' before the modal viewer is created, not through constructor arguments.
            currForm = "expense"
            myGuid = LOG_IDTextBox.Text
            Dim newImage As New ImageViewer
            newImage.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

End Class
