' Copies usage records from the form's grid into a second database whose file path is held in
' AgyInfo(11), removes records picked out as blank, and reruns a search when the second search box
' changes. The export first replaces short IDs in five source tables with GUIDs. It then walks the
' grid one row at a time through the binding navigator and checks whether the destination already
' holds that USE_ID. In "all" mode it deletes and re-copies the record; in "new" mode it copies
' only missing records. Each copy includes the record's usageacts, suspects, vehicles, UOF and
' UOFofficers rows. The copy statements run on the source connection K9Connection and write into
' the destination file by path, while a separate destination connection is used only to look up
' and delete. Search handling stores the chosen year, month, handler or type in AgyInfo slots
' before calling the matching search routine.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Design
Imports System.IO

Partial Public Class Usage
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    ''' <summary>
    ''' OLE DB commands use positional "?" markers, so values must be passed in the order the
    ''' markers appear in CommandText; the "?" name is ignored. For "SET x = ? WHERE x = ?" the call
    ''' passes the new value first and the old value second. Parameters are cleared first because
    ''' the same command objects are reused for many statements, and a Nothing id is bound as an
    ''' empty string.
    ''' </summary>
    Private Sub SetIdParameters(ByVal cmd As OleDbCommand, ByVal ParamArray ids() As String)
        cmd.Parameters.Clear()
        For Each id As String In ids
            cmd.Parameters.AddWithValue("?", If(id, ""))
        Next
    End Sub

    ''' <summary>
    ''' exptype selects the mode: "all" deletes any destination copy of each record and copies it
    ''' again, and "new" copies only records the destination lacks. Any other value still makes one
    ''' pass per grid row, but it copies nothing and the final count is 0.
    ''' </summary>
    Private Sub exportUseRecs(ByVal exptype As String)
        ' These five commands are reused across tables and both connections; each reuse sets
        ' Connection and CommandText afresh, and SetIdParameters resets the parameter list.
        Dim UseCmd As New OleDbCommand
        Dim FFCmd As New OleDbCommand
        Dim UofCmd As New OleDbCommand
        Dim VehCmd As New OleDbCommand
        Dim SusCmd As New OleDbCommand
        Dim UseReader As OleDbDataReader
        Dim FFReader As OleDbDataReader
        Dim Result As DialogResult
        Dim DestinationConnectionString As String
        Dim DestinationConnection As OleDbConnection
        Dim strAccessConString As String
        Dim NewId As String
        Dim OldId As String
        Dim RecId As String
        Dim UofId As String
        Dim SendData As String

        ' AgyInfo(11) is used as the destination database file path, both here and in every INSERT
        ' INTO target below.
        DestinationConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" _
                    & AgyInfo(11) & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
        DestinationConnection = New OleDbConnection(DestinationConnectionString)
        strAccessConString = "MS Access;Database=" & AgyInfo(11) & ";pwd=YOUR_DB_PASSWORD"
        ' Counts only USEMain rows copied, so a run that copies 3 records with 5 suspects each
        ' still reports 3.
        Dim cnt As Integer = 0
        Try
            ' With no path set, the method only shows a warning and touches neither database.
            If AgyInfo(11) <> "" Then
                ' The count quoted here is the binding source's current row count, which is also
                ' the number of export passes made later.
                Result = MessageBox.Show("You have chosen to export (" & USEMainBindingSource.Count & ") records to " & AgyInfo(11) & ". This process may take a couple of minutes. Do you want to proceed?", _
                     exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If Result = DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor
                    K9Main.lblStatus.Text = "Checking and adjusting Record ID's where necessary."
                    ' DoEvents lets the status label repaint while this long loop holds the UI
                    ' thread.
                    Application.DoEvents()
                    connectToDB()
                    UseCmd.Connection = K9Connection
                    ' Any ID shorter than 20 characters is replaced. For example, "1042" (4
                    ' characters) gets a new GUID string, which is 36 characters long, so a later
                    ' run will not select it again.
                    UseCmd.CommandText = "Select * FROM usageacts WHERE Len([UseAct_ID]) < 20; "
                    UseReader = UseCmd.ExecuteReader()
                    While UseReader.Read()
                        ' A fresh GUID per row keeps every replacement ID distinct.
                        NewId = System.Guid.NewGuid.ToString()
                        OldId = CStr(UseReader("UseAct_ID"))
                        FFCmd.Connection = K9Connection
                        FFCmd.CommandText = "UPDATE usageacts SET useAct_ID = ? WHERE useAct_ID = ?; "
                        ' NewId is bound to the SET marker and OldId to the WHERE marker, matching
                        ' their order in the statement.
                        SetIdParameters(FFCmd, NewId, OldId)
                        FFCmd.ExecuteNonQuery()
                        NewId = ""
                        OldId = ""
                    End While
                    ' The reader is closed before the next table's SELECT reuses the variable and
                    ' the connection.
                    UseReader.Close()

                    VehCmd.Connection = K9Connection
                    VehCmd.CommandText = "Select * FROM vehicles WHERE Len([VEH_ID]) < 20; "
                    UseReader = VehCmd.ExecuteReader()
                    While UseReader.Read()
                        NewId = System.Guid.NewGuid.ToString()
                        OldId = CStr(UseReader("VEH_ID"))
                        FFCmd.Connection = K9Connection
                        FFCmd.CommandText = "UPDATE vehicles SET VEH_ID = ? WHERE VEH_ID = ?; "
                        SetIdParameters(FFCmd, NewId, OldId)
                        FFCmd.ExecuteNonQuery()
                        NewId = ""
                        OldId = ""
                    End While
                    UseReader.Close()
                    '**********************************************************
                    SusCmd.Connection = K9Connection
                    SusCmd.CommandText = "Select * FROM suspects WHERE Len([SUS_ID]) < 20; "
                    UseReader = SusCmd.ExecuteReader()
                    While UseReader.Read()
                        NewId = System.Guid.NewGuid.ToString()
                        OldId = CStr(UseReader("SUS_ID"))
                        FFCmd.Connection = K9Connection
                        FFCmd.CommandText = "UPDATE suspects SET SUS_ID = ? WHERE SUS_ID = ?; "
                        SetIdParameters(FFCmd, NewId, OldId)
                        FFCmd.ExecuteNonQuery()
                        NewId = ""
                        OldId = ""
                    End While
                    UseReader.Close()
                    '**********************************************************
                    UseCmd.Connection = K9Connection
                    ' Each of these passes rewrites only the table's own ID column; other tables'
                    ' columns that hold the old value are not touched here.
                    UseCmd.CommandText = "Select * FROM UOFofficers WHERE Len([UOFoff_ID]) < 20; "
                    UseReader = UseCmd.ExecuteReader()
                    While UseReader.Read()
                        NewId = System.Guid.NewGuid.ToString()
                        OldId = CStr(UseReader("UOFoff_ID"))
                        FFCmd.Connection = K9Connection
                        FFCmd.CommandText = "UPDATE UOFofficers SET UOFoff_ID = ? WHERE UOFoff_ID = ?; "
                        SetIdParameters(FFCmd, NewId, OldId)
                        FFCmd.ExecuteNonQuery()
                        NewId = ""
                        OldId = ""
                    End While
                    UseReader.Close()

                    UseCmd.Connection = K9Connection
                    UseCmd.CommandText = "Select * FROM UOF WHERE Len([UOF_ID]) < 20; "
                    UseReader = UseCmd.ExecuteReader()
                    While UseReader.Read()
                        NewId = System.Guid.NewGuid.ToString()
                        OldId = CStr(UseReader("UOF_ID"))
                        FFCmd.Connection = K9Connection
                        FFCmd.CommandText = "UPDATE UOF SET UOF_ID = ? WHERE UOF_ID = ?; "
                        SetIdParameters(FFCmd, NewId, OldId)
                        FFCmd.ExecuteNonQuery()
                        NewId = ""
                        OldId = ""
                    End While
                    UseReader.Close()
                    ' K9Connection is closed after rekeying; every later use reconnects through
                    ' connectToDB and closes again at the end of that step.
                    K9Connection.Close()
                    Dim intCounter As Integer = 0
                    ' The loop bound only fixes how many passes are made. The record exported on
                    ' each pass is the grid's current row, which the navigator click at the end of
                    ' the pass advances, so the export starts from the first row.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    For intCounter = 0 To USEMainBindingSource.Count - 1
                        ' The grid's first text column supplies the record's USE_ID, read from
                        ' whichever row is current on this pass.
                        SendData = USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value
                        RecId = SendData
                        'This section changes the RecordID if a previously entered record had a poor ID.
                        'It extra precaution for a previoiusly entered poor record.
                        If Len(SendData) < 20 Then
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" & USEMainBindingNavigator.BindingSource.Position.ToString & "."
                            Application.DoEvents()
                            connectToDB()
                            UseCmd.Connection = K9Connection
                            ' RecId takes the new GUID, so the destination lookup and every copy
                            ' below use the rewritten ID, while SendData keeps the old value for
                            ' the WHERE marker. A row whose ID is "A17" is renamed in USEMain
                            ' before it is exported.
                            NewId = System.Guid.NewGuid.ToString()
                            RecId = NewId
                            UseCmd.CommandText = "UPDATE USEMain SET USE_ID = ? WHERE USE_ID = ?; "
                            SetIdParameters(UseCmd, NewId, SendData)
                            UseCmd.ExecuteNonQuery()
                            K9Connection.Close()
                        End If
                        ' Opened at the start of each pass and closed at its end. Opening an
                        ' OleDbConnection that is already open throws, so the Close further down
                        ' must stay paired with this Open.
                        DestinationConnection.Open()
                        UseCmd.Connection = DestinationConnection
                        ' Whether this lookup returns rows decides both branches: "all" deletes
                        ' first when the destination has the record, and "new" copies only when it
                        ' does not.
                        UseCmd.CommandText = "Select * FROM USEMain WHERE USE_ID = ?; "
                        SetIdParameters(UseCmd, RecId)
                        UseReader = UseCmd.ExecuteReader()
                        Select Case exptype
                            '************************************************
                            '*  DELETE IF EXISTS AND INSERT AGAIN      *
                            '************************************************
                            Case "all"
                                ' In "all" mode an existing destination copy of USEMain and its
                                ' UOF rows are deleted, so the inserts below do not meet the same
                                ' USE_ID already present in those tables.
                                If UseReader.HasRows Then
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & USEMainBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    FFCmd.Connection = DestinationConnection
                                    FFCmd.CommandText = "DELETE USEMain.* FROM USEMain WHERE USE_ID = ?; "
                                    SetIdParameters(FFCmd, RecId)
                                    FFCmd.ExecuteNonQuery()
                                    UofCmd.Connection = DestinationConnection
                                    UofCmd.CommandText = "Select * FROM UOF WHERE USE_ID = ?; "
                                    SetIdParameters(UofCmd, RecId)
                                    ' The DELETE inside this loop removes every UOF row for the
                                    ' record, so the first pass does the work and later passes
                                    ' find nothing left to delete.
                                    FFReader = UofCmd.ExecuteReader
                                    If FFReader.HasRows Then
                                        While FFReader.Read
                                            FFCmd.Connection = DestinationConnection
                                            FFCmd.CommandText = "DELETE UOF.* FROM UOF WHERE USE_ID = ?; "
                                            SetIdParameters(FFCmd, RecId)
                                            FFCmd.ExecuteNonQuery()
                                        End While
                                        FFReader.Close()
                                    End If
                                End If
                                ' The destination reader is closed before the copy phase starts.
                                UseReader.Close()

                                K9Main.lblStatus.Text = "Exporting Item # " & USEMainBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()
                                connectToDB()
                                FFCmd.Connection = K9Connection
                                ' Jet allows a bracketed ";DATABASE=path;PWD=..." prefix to name a
                                ' table in another database file. This statement therefore runs on
                                ' the source connection and copies matching rows straight into the
                                ' destination file. Because it uses SELECT *, both tables need
                                ' columns in a compatible order.
                                FFCmd.CommandText = "INSERT INTO [" & _
                                    ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].USEMain " & _
                                    "Select * FROM USEMain " & _
                                    "WHERE USE_ID = ?; "
                                SetIdParameters(FFCmd, RecId)
                                FFCmd.ExecuteNonQuery()
                                ' Incremented after the USEMain insert succeeds; if the insert
                                ' throws, the Catch is reached without counting.
                                cnt = cnt + 1
                                '************************************************
                                UofCmd.Connection = K9Connection
                                UofCmd.CommandText = "INSERT INTO [" & _
                                ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].usageacts " & _
                                "Select * FROM usageacts " & _
                                "WHERE USE_ID = ?; "
                                SetIdParameters(UofCmd, RecId)
                                UofCmd.ExecuteNonQuery()
                                '************************************************
                                SusCmd.Connection = K9Connection
                                SusCmd.CommandText = "INSERT INTO [" & _
                                ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].suspects " & _
                                "Select * FROM suspects " & _
                                "WHERE USE_ID = ?; "
                                SetIdParameters(SusCmd, RecId)
                                SusCmd.ExecuteNonQuery()
                                '************************************************
                                VehCmd.Connection = K9Connection
                                VehCmd.CommandText = "INSERT INTO [" & _
                                ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].vehicles " & _
                                "Select * FROM vehicles " & _
                                "WHERE USE_ID = ?; "
                                SetIdParameters(VehCmd, RecId)
                                VehCmd.ExecuteNonQuery()
                                '************************************************
                                FFCmd.Connection = K9Connection
                                FFCmd.CommandText = "INSERT INTO [" & _
                                ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].UOF " & _
                                "Select * FROM UOF " & _
                                "WHERE USE_ID = ?; "
                                SetIdParameters(FFCmd, RecId)
                                FFCmd.ExecuteNonQuery()
                                '************************************************
                                UseCmd.Connection = K9Connection
                                ' UOFofficers rows are keyed by UOF_ID, not USE_ID, so they are
                                ' reached through the record's source UOF rows. A record with 2
                                ' UOF rows runs the officer insert twice, once per UOF_ID.
                                UseCmd.CommandText = "Select * FROM UOF WHERE USE_ID = ?; "
                                SetIdParameters(UseCmd, RecId)
                                UseReader = UseCmd.ExecuteReader()
                                If UseReader.HasRows Then
                                    While UseReader.Read
                                        UofId = CStr(UseReader("UOF_ID"))
                                        UofCmd.Connection = K9Connection
                                        UofCmd.CommandText = "INSERT INTO [" & _
                                        ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].UOFofficers " & _
                                        "Select * FROM UOFofficers " & _
                                        "WHERE UOF_ID = ?; "
                                        SetIdParameters(UofCmd, UofId)
                                        UofCmd.ExecuteNonQuery()
                                    End While
                                End If
                                UseReader.Close()
                                '************************************************
                                K9Connection.Close()
                            ' "new" mode copies the same six tables in the same order as "all",
                            ' but only when the destination lookup found nothing; existing
                            ' destination records are left unchanged.
                            Case "new"
                                If Not UseReader.HasRows Then
                                    K9Main.lblStatus.Text = "Exporting Item # " & USEMainBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    connectToDB()
                                    FFCmd.Connection = K9Connection
                                    FFCmd.CommandText = "INSERT INTO [" & _
                                        ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].USEMain " & _
                                        "Select * FROM USEMain " & _
                                        "WHERE USE_ID = ?; "
                                    SetIdParameters(FFCmd, RecId)
                                    FFCmd.ExecuteNonQuery()
                                    cnt = cnt + 1
                                    '************************************************
                                    UofCmd.Connection = K9Connection
                                    UofCmd.CommandText = "INSERT INTO [" & _
                                    ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].usageacts " & _
                                    "Select * FROM usageacts " & _
                                    "WHERE USE_ID = ?; "
                                    SetIdParameters(UofCmd, RecId)
                                    UofCmd.ExecuteNonQuery()
                                    '************************************************
                                    SusCmd.Connection = K9Connection
                                    SusCmd.CommandText = "INSERT INTO [" & _
                                    ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].suspects " & _
                                    "Select * FROM suspects " & _
                                    "WHERE USE_ID = ?; "
                                    SetIdParameters(SusCmd, RecId)
                                    SusCmd.ExecuteNonQuery()
                                    '************************************************
                                    VehCmd.Connection = K9Connection
                                    VehCmd.CommandText = "INSERT INTO [" & _
                                    ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].vehicles " & _
                                    "Select * FROM vehicles " & _
                                    "WHERE USE_ID = ?; "
                                    SetIdParameters(VehCmd, RecId)
                                    VehCmd.ExecuteNonQuery()
                                    '************************************************
                                    FFCmd.Connection = K9Connection
                                    FFCmd.CommandText = "INSERT INTO [" & _
                                    ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].UOF " & _
                                    "Select * FROM UOF " & _
                                    "WHERE USE_ID = ?; "
                                    SetIdParameters(FFCmd, RecId)
                                    FFCmd.ExecuteNonQuery()
                                    '************************************************
                                    UseCmd.Connection = K9Connection
                                    UseCmd.CommandText = "Select * FROM UOF WHERE USE_ID = ?; "
                                    SetIdParameters(UseCmd, RecId)
                                    UseReader = UseCmd.ExecuteReader()
                                    If UseReader.HasRows Then
                                        While UseReader.Read
                                            UofId = CStr(UseReader("UOF_ID"))
                                            UofCmd.Connection = K9Connection
                                            UofCmd.CommandText = "INSERT INTO [" & _
                                            ";DATABASE=" & AgyInfo(11) & ";PWD=YOUR_DB_PASSWORD].UOFofficers " & _
                                            "Select * FROM UOFofficers " & _
                                            "WHERE UOF_ID = ?; "
                                            SetIdParameters(UofCmd, UofId)
                                            UofCmd.ExecuteNonQuery()
                                        End While
                                    End If
                                End If
                                ' Closed after either branch of the "new" case, whether the reader
                                ' is the destination lookup or the source UOF reader.
                                UseReader.Close()
                                '************************************************
                                K9Connection.Close()
                        End Select
                        ' Closing here each pass is what allows the Open at the top of the next
                        ' pass.
                        DestinationConnection.Close()
                        ' Moving the navigator changes the grid's current row, which is the row
                        ' the next pass reads; on the last pass the click has no next row to
                        ' reach.
                        BindingNavigatorMoveNextItem.PerformClick()
                    Next
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    ' cnt counts copied USEMain records only. In "new" mode records skipped
                    ' because they already exist are excluded, so the count can be lower than the
                    ' number of passes.
                    MessageBox.Show("(" & cnt & ") Records exported to " & AgyInfo(11), "Exportation Complete!")
                    ' Returns the grid to its first row after the walk has left it at the last
                    ' one.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    cnt = 0
                    ' exptype is passed ByVal, so clearing it affects only this method's copy.
                    exptype = Nothing
                Else
                    ' Cancelling at the prompt happens before any rekeying, so neither database
                    ' has been changed.
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)

                End If
                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", _
                "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            ' An exception stops the export at the current record; records already copied stay in
            ' the destination, and no count is shown.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The Finally block runs after success, cancel or error, closing any open readers and
            ' connections and disposing the five commands and the destination connection.
            If UseReader IsNot Nothing AndAlso Not UseReader.IsClosed Then UseReader.Close()
            If FFReader IsNot Nothing AndAlso Not FFReader.IsClosed Then FFReader.Close()
            If K9Connection IsNot Nothing AndAlso K9Connection.State = ConnectionState.Open Then
                K9Connection.Close()
            End If
            If UseCmd IsNot Nothing Then UseCmd.Dispose()
            If FFCmd IsNot Nothing Then FFCmd.Dispose()
            If UofCmd IsNot Nothing Then UofCmd.Dispose()
            If VehCmd IsNot Nothing Then VehCmd.Dispose()
            If SusCmd IsNot Nothing Then SusCmd.Dispose()
            If DestinationConnection IsNot Nothing Then
                If DestinationConnection.State = ConnectionState.Open Then
                    DestinationConnection.Close()
                End If
                DestinationConnection.Dispose()
            End If
            DestinationConnectionString = Nothing
            strAccessConString = Nothing
            SendData = Nothing
            NewId = Nothing
            OldId = Nothing
            RecId = Nothing
            ' Resets the counter after every run.
            cnt = 0
        End Try

    End Sub

    ''' <summary>
    ''' Loads the records chosen by the adapter's FillByDeletable query and deletes them, either all
    ''' at once or one at a time after a prompt for each.
    ''' </summary>
    Private Sub SelectBlankRecordsForDeletionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectBlankRecordsForDeletionToolStripMenuItem.Click
        Try
            Dim cnt As Integer = 0
            Dim i As Integer = 0
            Dim Result As DialogResult
            Dim AnsYesNo As DialogResult
            ' Hides and clears the search combos so the grid shows only the candidate list loaded
            ' next.
            CboSelList.Visible = False
            cboSecondList.Visible = False
            CboSelList.Items.Clear()
            CboSelList.Text = ""
            ' Replaces the contents of the dataset's USEMain table with the query's result, so the
            ' binding source then holds only the candidate records that the loops below delete.
            USEMainTableAdapter.FillByDeletable(WELDEFENDataSet.USEMain)
            K9Main.lblStatus.Text = "Displaying all possibly blank Usage records ."

            ' Yes deletes every listed record, No steps through them one by one, and Cancel stops
            ' with nothing removed.
            Result = MessageBox.Show("CYDERIA 2006 has selected all records that appear to be blank. Would you like to Delete all records displayed in the list? Click 'No' to Delete the records one at a time or 'Cancel' to Cancel this action altogether.", "** Delete Blank Records **", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation)
            Application.DoEvents()
            If Result = DialogResult.Yes Then
                ' Sets the wait cursor
                Cursor.Current = Cursors.WaitCursor
                ' The pass count is fixed from the starting count, and each RemoveCurrent deletes
                ' the current row, after which another row becomes current. With 4 listed records,
                ' 4 removals empty the list.
                For i = 0 To USEMainBindingSource.Count - 1
                    USEMainBindingSource.RemoveCurrent()
                    cnt = cnt + 1
                Next
                ' SaveList is called once, after all removals, in the delete-all branch.
                SaveList()
                'removes the wait cursor
                Cursor.Current = Cursors.Default
                MessageBox.Show("Deleted " & cnt & " records.", "** Deletions Complete **")
            ElseIf Result = DialogResult.No Then
                ' The bound is taken once from the starting count. For example, with 5 listed
                ' records the loop runs 5 times, and each pass either removes the current record
                ' or moves to the next.
                For i = 0 To USEMainBindingSource.Count - 1
                    AnsYesNo = MessageBox.Show("Delete the Selected record?", "CYDERIA 2006", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If AnsYesNo = Windows.Forms.DialogResult.Yes Then
                        USEMainBindingSource.RemoveCurrent()
                        ' In this branch each deletion is saved at once, so an abort later keeps
                        ' the deletions already made.
                        SaveList()
                        cnt = cnt + 1
                    ElseIf AnsYesNo = Windows.Forms.DialogResult.No Then
                        ' Declining moves to the next record without changing the count.
                        BindingNavigatorMoveNextItem.PerformClick()
                    ElseIf AnsYesNo = Windows.Forms.DialogResult.Cancel Then
                        MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Cancel leaves the method at once, skipping both the summary message and
                        ' the completion status text.
                        Exit Sub
                    End If
                Next
                MessageBox.Show("Deleted " & cnt & " records.", "** Deletions Complete **")
            Else
                MessageBox.Show("Action Aborted!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Reached after the Yes and No branches and after the outer cancel, but not after a
            ' Cancel inside the one-by-one loop.
            K9Main.lblStatus.Text = "Blank record deletion process complete!."
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Search Control"

    ''' <summary>
    ''' Reruns the active search whenever the second combo's text changes, using AgyInfo(19) as the
    ''' search mode and storing the entered value in AgyInfo slots that the search routine is called
    ''' after.
    ''' </summary>
    Private Sub cboSecondList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSecondList.TextChanged
        Try
            Select Case AgyInfo(19)
                Case "BySelYear"
                    ' Val reads the leading number, and the search runs only for a year above 1950
                    ' up to the current year. Partial typing such as "20" gives 20 and is ignored,
                    ' "1950" is rejected, and "1951" or "2004" runs the search.
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(System.DateTime.Now) Then
                        AgyInfo(20) = cboSecondList.Text
                        bySelYear()
                    End If
                Case "ByTypeSelYear"
                    ' The type modes store the text without checking it; AgyInfo(20) holding "All
                    ' Users" selects the all-users routine instead of the single-handler one.
                    AgyInfo(22) = cboSecondList.Text
                    If AgyInfo(20) = "All Users" Then
                        byTypeSelYearAll()
                    Else
                        TypeSelectedYear()
                    End If
                Case "ByK9SelYear"
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(System.DateTime.Now) Then
                        AgyInfo(21) = cboSecondList.Text
                        K9SelectedYear()
                    End If
                Case "ByHandlerSelYear"
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(System.DateTime.Now) Then
                        AgyInfo(20) = cboSecondList.Text
                        ' A handler combo that is empty or still shows its prompt falls back to
                        ' the value in AgyInfo(3). "All Users" runs the plain year search and
                        ' exits, so HandlerSelectedYear is skipped.
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(21) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(21) = "All Users"
                            bySelYear()
                            Exit Sub
                        Else
                            AgyInfo(21) = CboSelList.Text
                        End If
                        HandlerSelectedYear()
                    End If
                Case "BySelYear"
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(System.DateTime.Now) Then
                        AgyInfo(20) = cboSecondList.Text
                        bySelYear()
                    End If
                Case "ByEnteredDate"
                    ' IsDate gates the date-based modes, so text that cannot be read as a date
                    ' leaves the current results unchanged.
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(21) = cboSecondList.Text
                        byEnteredDateAll()
                    End If
                Case "ByHandlerSelMonth"
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(20) = cboSecondList.Text
                        ' Same handler fallback as the year mode, with the month in AgyInfo(20)
                        ' and the handler in AgyInfo(21).
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(21) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            AgyInfo(21) = "All Users"
                            bySelMonth()
                            Exit Sub
                        Else
                            AgyInfo(21) = CboSelList.Text
                        End If
                        HandlerSelectedMonth()
                    End If
                Case "ByTypeSelMonth"
                    AgyInfo(22) = cboSecondList.Text
                    If AgyInfo(20) = "All Users" Then
                        byTypeSelMonthAll()
                    Else
                        TypeSelectedMonth()
                    End If
                Case "ByK9SelMonth"
                    ' The K9 month mode stores the text without the IsDate check that the other
                    ' month modes use.
                    AgyInfo(21) = cboSecondList.Text
                    K9SelectedMonth()
                Case "BySelMonth"
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(20) = cboSecondList.Text
                        bySelMonth()
                    End If
                Case "ByEnteredDateByHandler"
                    If IsDate(cboSecondList.Text) Then
                        ' In this mode the slots are swapped compared with the handler year and
                        ' month modes: AgyInfo(21) holds the date and AgyInfo(20) the handler.
                        AgyInfo(21) = cboSecondList.Text
                        If CboSelList.Text = "" Then
                            AgyInfo(20) = AgyInfo(3)
                        ElseIf CboSelList.Text = "All Users" Then
                            ' The all-users date search runs before AgyInfo(20) is set to "All
                            ' Users", so that routine runs before this value is stored.
                            byEnteredDateAll()
                            AgyInfo(20) = "All Users"
                            Exit Sub
                        Else
                            AgyInfo(20) = CboSelList.Text
                        End If
                        byEnteredDateByHandler()
                    End If
            End Select
        Catch ex As Exception
            ' Errors from any search routine are shown in a message box, and the combo keeps the
            ' text that was typed.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
End Class
