' Copies usage records from the local OleDb database into an Oracle database, together with their
' UOF, UOFofficers, suspects, vehicles and usageacts rows. exportOracle runs only when the three
' Oracle settings are filled in and the user confirms. It first gives a new GUID key to each local
' row in five related tables whose key is shorter than 20 characters. It then walks the form's
' binding source one row at a time with the navigator buttons, replacing a short USEMain key in
' the same way and looking the key up in Oracle. When exptype is "all", it deletes the Oracle copy
' and its children, then reinserts the parent and child rows read from the local database.
' K9Connection and OracleConnection1 are opened through connectToDB and connectToOracle, closed
' after each row, and disposed with every command in the Finally block.
Imports Oracle.DataAccess.Client
Partial Public Class Usage
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' exptype picks the export mode; only "all" has a branch in the Select Case below, so any
    ''' other value still walks every row and runs the Oracle lookup but writes nothing and leaves
    ''' intRC at 0. The method reports all results and errors through message boxes and the K9Main
    ''' status label and returns nothing.
    ''' </summary>
    Private Sub exportOracle(ByVal exptype As String)
        ' The OleDb commands run against the local database through K9Connection. adoCmd4 is
        ' reused for most local statements, and each reuse resets CommandText and clears
        ' Parameters first.
        Dim adoCmd As New OleDb.OleDbCommand
        Dim adoCmd4 As New OleDb.OleDbCommand
        Dim adoCmd5 As New OleDb.OleDbCommand
        Dim adoCmd6 As New OleDb.OleDbCommand
        ' Three OleDb readers are needed because the UOFofficers step keeps adoRdrUOF open over
        ' the UOF rows while adoRdrOff reads the officers for each of them.
        Dim adoRdr As OleDb.OleDbDataReader
        Dim adoRdrUOF As OleDb.OleDbDataReader
        Dim adoRdrOff As OleDb.OleDbDataReader
        ' dbRdr is used only for its HasRows flag to learn whether Oracle already holds the
        ' current USE_ID; its rows are never read.
        Dim dbRdr As Oracle.DataAccess.Client.OracleDataReader
        ' intRC counts the grid rows handled in the "all" branch and is the number shown in the
        ' final message.
        Dim intRC As Integer
        Dim dbCmd As Oracle.DataAccess.Client.OracleCommand
        Dim dbCmd1 As Oracle.DataAccess.Client.OracleCommand
        Dim dbCmd2 As Oracle.DataAccess.Client.OracleCommand
        ' These two integers take the converted true/false flags from trueFalseConvert, first for
        ' the two USEMain flag columns and then, reused, for the two usageacts flag columns.
        Dim usewarrantbyk9 As Integer
        Dim usecallout As Integer
        ' newguid holds a freshly generated key and oldguid the key being replaced. Inside the
        ' main loop, oldguid ends up holding whatever key the current record has in the local
        ' database at that point.
        Dim newguid As String
        Dim oldguid As String
        Dim usid As String
        Dim adoCmd7 As OleDb.OleDbCommand
        Dim adoCmd8 As New OleDb.OleDbCommand

        ' All three Oracle commands are created before the Try, so the Finally block can dispose
        ' them on every path.
        adoCmd7 = New OleDb.OleDbCommand
        dbCmd = New Oracle.DataAccess.Client.OracleCommand
        dbCmd1 = New Oracle.DataAccess.Client.OracleCommand
        dbCmd2 = New Oracle.DataAccess.Client.OracleCommand
        ' The counter starts at zero on each call; the Finally block sets it back to zero as well.
        intRC = 0
        Try

            '************ BEGIN - Checks to insure record id's are not duplicated *********************
            If My.Settings.OrDsource <> "" And My.Settings.OrPass <> "" And My.Settings.OrUserId <> "" Then

                Dim result As DialogResult
                ' The count shown is USEMainBindingSource.Count, the same number of rows the main
                ' loop visits, so the user sees how many records are about to be processed.
                ' AgyInfo(11) supplies the target name in the text.
                result = MessageBox.Show("You have chosen to export (" + CStr(USEMainBindingSource.Count) + ") records to " + AgyInfo(11) + ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If result = DialogResult.OK Then

                    ' The wait cursor and DoEvents let the status label repaint before the long
                    ' run of blocking database calls.
                    Cursor.Current = Cursors.WaitCursor
                    K9Main.lblStatus.Text = "Checking and adjusting Record ID's where necessary."
                    Application.DoEvents()
                    ' connectToDB opens K9Connection, which the five key-replacement passes below
                    ' share until it is closed after the UOF pass.
                    connectToDB()

                    adoCmd.Connection = K9Connection
                    ' Any usageacts key shorter than 20 characters is replaced by a GUID string.
                    ' Guid.ToString() gives 36 characters, for example 8-4-4-4-12 hex digits with
                    ' hyphens, so a replaced key is never picked up again by this length test on a
                    ' later run.
                    adoCmd.CommandText = "Select * FROM usageacts WHERE Len([UseAct_ID]) < 20; "
                    adoRdr = adoCmd.ExecuteReader


                    While (adoRdr.Read = True)

                        ' A new GUID is made for each row read. If two rows share one short key,
                        ' the first UPDATE matches both by that key and gives both the same GUID.
                        Dim myGuid As Guid = System.Guid.NewGuid()
                        newguid = myGuid.ToString()
                        ' The reader value is converted implicitly to String; the same text is
                        ' passed back as the WHERE value, so only rows with exactly that key are
                        ' renamed.
                        oldguid = adoRdr.Item("UseAct_ID")
                        adoCmd4.Connection = K9Connection
                        ' OleDb binds "?" placeholders by position, so the new key must be added
                        ' first for SET and the old key second for WHERE.
                        adoCmd4.CommandText = "UPDATE usageacts SET useAct_ID = ? WHERE useAct_ID = ?; "
                        adoCmd4.Parameters.Clear()
                        adoCmd4.Parameters.AddWithValue("?", newguid)
                        adoCmd4.Parameters.AddWithValue("?", oldguid)
                        adoCmd4.ExecuteNonQuery()
                        newguid = ""
                        oldguid = ""
                    End While
                    ' The reader is closed before adoRdr is reassigned to the next table's reader
                    ' on the same connection.
                    adoRdr.Close()

                    adoCmd8.Connection = K9Connection
                    ' The vehicles pass repeats the usageacts steps on VEH_ID: each key shorter
                    ' than 20 characters gets its own new GUID.
                    adoCmd8.CommandText = "Select * FROM vehicles WHERE Len([VEH_ID]) < 20; "
                    adoRdr = adoCmd8.ExecuteReader


                    While (adoRdr.Read = True)

                        Dim myGuid As Guid = System.Guid.NewGuid()
                        newguid = myGuid.ToString()
                        oldguid = adoRdr.Item("VEH_ID")
                        adoCmd4.Connection = K9Connection
                        ' adoCmd4 is reused for every UPDATE; the parameter list is cleared each
                        ' time so exactly two positional values are bound.
                        adoCmd4.CommandText = "UPDATE vehicles SET VEH_ID = ? WHERE VEH_ID = ?; "
                        adoCmd4.Parameters.Clear()
                        adoCmd4.Parameters.AddWithValue("?", newguid)
                        adoCmd4.Parameters.AddWithValue("?", oldguid)
                        adoCmd4.ExecuteNonQuery()
                        newguid = ""
                        oldguid = ""
                    End While
                    adoRdr.Close()

                    adoCmd7.Connection = K9Connection
                    ' The suspects pass applies the same under-20-character rule to SUS_ID.
                    adoCmd7.CommandText = "Select * FROM suspects WHERE Len([SUS_ID]) < 20; "
                    adoRdr = adoCmd7.ExecuteReader


                    While (adoRdr.Read = True)

                        Dim myGuid As Guid = System.Guid.NewGuid()
                        newguid = myGuid.ToString()
                        oldguid = adoRdr.Item("SUS_ID")
                        adoCmd4.Connection = K9Connection
                        ' As with the other passes, the new GUID is bound first and the old SUS_ID
                        ' second to match the placeholder order.
                        adoCmd4.CommandText = "UPDATE suspects SET SUS_ID = ? WHERE SUS_ID = ?; "
                        adoCmd4.Parameters.Clear()
                        adoCmd4.Parameters.AddWithValue("?", newguid)
                        adoCmd4.Parameters.AddWithValue("?", oldguid)
                        adoCmd4.ExecuteNonQuery()
                        newguid = ""
                        oldguid = ""
                    End While
                    adoRdr.Close()

                    adoCmd.Connection = K9Connection
                    ' UOFofficers keys are checked next, by the same length rule on UOFoff_ID.
                    adoCmd.CommandText = "Select * FROM UOFofficers WHERE Len([UOFoff_ID]) < 20; "
                    adoRdr = adoCmd.ExecuteReader


                    While (adoRdr.Read = True)

                        Dim myGuid As Guid = System.Guid.NewGuid()
                        newguid = myGuid.ToString()
                        oldguid = adoRdr.Item("UOFoff_ID")
                        adoCmd4.Connection = K9Connection
                        ' Only UOFoff_ID is rewritten here; the UOF_ID column that links an
                        ' officer to its UOF row is left as it is.
                        adoCmd4.CommandText = "UPDATE UOFofficers SET UOFoff_ID = ? WHERE UOFoff_ID = ?; "
                        adoCmd4.Parameters.Clear()
                        adoCmd4.Parameters.AddWithValue("?", newguid)
                        adoCmd4.Parameters.AddWithValue("?", oldguid)
                        adoCmd4.ExecuteNonQuery()
                        newguid = ""
                        oldguid = ""
                    End While
                    adoRdr.Close()


                    adoCmd.Connection = K9Connection
                    ' UOF keys are the last of the five passes; USEMain keys are handled row by
                    ' row in the main loop instead.
                    adoCmd.CommandText = "Select * FROM UOF WHERE Len([UOF_ID]) < 20; "
                    adoRdr = adoCmd.ExecuteReader


                    While (adoRdr.Read = True)

                        Dim myGuid As Guid = System.Guid.NewGuid()
                        newguid = myGuid.ToString()
                        oldguid = adoRdr.Item("UOF_ID")
                        adoCmd4.Connection = K9Connection
                        ' Changing UOF_ID here does not touch the UOF_ID column stored on
                        ' UOFofficers rows.
                        adoCmd4.CommandText = "UPDATE UOF SET UOF_ID = ? WHERE UOF_ID = ?; "
                        adoCmd4.Parameters.Clear()
                        adoCmd4.Parameters.AddWithValue("?", newguid)
                        adoCmd4.Parameters.AddWithValue("?", oldguid)
                        adoCmd4.ExecuteNonQuery()
                        newguid = ""
                        oldguid = ""
                    End While
                    adoRdr.Close()

                    ' The local connection is closed after the key passes. Each row in the loop
                    ' reopens it through connectToDB when it needs it.
                    K9Connection.Close()

                    Dim intCountUseAct As Integer

                    ' Moving to the first record makes the grid's CurrentRow start at position 0,
                    ' so the loop visits every row from the top.
                    Me.BindingNavigatorMoveFirstItem.PerformClick()
                    ' The upper bound is read once when the loop starts. With an empty binding
                    ' source the range is 0 To -1, so the body never runs and the final message
                    ' reports 0 records.
                    For intCountUseAct = 0 To USEMainBindingSource.Count - 1


                        ' The USE_ID of the current record is read from the grid cell in column
                        ' DataGridViewTextBoxColumn1. The loop depends on the navigator's MoveNext
                        ' click at its end having moved CurrentRow forward.
                        usid = USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value
                        oldguid = usid
                        ' A USEMain key under 20 characters is replaced in the local table before
                        ' anything is sent to Oracle, following the same rule as the earlier
                        ' passes.
                        If Len(usid) < 20 Then
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                            Application.DoEvents()
                            ' This opens the local connection again because it was closed after
                            ' the key passes or after the previous row.
                            connectToDB()
                            adoCmd.Connection = K9Connection
                            Dim myGuid As Guid = System.Guid.NewGuid()
                            newguid = myGuid.ToString()
                            ' After the local rename, oldguid holds the new GUID, so the Oracle
                            ' lookup and every local read later in this iteration use the key the
                            ' record now has. The grid cell is not refreshed here and still shows
                            ' the old value.
                            oldguid = newguid

                            ' The new GUID is bound first and the grid's original value (usid)
                            ' second, matching the SET and WHERE placeholders.
                            adoCmd.CommandText = "UPDATE USEMain SET USE_ID = ? WHERE USE_ID = ?; "
                            adoCmd.Parameters.Clear()
                            adoCmd.Parameters.AddWithValue("?", newguid)
                            adoCmd.Parameters.AddWithValue("?", usid)
                            adoCmd.ExecuteNonQuery()

                            ' The local connection is closed straight after the rename; the "all"
                            ' branch reopens it before reading the record.
                            K9Connection.Close()
                        End If

                        ' Status text uses the binding source position, which is zero-based, so
                        ' the first record is shown as 0.
                        K9Main.lblStatus.Text = "Checking Oracle DB for an existing record" + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                        Application.DoEvents()

                        ' connectToOracle is called for every row because OracleConnection1 is
                        ' closed at the end of each iteration.
                        connectToOracle()
                        dbCmd.Connection = OracleConnection1
                        dbCmd.CommandText = "Select * FROM USEMain WHERE USE_ID = :USE_ID"
                        dbCmd.Parameters.Clear()
                        ' The named parameter matches the :USE_ID placeholder. The lookup runs for
                        ' every row, whatever exptype is.
                        dbCmd.Parameters.Add("USE_ID", oldguid)
                        dbRdr = dbCmd.ExecuteReader
                        ' Only the "all" case exports. Any other exptype skips to the Oracle close
                        ' and the move to the next row.
                        Select Case exptype
                            Case "all"

                                ' If Oracle already holds this USE_ID, the existing record and its
                                ' UOF, vehicles and suspects rows are deleted first, so the
                                ' inserts below replace them rather than add a second copy.
                                ' UOFofficers and usageacts rows in Oracle are not deleted in this
                                ' block.
                                If dbRdr.HasRows Then

                                    K9Main.lblStatus.Text = "Deleting the old USAGE Record in the Home DB for Item # " + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                                    Application.DoEvents()
                                    dbCmd1.Connection = OracleConnection1
                                    ' The parent USEMain row is deleted first, then each child
                                    ' table by the same USE_ID value.
                                    dbCmd1.CommandText = "DELETE FROM USEMain WHERE USE_ID = :USE_ID "
                                    dbCmd1.Parameters.Clear()
                                    dbCmd1.Parameters.Add("USE_ID", oldguid)
                                    ' The ODP.NET command is not enlisted in any transaction, so
                                    ' each DELETE takes effect on its own as it runs.
                                    dbCmd1.ExecuteNonQuery()

                                    K9Main.lblStatus.Text = "Deleting the old UOF Records in the Home DB for Item # " + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                                    Application.DoEvents()
                                    dbCmd1.Connection = OracleConnection1
                                    ' UOF rows in Oracle are removed by their USE_ID column,
                                    ' matching the key held in oldguid.
                                    dbCmd1.CommandText = "DELETE FROM UOF WHERE USE_ID = :USE_ID "
                                    dbCmd1.Parameters.Clear()
                                    dbCmd1.Parameters.Add("USE_ID", oldguid)
                                    dbCmd1.ExecuteNonQuery()


                                    K9Main.lblStatus.Text = "Deleting the old  VEHICLES RecordS in the Home DB for Item # " + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                                    Application.DoEvents()
                                    dbCmd1.Connection = OracleConnection1
                                    ' Vehicles are removed by USE_ID; dbCmd1's parameter list is
                                    ' cleared before each statement so only one value is bound.
                                    dbCmd1.CommandText = "DELETE FROM vehicles WHERE USE_ID = :USE_ID "
                                    dbCmd1.Parameters.Clear()
                                    dbCmd1.Parameters.Add("USE_ID", oldguid)
                                    dbCmd1.ExecuteNonQuery()

                                    K9Main.lblStatus.Text = "Deleting the old SUSPECTS Records in the Home DB for Item # " + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                                    Application.DoEvents()
                                    dbCmd1.Connection = OracleConnection1
                                    ' Suspects are the last child table cleared before the record
                                    ' is reinserted.
                                    dbCmd1.CommandText = "DELETE FROM suspects WHERE USE_ID = :USE_ID "
                                    dbCmd1.Parameters.Clear()
                                    dbCmd1.Parameters.Add("USE_ID", oldguid)
                                    dbCmd1.ExecuteNonQuery()

                                End If

                                K9Main.lblStatus.Text = "Exporting Item # " + USEMainBindingNavigator.BindingSource.Position.ToString() + "."
                                Application.DoEvents()

                                ' The local database is reopened here whether or not a rename
                                ' happened above, since it was closed at the latest after the
                                ' rename.
                                connectToDB()

                                adoCmd4.Connection = K9Connection
                                ' The local USEMain row is read by the current key. If none
                                ' exists, no USEMain insert happens, but the child-table steps
                                ' below still run.
                                adoCmd4.CommandText = "Select * FROM USEMain WHERE USE_ID = ?; "
                                adoCmd4.Parameters.Clear()
                                adoCmd4.Parameters.AddWithValue("?", oldguid)
                                adoRdr = adoCmd4.ExecuteReader
                                If adoRdr.HasRows = True Then
                                    While (adoRdr.Read = True)
                                        With adoRdr
                                            ' The two flag columns are converted before the
                                            ' command is built, and their integer results are
                                            ' later passed as text in place of the raw column
                                            ' values.
                                            usewarrantbyk9 = trueFalseConvert(adoRdr.Item("USE_WarrantByk9"))
                                            usecallout = trueFalseConvert(adoRdr.Item("USE_Callout"))

                                            dbCmd.Connection = OracleConnection1
                                            ' Four date columns are wrapped in to_date with the
                                            ' mask 'MM-DD-YYYY:hh:mi:ssam', so the text made from
                                            ' each local value must fit that mask or Oracle
                                            ' rejects the INSERT. An empty string is treated as
                                            ' NULL by Oracle, which to_date passes through.
                                            dbCmd.CommandText = "INSERT INTO USEMain (USE_ID, USE_AgyNum, USE_Date, USE_LocAddress, USE_LocCity, " & _
                                                                "USE_District, USE_Type, USE_DepartTime, USE_ArriveTime, USE_ClearTime, " & _
                                                                "USE_TotTime, USE_ReqOfficer, USE_ReqAgy, USE_ReqFor, USE_Handler, " & _
                                                                "USE_K9, USE_BegMiles, USE_EndMiles, USE_TotMiles, USE_Team, " & _
                                                                "USE_UOF, USE_ReqMethod, USE_Warrant, USE_WarrantNum, USE_DutyStat, " & _
                                                                "USE_GroundCond, USE_Weather1, USE_Weather2, USE_Temp, USE_Wind, " & _
                                                                "USE_Arrests, USE_NumArrests, USE_CompTime, USE_Callout, USE_WarrantByk9)" & _
                                                                "VALUES (:USE_ID, :USE_AgyNum, " & _
                                                                "to_date(:USE_Date, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                ":USE_LocAddress, :USE_LocCity, " & _
                                                                ":USE_District, :USE_Type, " & _
                                                                "to_date(:USE_DepartTime, 'MM-DD-YYYY:hh:mi:ssam')," & _
                                                                "to_date(:USE_ArriveTime, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                "to_date(:USE_ClearTime, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                ":USE_TotTime, :USE_ReqOfficer, " & _
                                                                ":USE_ReqAgy, :USE_ReqFor, " & _
                                                                ":USE_Handler, :USE_K9, " & _
                                                                ":USE_BegMiles, :USE_EndMiles, " & _
                                                                ":USE_TotMiles, :USE_Team, " & _
                                                                ":USE_UOF, :USE_ReqMethod, " & _
                                                                ":USE_Warrant, :USE_WarrantNum, " & _
                                                                ":USE_DutyStat, :USE_GroundCond, " & _
                                                                ":USE_Weather1, :USE_Weather2, " & _
                                                                ":USE_Temp, :USE_Wind, " & _
                                                                ":USE_Arrests, :USE_NumArrests, " & _
                                                                ":USE_CompTime, :USE_Callout, " & _
                                                                ":USE_WarrantByk9) "
                                            ' OracleCommand binds parameters by position unless
                                            ' BindByName is set, so the parameters are added in
                                            ' exactly the same order as the VALUES placeholders;
                                            ' reordering either list would put values into the
                                            ' wrong columns.
                                            dbCmd.Parameters.Clear()
                                            ' Concatenating with "" turns each column value,
                                            ' including a DBNull, into a String before it is
                                            ' bound, so every value reaches Oracle as text and
                                            ' Oracle converts it to the column type.
                                            dbCmd.Parameters.Add("USE_ID", "" & adoRdr.Item("USE_ID"))
                                            dbCmd.Parameters.Add("USE_AgyNum", "" & adoRdr.Item("USE_AgyNum"))
                                            dbCmd.Parameters.Add("USE_Date", "" & adoRdr.Item("USE_Date"))
                                            dbCmd.Parameters.Add("USE_LocAddress", "" & adoRdr.Item("USE_LocAddress"))
                                            dbCmd.Parameters.Add("USE_LocCity", "" & adoRdr.Item("USE_LocCity"))
                                            dbCmd.Parameters.Add("USE_District", "" & adoRdr.Item("USE_District"))
                                            dbCmd.Parameters.Add("USE_Type", "" & adoRdr.Item("USE_Type"))
                                            dbCmd.Parameters.Add("USE_DepartTime", "" & adoRdr.Item("USE_DepartTime"))
                                            dbCmd.Parameters.Add("USE_ArriveTime", "" & adoRdr.Item("USE_ArriveTime"))
                                            dbCmd.Parameters.Add("USE_ClearTime", "" & adoRdr.Item("USE_ClearTime"))
                                            dbCmd.Parameters.Add("USE_TotTime", "" & adoRdr.Item("USE_TotTime"))
                                            dbCmd.Parameters.Add("USE_ReqOfficer", "" & adoRdr.Item("USE_ReqOfficer"))
                                            dbCmd.Parameters.Add("USE_ReqAgy", "" & adoRdr.Item("USE_ReqAgy"))
                                            dbCmd.Parameters.Add("USE_ReqFor", "" & adoRdr.Item("USE_ReqFor"))
                                            dbCmd.Parameters.Add("USE_Handler", "" & adoRdr.Item("USE_Handler"))
                                            dbCmd.Parameters.Add("USE_K9", "" & adoRdr.Item("USE_K9"))
                                            dbCmd.Parameters.Add("USE_BegMiles", "" & adoRdr.Item("USE_BegMiles"))
                                            dbCmd.Parameters.Add("USE_EndMiles", "" & adoRdr.Item("USE_EndMiles"))
                                            dbCmd.Parameters.Add("USE_TotMiles", "" & adoRdr.Item("USE_TotMiles"))
                                            dbCmd.Parameters.Add("USE_Team", "" & adoRdr.Item("USE_Team"))
                                            dbCmd.Parameters.Add("USE_UOF", "" & adoRdr.Item("USE_UOF"))
                                            dbCmd.Parameters.Add("USE_ReqMethod", "" & adoRdr.Item("USE_ReqMethod"))
                                            dbCmd.Parameters.Add("USE_Warrant", "" & adoRdr.Item("USE_Warrant"))
                                            dbCmd.Parameters.Add("USE_WarrantNum", "" & adoRdr.Item("USE_WarrantNum"))
                                            dbCmd.Parameters.Add("USE_DutyStat", "" & adoRdr.Item("USE_DutyStat"))
                                            dbCmd.Parameters.Add("USE_GroundCond", "" & adoRdr.Item("USE_GroundCond"))
                                            dbCmd.Parameters.Add("USE_Weather1", "" & adoRdr.Item("USE_Weather1"))
                                            dbCmd.Parameters.Add("USE_Weather2", "" & adoRdr.Item("USE_Weather2"))
                                            dbCmd.Parameters.Add("USE_Temp", "" & adoRdr.Item("USE_Temp"))
                                            dbCmd.Parameters.Add("USE_Wind", "" & adoRdr.Item("USE_Wind"))
                                            dbCmd.Parameters.Add("USE_Arrests", "" & adoRdr.Item("USE_Arrests"))
                                            dbCmd.Parameters.Add("USE_NumArrests", "" & adoRdr.Item("USE_NumArrests"))
                                            dbCmd.Parameters.Add("USE_CompTime", "" & adoRdr.Item("USE_CompTime"))
                                            ' The converted flags are sent as text in the last two
                                            ' positions, matching :USE_Callout and
                                            ' :USE_WarrantByk9.
                                            dbCmd.Parameters.Add("USE_Callout", CStr(usecallout))
                                            dbCmd.Parameters.Add("USE_WarrantByk9", CStr(usewarrantbyk9))
                                            dbCmd.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                ' The reader is closed before adoCmd4 is reused for the UOF query
                                ' on the same connection.
                                adoRdr.Close()

                                'Export the UOF if it exist for this key event!
                                intRC = intRC + 1
                                adoCmd4.Connection = K9Connection
                                ' Every local UOF row linked to this record is inserted into
                                ' Oracle with its own UOF_ID and the same USE_ID.
                                adoCmd4.CommandText = "Select * FROM UOF WHERE USE_ID = ?; "
                                adoCmd4.Parameters.Clear()
                                adoCmd4.Parameters.AddWithValue("?", oldguid)
                                adoRdr = adoCmd4.ExecuteReader
                                If adoRdr.HasRows = True Then
                                    While (adoRdr.Read = True)
                                        With adoRdr
                                            dbCmd.Connection = OracleConnection1
                                            ' UOF_RptDate, UOF_OccDate, UOF_SubjDOB, UOF_ExamTime
                                            ' and UOF_RevDate pass through to_date with the same
                                            ' mask as the USEMain dates.
                                            dbCmd.CommandText = "INSERT INTO UOF (UOF_ID, UOF_Type, UOF_RptDate, UOF_OccDate, UOF_Loc, " & _
                                                                "UOF_CaseID, UOF_ImmSup, UOF_Subject, UOF_SubjDOB, UOF_SubjAge, " & _
                                                                "UOF_SubjSoc, UOF_SubjAddress, UOF_SubjCity, UOF_SubjState, UOF_SubjZip, " & _
                                                                "UOF_SubjPhone, UOF_SubjGender, UOF_VisInjury, UOF_Examined, UOF_ReqTreatment, " & _
                                                                "UOF_TreatmentExpl, UOF_Physician, UOF_ExamLoc, UOF_ExamTime, UOF_SubjActions, " & _
                                                                "UOF_ApprOffLeash, UOF_ContOnLeash, UOF_VerbalGiven, UOF_ReasonNoVerbal, " & _
                                                                "UOF_NumOfBites, UOF_K9Obeyed, UOF_K9Assaulted, UOF_K9Injured, UOF_K9Injuries, " & _
                                                                "UOF_K9TreatCost, UOF_Narrative, UOF_K9, UOF_Handler, UOF_Badge, UOF_ReviewBy, " & _
                                                                "UOF_RevDate, UOF_Vet, UOF_WaiveTreatment, USE_ID)" & _
                                                                "VALUES (:UOF_ID, :UOF_Type, " & _
                                                                "to_date(:UOF_RptDate, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                "to_date(:UOF_OccDate, 'MM-DD-YYYY:hh:mi:ssam')" & _
                                                                ", :UOF_Loc, :UOF_CaseID, " & _
                                                                ":UOF_ImmSup, :UOF_Subject," & _
                                                                "to_date(:UOF_SubjDOB, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                ":UOF_SubjAge, :UOF_SubjSoc, " & _
                                                                ":UOF_SubjAddress, :UOF_SubjCity, " & _
                                                                ":UOF_SubjState, :UOF_SubjZip, " & _
                                                                ":UOF_SubjPhone, :UOF_SubjGender, " & _
                                                                ":UOF_VisInjury, :UOF_Examined, " & _
                                                                ":UOF_ReqTreatment, :UOF_TreatmentExpl, " & _
                                                                ":UOF_Physician, :UOF_ExamLoc, " & _
                                                                "to_date(:UOF_ExamTime, 'MM-DD-YYYY:hh:mi:ssam')" & _
                                                                ", :UOF_SubjActions, :UOF_ApprOffLeash, " & _
                                                                ":UOF_ContOnLeash, :UOF_VerbalGiven, " & _
                                                                ":UOF_ReasonNoVerbal, :UOF_NumOfBites," & _
                                                                " :UOF_K9Obeyed, :UOF_K9Assaulted, " & _
                                                                ":UOF_K9Injured, :UOF_K9Injuries, " & _
                                                                ":UOF_K9TreatCost, :UOF_Narrative, " & _
                                                                ":UOF_K9, :UOF_Handler, " & _
                                                                ":UOF_Badge, :UOF_ReviewBy, " & _
                                                                "to_date(:UOF_RevDate, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                ":UOF_Vet, :UOF_WaiveTreatment, " & _
                                                                ":USE_ID) "
                                            ' Parameters are cleared because dbCmd still holds the
                                            ' previous statement's list, and each is added in
                                            ' placeholder order for positional binding.
                                            dbCmd.Parameters.Clear()
                                            ' Each value is converted to text with the "" prefix,
                                            ' so a DBNull becomes an empty string.
                                            dbCmd.Parameters.Add("UOF_ID", "" & adoRdr.Item("UOF_ID"))
                                            dbCmd.Parameters.Add("UOF_Type", "" & adoRdr.Item("UOF_Type"))
                                            dbCmd.Parameters.Add("UOF_RptDate", "" & adoRdr.Item("UOF_RptDate"))
                                            dbCmd.Parameters.Add("UOF_OccDate", "" & adoRdr.Item("UOF_OccDate"))
                                            dbCmd.Parameters.Add("UOF_Loc", "" & adoRdr.Item("UOF_Loc"))
                                            dbCmd.Parameters.Add("UOF_CaseID", "" & adoRdr.Item("UOF_CaseID"))
                                            dbCmd.Parameters.Add("UOF_ImmSup", "" & adoRdr.Item("UOF_ImmSup"))
                                            dbCmd.Parameters.Add("UOF_Subject", "" & adoRdr.Item("UOF_Subject"))
                                            dbCmd.Parameters.Add("UOF_SubjDOB", "" & adoRdr.Item("UOF_SubjDOB"))
                                            dbCmd.Parameters.Add("UOF_SubjAge", "" & adoRdr.Item("UOF_SubjAge"))
                                            dbCmd.Parameters.Add("UOF_SubjSoc", "" & adoRdr.Item("UOF_SubjSoc"))
                                            dbCmd.Parameters.Add("UOF_SubjAddress", "" & adoRdr.Item("UOF_SubjAddress"))
                                            dbCmd.Parameters.Add("UOF_SubjCity", "" & adoRdr.Item("UOF_SubjCity"))
                                            dbCmd.Parameters.Add("UOF_SubjState", "" & adoRdr.Item("UOF_SubjState"))
                                            dbCmd.Parameters.Add("UOF_SubjZip", "" & adoRdr.Item("UOF_SubjZip"))
                                            dbCmd.Parameters.Add("UOF_SubjPhone", "" & adoRdr.Item("UOF_SubjPhone"))
                                            dbCmd.Parameters.Add("UOF_SubjGender", "" & adoRdr.Item("UOF_SubjGender"))
                                            dbCmd.Parameters.Add("UOF_VisInjury", "" & adoRdr.Item("UOF_VisInjury"))
                                            dbCmd.Parameters.Add("UOF_Examined", "" & adoRdr.Item("UOF_Examined"))
                                            dbCmd.Parameters.Add("UOF_ReqTreatment", "" & adoRdr.Item("UOF_ReqTreatment"))
                                            dbCmd.Parameters.Add("UOF_TreatmentExpl", "" & adoRdr.Item("UOF_TreatmentExpl"))
                                            dbCmd.Parameters.Add("UOF_Physician", "" & adoRdr.Item("UOF_Physician"))
                                            dbCmd.Parameters.Add("UOF_ExamLoc", "" & adoRdr.Item("UOF_ExamLoc"))
                                            dbCmd.Parameters.Add("UOF_ExamTime", "" & adoRdr.Item("UOF_ExamTime"))
                                            dbCmd.Parameters.Add("UOF_SubjActions", "" & adoRdr.Item("UOF_SubjActions"))
                                            dbCmd.Parameters.Add("UOF_ApprOffLeash", "" & adoRdr.Item("UOF_ApprOffLeash"))
                                            dbCmd.Parameters.Add("UOF_ContOnLeash", "" & adoRdr.Item("UOF_ContOnLeash"))
                                            dbCmd.Parameters.Add("UOF_VerbalGiven", "" & adoRdr.Item("UOF_VerbalGiven"))
                                            dbCmd.Parameters.Add("UOF_ReasonNoVerbal", "" & adoRdr.Item("UOF_ReasonNoVerbal"))
                                            dbCmd.Parameters.Add("UOF_NumOfBites", "" & adoRdr.Item("UOF_NumOfBites"))
                                            dbCmd.Parameters.Add("UOF_K9Obeyed", "" & adoRdr.Item("UOF_K9Obeyed"))
                                            dbCmd.Parameters.Add("UOF_K9Assaulted", "" & adoRdr.Item("UOF_K9Assaulted"))
                                            dbCmd.Parameters.Add("UOF_K9Injured", "" & adoRdr.Item("UOF_K9Injured"))
                                            dbCmd.Parameters.Add("UOF_K9Injuries", "" & adoRdr.Item("UOF_K9Injuries"))
                                            dbCmd.Parameters.Add("UOF_K9TreatCost", "" & adoRdr.Item("UOF_K9TreatCost"))
                                            dbCmd.Parameters.Add("UOF_Narrative", "" & adoRdr.Item("UOF_Narrative"))
                                            dbCmd.Parameters.Add("UOF_K9", "" & adoRdr.Item("UOF_K9"))
                                            dbCmd.Parameters.Add("UOF_Handler", "" & adoRdr.Item("UOF_Handler"))
                                            dbCmd.Parameters.Add("UOF_Badge", "" & adoRdr.Item("UOF_Badge"))
                                            dbCmd.Parameters.Add("UOF_ReviewBy", "" & adoRdr.Item("UOF_ReviewBy"))
                                            dbCmd.Parameters.Add("UOF_RevDate", "" & adoRdr.Item("UOF_RevDate"))
                                            dbCmd.Parameters.Add("UOF_Vet", "" & adoRdr.Item("UOF_Vet"))
                                            dbCmd.Parameters.Add("UOF_WaiveTreatment", "" & adoRdr.Item("UOF_WaiveTreatment"))
                                            ' USE_ID is taken from the local UOF row, so the
                                            ' Oracle row keeps the same link it has locally.
                                            dbCmd.Parameters.Add("USE_ID", "" & adoRdr.Item("USE_ID"))
                                            dbCmd.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                ' This reader is closed before adoCmd4 is pointed at the suspects
                                ' table.
                                adoRdr.Close()

                                'Export Suspect if it exist for this key event!
                                adoCmd4.Connection = K9Connection
                                ' Suspects rows for this record are read into adoRdrOff and copied
                                ' into Oracle one INSERT per row.
                                adoCmd4.CommandText = "Select * FROM suspects WHERE USE_ID = ?; "
                                adoCmd4.Parameters.Clear()
                                adoCmd4.Parameters.AddWithValue("?", oldguid)
                                adoRdrOff = adoCmd4.ExecuteReader
                                If adoRdrOff.HasRows = True Then
                                    While (adoRdrOff.Read = True)
                                        With adoRdrOff
                                            dbCmd.Connection = OracleConnection1
                                            ' SUS_DOB and SUS_DateOfOcc go through to_date; all
                                            ' other columns are bound as text.
                                            dbCmd.CommandText = "INSERT INTO suspects (SUS_ID, SUS_Last, SUS_First, SUS_Middle, SUS_DOB, SUS_SSN, " & _
                                                                 "SUS_HGT, SUS_WGT, SUS_Address, SUS_JailedAt, SUS_City, SUS_State, " & _
                                                                 "SUS_Zip, SUS_Phone, USE_ID, SUS_Arrested, SUS_Charges, SUS_DateOfOcc, SUS_Type)" & _
                                                                 "VALUES (:SUS_ID, :SUS_Last, " & _
                                                                 ":SUS_First, :SUS_Middle, " & _
                                                                 "to_date(:SUS_DOB, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                 ":SUS_SSN, :SUS_HGT," & _
                                                                 " :SUS_WGT, :SUS_Address, " & _
                                                                 ":SUS_JailedAt, :SUS_City, " & _
                                                                 ":SUS_State, :SUS_Zip, " & _
                                                                 ":SUS_Phone, :USE_ID," & _
                                                                 " :SUS_Arrested, :SUS_Charges, " & _
                                                                 "to_date(:SUS_DateOfOcc, 'MM-DD-YYYY:hh:mi:ssam'), " & _
                                                                 ":SUS_Type) "
                                            ' The 19 parameters follow the placeholder order
                                            ' exactly, with USE_ID in the fifteenth position as in
                                            ' the column list.
                                            dbCmd.Parameters.Clear()
                                            dbCmd.Parameters.Add("SUS_ID", "" & adoRdrOff.Item("SUS_ID"))
                                            dbCmd.Parameters.Add("SUS_Last", "" & adoRdrOff.Item("SUS_Last"))
                                            dbCmd.Parameters.Add("SUS_First", "" & adoRdrOff.Item("SUS_First"))
                                            dbCmd.Parameters.Add("SUS_Middle", "" & adoRdrOff.Item("SUS_Middle"))
                                            dbCmd.Parameters.Add("SUS_DOB", "" & adoRdrOff.Item("SUS_DOB"))
                                            dbCmd.Parameters.Add("SUS_SSN", "" & adoRdrOff.Item("SUS_SSN"))
                                            dbCmd.Parameters.Add("SUS_HGT", "" & adoRdrOff.Item("SUS_HGT"))
                                            dbCmd.Parameters.Add("SUS_WGT", "" & adoRdrOff.Item("SUS_WGT"))
                                            dbCmd.Parameters.Add("SUS_Address", "" & adoRdrOff.Item("SUS_Address"))
                                            dbCmd.Parameters.Add("SUS_JailedAt", "" & adoRdrOff.Item("SUS_JailedAt"))
                                            dbCmd.Parameters.Add("SUS_City", "" & adoRdrOff.Item("SUS_City"))
                                            dbCmd.Parameters.Add("SUS_State", "" & adoRdrOff.Item("SUS_State"))
                                            dbCmd.Parameters.Add("SUS_Zip", "" & adoRdrOff.Item("SUS_Zip"))
                                            dbCmd.Parameters.Add("SUS_Phone", "" & adoRdrOff.Item("SUS_Phone"))
                                            dbCmd.Parameters.Add("USE_ID", "" & adoRdrOff.Item("USE_ID"))
                                            dbCmd.Parameters.Add("SUS_Arrested", "" & adoRdrOff.Item("SUS_Arrested"))
                                            dbCmd.Parameters.Add("SUS_Charges", "" & adoRdrOff.Item("SUS_Charges"))
                                            dbCmd.Parameters.Add("SUS_DateOfOcc", "" & adoRdrOff.Item("SUS_DateOfOcc"))
                                            dbCmd.Parameters.Add("SUS_Type", "" & adoRdrOff.Item("SUS_Type"))
                                            dbCmd.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                ' adoRdrOff must be closed here because it is reassigned to the
                                ' vehicles reader next.
                                adoRdrOff.Close()
                                'Export Vehicles if they exist for this keyevent!

                                adoCmd4.Connection = K9Connection
                                ' Vehicles linked to this record are copied next; none of their
                                ' columns are dates, so there is no to_date wrapping.
                                adoCmd4.CommandText = "Select * FROM vehicles WHERE USE_ID = ?; "
                                adoCmd4.Parameters.Clear()
                                adoCmd4.Parameters.AddWithValue("?", oldguid)
                                adoRdrOff = adoCmd4.ExecuteReader
                                If adoRdrOff.HasRows = True Then
                                    While (adoRdrOff.Read = True)
                                        With adoRdrOff
                                            dbCmd.Connection = OracleConnection1
                                            ' The column list puts USE_ID second, and the
                                            ' parameters below add it second to keep the
                                            ' positional binding aligned.
                                            dbCmd.CommandText = "INSERT INTO vehicles (VEH_ID, USE_ID, VEH_Owner, VEH_OtherOperator, VEH_LICnum, VEH_LICstate, VEH_LICyear," & _
                                                                "VEH_LICtype, VEH_Year, VEH_Make, VEH_Model, VEH_Style, VEH_VIN, VEH_Color1, VEH_Color2)" & _
                                                                 "VALUES (:VEH_ID, :USE_ID, :VEH_Owner," & _
                                                                 " :VEH_OtherOperator, :VEH_LICnum," & _
                                                                 " :VEH_LICstate, :VEH_LICyear, :VEH_LICtype, " & _
                                                                 ":VEH_Year, :VEH_Make, :VEH_Model, " & _
                                                                 ":VEH_Style, :VEH_VIN," & _
                                                                 " :VEH_Color1, :VEH_Color2) "
                                            ' Each INSERT rebuilds the whole parameter list from
                                            ' the current vehicles row.
                                            dbCmd.Parameters.Clear()
                                            dbCmd.Parameters.Add("VEH_ID", "" & adoRdrOff.Item("VEH_ID"))
                                            dbCmd.Parameters.Add("USE_ID", "" & adoRdrOff.Item("USE_ID"))
                                            dbCmd.Parameters.Add("VEH_Owner", "" & adoRdrOff.Item("VEH_Owner"))
                                            dbCmd.Parameters.Add("VEH_OtherOperator", "" & adoRdrOff.Item("VEH_OtherOperator"))
                                            dbCmd.Parameters.Add("VEH_LICnum", "" & adoRdrOff.Item("VEH_LICnum"))
                                            dbCmd.Parameters.Add("VEH_LICstate", "" & adoRdrOff.Item("VEH_LICstate"))
                                            dbCmd.Parameters.Add("VEH_LICyear", "" & adoRdrOff.Item("VEH_LICyear"))
                                            dbCmd.Parameters.Add("VEH_LICtype", "" & adoRdrOff.Item("VEH_LICtype"))
                                            dbCmd.Parameters.Add("VEH_Year", "" & adoRdrOff.Item("VEH_Year"))
                                            dbCmd.Parameters.Add("VEH_Make", "" & adoRdrOff.Item("VEH_Make"))
                                            dbCmd.Parameters.Add("VEH_Model", "" & adoRdrOff.Item("VEH_Model"))
                                            dbCmd.Parameters.Add("VEH_Style", "" & adoRdrOff.Item("VEH_Style"))
                                            dbCmd.Parameters.Add("VEH_VIN", "" & adoRdrOff.Item("VEH_VIN"))
                                            dbCmd.Parameters.Add("VEH_Color1", "" & adoRdrOff.Item("VEH_Color1"))
                                            dbCmd.Parameters.Add("VEH_Color2", "" & adoRdrOff.Item("VEH_Color2"))
                                            dbCmd.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                ' The reader is closed before adoRdrOff is reused for the officer
                                ' lookups.
                                adoRdrOff.Close()
                                'Export UOF Officers if they exist for this keyevent!

                                adoCmd.Connection = K9Connection
                                ' UOF is read a second time, through adoCmd, to collect the UOF_ID
                                ' of each linked UOF row. The officers for each one are then read
                                ' with adoCmd6 while this reader stays open.
                                adoCmd.CommandText = "Select * FROM UOF WHERE USE_ID = ?; "
                                adoCmd.Parameters.Clear()
                                adoCmd.Parameters.AddWithValue("?", oldguid)
                                adoRdrUOF = adoCmd.ExecuteReader
                                If adoRdrUOF.HasRows = True Then
                                    While (adoRdrUOF.Read = True)
                                        With adoRdrUOF
                                            Dim tempuofid As String
                                            ' The key is converted with CStr and bound as the only
                                            ' "?" value in the officer query.
                                            tempuofid = CStr(adoRdrUOF.Item("UOF_ID"))
                                            adoCmd6.Connection = K9Connection
                                            adoCmd6.CommandText = "Select * FROM UOFofficers WHERE UOF_ID = ?; "
                                            adoCmd6.Parameters.Clear()
                                            adoCmd6.Parameters.AddWithValue("?", tempuofid)
                                            ' adoRdrOff is opened once per UOF row and closed at
                                            ' the end of that row's block, before the outer reader
                                            ' moves on.
                                            adoRdrOff = adoCmd6.ExecuteReader
                                            If adoRdrOff.HasRows = True Then
                                                While (adoRdrOff.Read = True)
                                                    With adoRdrOff
                                                        dbCmd.Connection = OracleConnection1
                                                        ' Each officer row is copied with its own UOFoff_ID
                                                        ' and the UOF_ID that links it to its UOF row.
                                                        dbCmd.CommandText = "INSERT INTO UOFofficers (UOFoff_ID, UOFoff_Name, UOF_ID)" & _
                                                                       "VALUES (:UOFoff_ID, :UOFoff_Name, " & _
                                                                       ":UOF_ID) "
                                                        ' Three parameters are added in the order of
                                                        ' :UOFoff_ID, :UOFoff_Name and :UOF_ID.
                                                        dbCmd.Parameters.Clear()
                                                        dbCmd.Parameters.Add("UOFoff_ID", "" & adoRdrOff.Item("UOFoff_ID"))
                                                        dbCmd.Parameters.Add("UOFoff_Name", "" & adoRdrOff.Item("UOFoff_Name"))
                                                        dbCmd.Parameters.Add("UOF_ID", "" & adoRdrOff.Item("UOF_ID"))

                                                        dbCmd.ExecuteNonQuery()
                                                    End With
                                                End While
                                            End If
                                            ' Closing this reader inside the outer loop lets
                                            ' adoCmd6 open a fresh one for the next UOF row.
                                            adoRdrOff.Close()
                                        End With
                                    End While
                                End If
                                ' After every UOF row's officers are exported, the outer reader is
                                ' closed.
                                adoRdrUOF.Close()

                                'Export usage actvity codes if they exist for this keyevent!

                                adoCmd4.Connection = K9Connection
                                ' Usage activity rows linked to this record are exported last.
                                adoCmd4.CommandText = "Select * FROM usageacts WHERE USE_ID = ?; "
                                adoCmd4.Parameters.Clear()
                                adoCmd4.Parameters.AddWithValue("?", oldguid)
                                adoRdr = adoCmd4.ExecuteReader
                                If adoRdr.HasRows = True Then
                                    While (adoRdr.Read = True)
                                        With adoRdr
                                            ' The two integer variables used for the USEMain flags
                                            ' are reused for these two usageacts flag columns.
                                            ' Their earlier values were already bound and
                                            ' executed, so overwriting them here is harmless.
                                            usewarrantbyk9 = trueFalseConvert(adoRdr.Item("UseAct_TrackScentItemUsed"))
                                            usecallout = trueFalseConvert(adoRdr.Item("UseAct_ProperRelease"))
                                            dbCmd.Connection = OracleConnection1
                                            ' The last two placeholders take the converted flags;
                                            ' every other value is copied as text from the local
                                            ' row.
                                            dbCmd.CommandText = "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type, UseAct_Notes, UseAct_Wgt, UseAct_WgtUnit, " & _
                                                                "UseAct_WgtLbs, UseAct_Value, UseAct_JailLoc, UseAct_LocType, UseAct_FindType, " & _
                                                                "UseAct_PropertyNum, UseAct_Amount, UseAct_SearchEval, UseAct_IndicateEval, " & _
                                                                "UseAct_DifficultyEval, UseAct_TrackDistFt, UseAct_TrackScentItem, UseAct_TrackScentItemUsed, UseAct_ProperRelease)" & _
                                                                 "VALUES (:UseAct_ID, :USE_ID, :UseAct_Type," & _
                                                                 " :UseAct_Notes, :UseAct_Wgt," & _
                                                                 " :UseAct_WgtUnit, :UseAct_WgtLbs, :UseAct_Value, " & _
                                                                 ":UseAct_JailLoc, :UseAct_LocType, :UseAct_FindType, " & _
                                                                 ":UseAct_PropertyNum, :UseAct_Amount," & _
                                                                 " :UseAct_SearchEval, :UseAct_IndicateEval," & _
                                                                 " :UseAct_DifficultyEval, :UseAct_TrackDistFt, :UseAct_TrackScentItem, :UseAct_TrackScentItemUsed, :UseAct_ProperRelease) "
                                            ' The parameters are added in the same order as the
                                            ' column list: UseAct_ID, USE_ID, then the remaining
                                            ' columns.
                                            dbCmd.Parameters.Clear()
                                            dbCmd.Parameters.Add("UseAct_ID", "" & adoRdr.Item("UseAct_ID"))
                                            dbCmd.Parameters.Add("USE_ID", "" & adoRdr.Item("USE_ID"))
                                            dbCmd.Parameters.Add("UseAct_Type", "" & adoRdr.Item("UseAct_Type"))
                                            dbCmd.Parameters.Add("UseAct_Notes", "" & adoRdr.Item("UseAct_Notes"))
                                            dbCmd.Parameters.Add("UseAct_Wgt", "" & adoRdr.Item("UseAct_Wgt"))
                                            dbCmd.Parameters.Add("UseAct_WgtUnit", "" & adoRdr.Item("UseAct_WgtUnit"))
                                            dbCmd.Parameters.Add("UseAct_WgtLbs", "" & adoRdr.Item("UseAct_WgtLbs"))
                                            dbCmd.Parameters.Add("UseAct_Value", "" & adoRdr.Item("UseAct_Value"))
                                            dbCmd.Parameters.Add("UseAct_JailLoc", "" & adoRdr.Item("UseAct_JailLoc"))
                                            dbCmd.Parameters.Add("UseAct_LocType", "" & adoRdr.Item("UseAct_LocType"))
                                            dbCmd.Parameters.Add("UseAct_FindType", "" & adoRdr.Item("UseAct_FindType"))
                                            dbCmd.Parameters.Add("UseAct_PropertyNum", "" & adoRdr.Item("UseAct_PropertyNum"))
                                            dbCmd.Parameters.Add("UseAct_Amount", "" & adoRdr.Item("UseAct_Amount"))
                                            dbCmd.Parameters.Add("UseAct_SearchEval", "" & adoRdr.Item("UseAct_SearchEval"))
                                            dbCmd.Parameters.Add("UseAct_IndicateEval", "" & adoRdr.Item("UseAct_IndicateEval"))
                                            dbCmd.Parameters.Add("UseAct_DifficultyEval", "" & adoRdr.Item("UseAct_DifficultyEval"))
                                            dbCmd.Parameters.Add("UseAct_TrackDistFt", "" & adoRdr.Item("UseAct_TrackDistFt"))
                                            dbCmd.Parameters.Add("UseAct_TrackScentItem", "" & adoRdr.Item("UseAct_TrackScentItem"))
                                            ' The converted values are passed with CStr in the two
                                            ' flag positions instead of the raw column values.
                                            dbCmd.Parameters.Add("UseAct_TrackScentItemUsed", CStr(usewarrantbyk9))
                                            dbCmd.Parameters.Add("UseAct_ProperRelease", CStr(usecallout))

                                            dbCmd.ExecuteNonQuery()
                                        End With
                                    End While
                                End If
                                ' The last local reader for this row is closed before the
                                ' connection is shut.
                                adoRdr.Close()

                                ' Both connections are closed at the end of each exported row; the
                                ' next iteration opens them again as needed.
                                K9Connection.Close()
                                OracleConnection1.Close()

                        End Select

                        ' This close also covers exptype values other than "all", which never
                        ' reach the close inside the case. Calling Close on an already closed
                        ' connection does nothing.
                        OracleConnection1.Close()
                        ' Moving to the next record changes the grid's CurrentRow that the next
                        ' iteration reads. On the last record the click has no effect, and the
                        ' loop ends by its count.
                        Me.BindingNavigatorMoveNextItem.PerformClick()

                    Next

                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    ' The reported number is intRC, so it is 0 whenever exptype is not "all".
                    MessageBox.Show("(" + intRC.ToString + ") Records exported to " + AgyInfo(11), "Exportation Complete!")
                    ' The navigator is returned to the first record so the form shows the list
                    ' from the top after the export.
                    Me.BindingNavigatorMoveFirstItem.PerformClick()
                    intRC = 0
                    ' exptype is passed ByVal, so clearing it changes only this call's copy.
                    exptype = Nothing
                Else
                    'User Cancelled the export process
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)

                End If
                ' The cursor is restored on both the completed and the cancelled paths; an
                ' exception jumps past this line to the Catch.
                Cursor.Current = Cursors.Default
                '************ END - Checks to insure record id's are not duplicated *********************
            Else
                ' Reached when any of the three Oracle settings is an empty string; nothing is
                ' read or written.
                MessageBox.Show("You must first set the Oracle UserId, Password and datasource. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            End If ' end the check for the set variables
        Catch ex As Exception

            ' Any exception from any step stops the loop. Oracle rows already deleted or inserted
            ' for earlier statements stay, because no transaction wraps them.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, _
                                "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' Each command created at the top is disposed here, on the success, cancel,
            ' missing-settings and error paths alike.
            If Not (dbCmd2 Is Nothing) Then
                dbCmd2.Dispose()
            End If
            If Not (dbCmd1 Is Nothing) Then
                dbCmd1.Dispose()
            End If
            If Not (dbCmd Is Nothing) Then
                dbCmd.Dispose()
            End If
            If Not (adoCmd Is Nothing) Then
                adoCmd.Dispose()
            End If
            If Not (adoCmd4 Is Nothing) Then
                adoCmd4.Dispose()
            End If
            If Not (adoCmd5 Is Nothing) Then
                adoCmd5.Dispose()
            End If
            If Not (adoCmd6 Is Nothing) Then
                adoCmd6.Dispose()
            End If
            If Not (adoCmd8 Is Nothing) Then
                adoCmd8.Dispose()
            End If
            If Not (adoCmd7 Is Nothing) Then
                adoCmd7.Dispose()
            End If

            ' The Nothing check guards the paths where OracleConnection1 may never have been set.
            ' The connection is closed first if it is still open, for example after an exception
            ' mid-row, and then disposed.
            If Not (OracleConnection1 Is Nothing) Then
                If OracleConnection1.State = ConnectionState.Open Then
                    OracleConnection1.Close()
                End If
                OracleConnection1.Dispose()
            End If
            ' The local connection is handled the same way: closed if an exception left it open,
            ' then disposed.
            If Not (K9Connection Is Nothing) Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If

            ' The locals are reset at the end; assigning Nothing to the Integer intRC sets it to
            ' 0.
            usid = Nothing
            newguid = Nothing
            oldguid = Nothing
            intRC = Nothing
        End Try
    End Sub
End Class
