' Filters the Medical form's vettreatment records by K-9, record type, month or year, and copies
' the loaded records into a separate home database. Menu handlers show cboSelList and
' cboSecondList, fill them with choices, and store the chosen mode in the shared FilterType field.
' cboSecondList_TextChanged later reads FilterType to pick which table-adapter query runs, and the
' result is reported in K9Main.lblStatus. The type lists are read through the shared K9Connection,
' and every reader here calls ConnectToDB before using it. The export walks row by row through
' VettreatmentBindingSource, so whichever filter is loaded decides which records are exported.
Imports System.Data.OleDb
Partial Public Class Medical
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads this month's records at once for the K-9 passed from AgyInfo(5). It also refills
    ''' cboSelList with K-9 names for a later pick.
    ''' </summary>
    Private Sub K9ThisMonth()
        Try
            Me.cboSelList.Visible = True
            Me.cboSelList.Items.Clear()
            Me.cboSelList.Text = "Select a K-9"
            FilterType = "K9ThisMonth"
            fillK9List()

            ' Only the month and year numbers go to the query, so the day part of Now plays no
            ' part in which records match.
            myDate = Date.Now
            intMonthNum = DateAndTime.Month(myDate)
            intYearNum = DateAndTime.Year(myDate)

            VettreatmentTableAdapter.FillByk9MonthYear(WELDEFENDataSet.vettreatment, AgyInfo(5), intMonthNum, intYearNum)
            K9Main.lblStatus.Text = "Displaying all Medical records for " & AgyInfo(5) & " for this month."
            K9Main.lblStatus.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the K-9 by typed month mode. No query runs here; cboSecondList_TextChanged calls
    ''' K9SelectedMonth once the typed text parses as a date.
    ''' </summary>
    Private Sub subMedK9SelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedK9SelMonth.Click
        Try
            Me.cboSelList.Visible = True
            Me.cboSecondList.Visible = True
            ' Setting Text raises cboSecondList_TextChanged while FilterType still holds the
            ' previous mode. The hint text is not a date, so any month-based mode ignores it.
            Me.cboSecondList.Text = "Type 'Month/Year'"
            Me.cboSelList.Text = "Select a K-9"
            FilterType = "ByK9SelMonth"
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Runs from cboSecondList_TextChanged on each change to the second box. It pairs the K-9 name
    ''' shown in cboSelList with the month and year of the typed text.
    ''' </summary>
    Private Sub K9SelectedMonth()
        Try
            Dim FiltDate As Date = Nothing
            ' Text that does not parse as a date is skipped without a message, so the grid keeps
            ' its current records. Only Month and Year of the parsed value reach the query, so the
            ' day is ignored.
            If IsDate(Me.cboSecondList.Text) Then
                ' The string is converted to Date implicitly, which follows the current culture's
                ' date order.
                FiltDate = Me.cboSecondList.Text
                VettreatmentTableAdapter.FillByk9MonthYear(WELDEFENDataSet.vettreatment, cboSelList.Text, DateAndTime.Month(FiltDate), DateAndTime.Year(FiltDate))
                K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the month of " & cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            ' Errors here are reported in a message.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the K-9 by year mode. The second box gets year choices before the first box gets K-9
    ''' names.
    ''' </summary>
    Private Sub subMedK9SelYr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedK9SelYr.Click
        Try
            Me.cboSelList.Visible = True
            Me.cboSecondList.Visible = True
            Me.cboSecondList.Text = "Select a Year"
            Me.cboSelList.Text = "Select a K-9"
            FilterType = "ByK9SelYear"
            fillYearList()
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' In type-only mode the second box is hidden, because the type alone is the whole filter.
    ''' </summary>
    Private Sub subMedTypeAllRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedTypeAllRecords.Click
        Try
            Me.cboSecondList.Visible = False
            Me.cboSelList.Visible = True
            Me.cboSelList.Items.Clear()
            Me.cboSelList.Text = "Select a Type"
            FilterType = "ByType"
            fillMedTypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Fills cboSelList with each distinct non-null VetRecord_Type that already occurs in
    ''' vettreatment, in sorted order, so only types that have records are offered. ExecuteReader is
    ''' called without an Open here, so ConnectToDB must leave K9Connection open.
    ''' </summary>
    Private Sub fillMedTypes()
        Try
            Me.cboSelList.Items.Clear()
            Call ConnectToDB()
            Dim myAccessCommand As New OleDbCommand
            Dim myAccessReader As OleDbDataReader
            myAccessCommand.Connection = K9Connection
            myAccessCommand.CommandText = "Select DISTINCT VetRecord_Type FROM vettreatment WHERE (((VetRecord_Type) Is Not Null))ORDER BY VetRecord_Type; "
            myAccessReader = myAccessCommand.ExecuteReader
            While myAccessReader.Read
                ' Each item is the value the reader returns, not a converted string.
                cboSelList.Items.Add(myAccessReader.Item("VetRecord_Type"))
            End While
            myAccessReader.Close()
            K9Connection.Close()
            If Not myAccessCommand Is Nothing Then
                myAccessCommand.Dispose()
            End If
            If Not myAccessReader Is Nothing Then
                If Not myAccessReader.IsClosed Then myAccessReader.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            ' Runs on both paths, so K9Connection is closed and disposed however the read
            ' ends.
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                ' After disposal, K9Connection can't be reused until ConnectToDB runs again, as
                ' each reader in this file does first.
                K9Connection.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The list setup is handed to TypeThisMonth, which sets FilterType.
    ''' </summary>
    Private Sub subMedTypeThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedTypeThisMonth.Click
        Try
            Me.cboSelList.Visible = True
            Me.cboSecondList.Visible = False
            TypeThisMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Resets cboSelList to the type list under the TypeThisMonth mode. No records are loaded here.
    ''' </summary>
    Private Sub TypeThisMonth()
        Try
            Me.cboSelList.Items.Clear()
            Me.cboSelList.Text = "Select a Type"
            FilterType = "TypeThisMonth"
            fillMedTypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the type by typed month mode. TypeSelectedMonth runs from cboSecondList_TextChanged
    ''' once the text parses as a date.
    ''' </summary>
    Private Sub subMedTypeSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedTypeSelMonth.Click
        Try
            Me.cboSelList.Visible = True
            Me.cboSecondList.Visible = True
            Me.cboSecondList.Text = "Type 'Month/Year'"
            Me.cboSelList.Text = "Select a Type"
            FilterType = "ByTypeSelMonth"
            fillMedTypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Takes the same steps as K9SelectedMonth, but filters by the record type shown in cboSelList
    ''' through FillByTypeMonthYear.
    ''' </summary>
    Private Sub TypeSelectedMonth()
        Try
            Dim FiltDate As Date = Nothing
            If IsDate(Me.cboSecondList.Text) Then
                FiltDate = Me.cboSecondList.Text
                VettreatmentTableAdapter.FillByTypeMonthYear(WELDEFENDataSet.vettreatment, cboSelList.Text, DateAndTime.Month(FiltDate), DateAndTime.Year(FiltDate))
                K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the month of " & cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Accepts a year only when the text is numeric, greater than 1900 and not later than the
    ''' current year. For example, 1900 fails and the current year passes.
    ''' </summary>
    Private Sub TypeSelectedYear()
        Try
            ' VB's And does not short-circuit, so Val runs even on non-numeric text. Val then
            ' returns 0, which fails the range test instead of throwing.
            If IsNumeric(Me.cboSecondList.Text) And Val(Me.cboSecondList.Text) > 1900 And Val(Me.cboSecondList.Text) <= DateAndTime.Year(Now()) Then
                VettreatmentTableAdapter.FillByTypeYear(WELDEFENDataSet.vettreatment, cboSelList.Text, Me.cboSecondList.Text)
                K9Main.lblStatus.Text = "Displaying all Medical records for " & cboSelList.Text & " for the Year of " & cboSecondList.Text
                K9Main.lblStatus.ForeColor = Color.Blue
            Else
                ' On a rejected year the box is reset and focused so the user can choose again.
                ' Setting Text here raises TextChanged under the current FilterType.
                MessageBox.Show("Please select a valid year!", "CYDERIA 2006", MessageBoxButtons.OK)
                Me.cboSecondList.Text = "Select a year"
                Me.cboSecondList.Focus()
            End If
        Catch ex As Exception
            ' Exceptions here end the method without any message.
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the type by year mode. Both lists are refilled, the year list first.
    ''' </summary>
    Private Sub subMedTypeSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subMedTypeSelYear.Click
        Try
            Me.cboSelList.Visible = True
            Me.cboSecondList.Visible = True
            Me.cboSecondList.Text = "Select a Year"
            Me.cboSelList.Text = "Select a Type"
            FilterType = "ByTypeSelYear"
            fillYearList()
            fillMedTypes()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Fills the VetRecord_TypeComboBox edit field from the treatmenttypes table. fillMedTypes
    ''' instead reads the types actually used in vettreatment, so a type that is defined but never
    ''' used shows only here.
    ''' </summary>
    Private Sub fillTypesList()
        Try
            '** Fill the VetRecord_Type Combo
            Me.VetRecord_TypeComboBox.Items.Clear()
            Call ConnectToDB()
            Dim myAccessCommand As New OleDbCommand
            Dim myAccessReader As OleDbDataReader
            myAccessCommand.Connection = K9Connection
            myAccessCommand.CommandText = "Select DISTINCT TreatTypes_Type FROM treatmenttypes WHERE (((TreatTypes_Type) Is Not Null))ORDER BY TreatTypes_Type; "
            myAccessReader = myAccessCommand.ExecuteReader
            While myAccessReader.Read
                Me.VetRecord_TypeComboBox.Items.Add(myAccessReader.Item("TreatTypes_Type"))
            End While
            myAccessReader.Close()
            K9Connection.Close()
            If Not myAccessCommand Is Nothing Then
                myAccessCommand.Dispose()
            End If
            If Not myAccessReader Is Nothing Then
                If Not myAccessReader.IsClosed Then myAccessReader.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
                K9Connection.Dispose()
            End If
        End Try
    End Sub



    '***** Medical Calendar
    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged
        Try
            ' SelectionRange.Start is the first day of a multi-day selection, and that day is what
            ' DateRem keeps.
            DateRem = MonthCalendar1.SelectionRange.Start
            ' The mask is cleared first so the date text shows in full instead of being forced
            ' into the 00/00/00 pattern. MaskedTextBox1_Enter puts the mask back when the box
            ' gains focus.
            Me.MaskedTextBox1.Mask = ""
            Me.MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub MaskedTextBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Enter
        Try
            ' Gives two digits to each of three date parts. Because it is applied on entry, typing
            ' is constrained while text set from the calendar is not.
            Me.MaskedTextBox1.Mask = "00/00/00"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub
    Private Sub MaskedTextBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.Enter
        Try
            ' Gives two-digit hour and minute parts, applied when the box gains focus.
            Me.MaskedTextBox2.Mask = "00:00"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Try
            ' Repeats the DateChanged steps, so an explicit selection also updates DateRem and the
            ' box.
            DateRem = MonthCalendar1.SelectionRange.Start
            Me.MaskedTextBox1.Mask = ""
            Me.MaskedTextBox1.Text = Format(CStr(DateRem), "Short date")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    '***** Export Medical Records
    Private Sub ExportNewRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToolStripMenuItem.Click
        Try

            ' exportBackup is called before any record is moved. If it throws, the Catch below
            ' skips the export.
            Call exportBackup()
            ' exportMessage becomes the caption of exportMedRecs' confirmation box, so it must be
            ' set before that call.
            exportMessage = "** Export New Usage Records **"
            exportMedRecs("new")

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Try
            Call exportBackup()
            exportMessage = "** Export and Overwrite Usage Records **"
            ' With 'all', any target copy of each loaded record is replaced. With 'new', only
            ' records missing from the target are added.
            exportMedRecs("all")


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Copies each record loaded in VettreatmentBindingSource into the vettreatment table of the
    ''' database file named in AgyInfo(11). Rows whose ID is shorter than 20 characters first get a
    ''' GUID ID in both the stored table and the DataSet. exptype 'all' deletes any target copy and
    ''' reinserts it; 'new' inserts only IDs absent from the target.
    ''' </summary>
    Private Sub exportMedRecs(ByVal exptype As String)
        Dim myAccessCommand As New OleDbCommand
        Dim myAccessCommand2 As New OleDbCommand
        Dim myAccessCommand3 As New OleDbCommand
        Dim myAccessReader As OleDbDataReader
        Dim msg As DialogResult
        ' This connection to the target file is used only to look up and delete target rows. The
        ' inserts go through K9Connection instead.
        Dim myExportDB As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AgyInfo(11) & ";Jet OLEDB:Database Password=EXPORT_DB_PASSWORD;"
        Dim myExportConn As New OleDbConnection(myExportDB)
        Dim ConnectionString As String = "MS Access;Database=" & AgyInfo(11) & ";pwd=EXPORT_DB_PASSWORD"
        Dim ctr As Integer = 0
        Dim SourceID As String
        Dim NewID As String
        Dim SaveID As String
        Dim Guidx As System.Guid

        '*** Again,a fairly complex export process.
        '*** Please see the other "exportsomeRecs" subs for comments on the export process.
        Try
            ' An empty path stops the export before any row is touched.
            If AgyInfo(11) <> "" Then
                ' Count reflects only the rows the current filter loaded, so the filter the user
                ' chose decides which records are exported.
                msg = MessageBox.Show("You have chosen to export (" & VettreatmentBindingSource.Count & ") records to " & AgyInfo(11) & ". This process may take a couple of minutes. Do you want to proceed?", exportMessage, MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                If msg = DialogResult.OK Then
                    Cursor.Current = Cursors.WaitCursor
                    K9Main.lblStatus.Text = "Checking and adjusting record ID's where necessary."
                    ' DoEvents lets the status label repaint while this long loop runs on the UI
                    ' thread.
                    Application.DoEvents()
                    Dim i As Integer = 0
                    ' The loop never indexes rows directly. It starts at the first row, reads the
                    ' grid's current row, and moves on by clicking the navigator's MoveNext button
                    ' at the end of each pass, so the grid must stay bound to this binding source.
                    VettreatmentBindingSource.MoveFirst()
                    For i = 0 To VettreatmentBindingSource.Count - 1
                        SourceID = CStr(VettreatmentDataGridView.CurrentRow.Cells("VetID").Value)
                        SaveID = SourceID
                        '*** First check to see if the source ID's are less than 20 characters.
                        '*** If so, then they were imported from 5.0 and will create a non-unique record when brought into
                        '*** the HomeDB. Plus we want them to cross-update with previously exported records.
                        If Len(SourceID) < 20 Then
                            '*** Update the table with a new unique ID.
                            K9Main.lblStatus.Text = "Adjusting record ID for Item #" & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                            Application.DoEvents()
                            ' A GUID string is 36 characters, so a re-keyed row passes the length
                            ' test next time. For example, an ID like 12345 (5 characters) is
                            ' replaced, while a 36-character ID is kept.
                            Call ConnectToDB()
                            myAccessCommand.Connection = K9Connection
                            Guidx = System.Guid.NewGuid
                            NewID = Guidx.ToString
                            SaveID = NewID
                            myAccessCommand.CommandText = "UPDATE Vettreatment SET VetRecord_ID = ? WHERE VetRecord_ID = ?; "
                            myAccessCommand.Parameters.Clear()
                            ' OleDb parameters are matched by position, so NewID must be added
                            ' before SourceID to fill the SET placeholder and then the WHERE
                            ' placeholder.
                            myAccessCommand.Parameters.AddWithValue("?", NewID)
                            myAccessCommand.Parameters.AddWithValue("?", SourceID)
                            ' The loaded DataSet row is given the new ID as well, so later
                            ' passes and saves use it.
                            myAccessCommand.ExecuteNonQuery()
                            K9Connection.Close()
                            Dim IDRow As DataRow = CType(VettreatmentBindingSource.Current, DataRowView).Row
                            Dim IDRowState As DataRowState = IDRow.RowState
                            IDRow("VetRecord_ID") = NewID
                            ' AcceptChanges keeps the ID change from being saved a second time,
                            ' since the stored table already holds it. A row in the Added state
                            ' keeps that state. A row that already had unsaved edits is set
                            ' Modified again, so those edits are still saved.
                            If IDRowState <> DataRowState.Added Then IDRow.AcceptChanges()
                            If IDRowState = DataRowState.Modified Then IDRow.SetModified()
                        End If
                        ' The lookup uses SaveID, which is the new GUID when this row was just
                        ' re-keyed.
                        myExportConn.Open()
                        myAccessCommand.Connection = myExportConn
                        myAccessCommand.CommandText = "Select * FROM Vettreatment WHERE VetRecord_ID = ?; "
                        myAccessCommand.Parameters.Clear()
                        myAccessCommand.Parameters.AddWithValue("?", SaveID)
                        myAccessReader = myAccessCommand.ExecuteReader
                        ' Example: with 10 loaded rows, 3 of them already in the target, 'all'
                        ' deletes those 3 and inserts all 10, so ctr reaches 10. 'new' inserts the
                        ' other 7, so ctr reaches 7.
                        Select Case exptype
                            Case "all"
                                '*** If they are choosing to overwrite, then test to see if the record exists on the other end.
                                '*** If it does, then delete the old record so new changes will be populated in the database.
                                '*** Note that if no records exist, then this code is not executed
                                If myAccessReader.HasRows = True Then
                                    K9Main.lblStatus.Text = "Deleting the old Record in the Home DB for Item # " & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    myAccessCommand2.Connection = myExportConn
                                    ' Only the target copy is deleted. The local row stays and is
                                    ' copied back in by the insert below.
                                    myAccessCommand2.CommandText = "DELETE Vettreatment.* FROM Vettreatment WHERE VetRecord_ID = ?; "
                                    myAccessCommand2.Parameters.Clear()
                                    myAccessCommand2.Parameters.AddWithValue("?", SaveID)
                                    myAccessCommand2.ExecuteNonQuery()
                                End If
                                myAccessReader.Close()
                                myExportConn.Close()
                                '*** export the records
                                K9Main.lblStatus.Text = "Exporting Item # " & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                                Application.DoEvents()
                                Call ConnectToDB()
                                myAccessCommand2.Connection = K9Connection
                                ' The bracketed DATABASE prefix names a table in another file, so
                                ' one statement copies the stored local row into the target.
                                ' SELECT * without a column list needs both tables to have the
                                ' same columns in the same order. The values come from the stored
                                ' table, not from unsaved edits in the DataSet.
                                myAccessCommand2.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=EXPORT_DB_PASSWORD].vettreatment Select * FROM Vettreatment WHERE VetRecord_ID = ?; "
                                myAccessCommand2.Parameters.Clear()
                                myAccessCommand2.Parameters.AddWithValue("?", SaveID)
                                myAccessCommand2.ExecuteNonQuery()
                                ctr = ctr + 1
                                K9Connection.Close()
                            ' In 'new' mode a record already in the target is left as it is there,
                            ' even if the local copy has changed since it was exported.
                            Case "new"
                                '*** Check to see if the record is already on the other end, if not, export it
                                If myAccessReader.HasRows = False Then
                                    K9Main.lblStatus.Text = "Exporting Item# " & VettreatmentBindingNavigator.BindingSource.Position.ToString & "."
                                    Application.DoEvents()
                                    Call ConnectToDB()
                                    myAccessCommand2.Connection = K9Connection
                                    myAccessCommand2.CommandText = "INSERT INTO [;DATABASE=" & AgyInfo(11) & ";PWD=EXPORT_DB_PASSWORD].vettreatment Select * FROM vettreatment WHERE VetRecord_ID = ?; "
                                    myAccessCommand2.Parameters.Clear()
                                    myAccessCommand2.Parameters.AddWithValue("?", SaveID)
                                    myAccessCommand2.ExecuteNonQuery()
                                    ctr = ctr + 1
                                    K9Connection.Close()
                                End If
                                ' The reader and export connection are closed on both branches,
                                ' because the next pass opens myExportConn again.
                                myAccessReader.Close()
                                myExportConn.Close()
                        End Select
                        ' Clicking moves the binding source, which moves the grid row read at the
                        ' top of the next pass. On the last row there is nowhere further to move.
                        BindingNavigatorMoveNextItem.PerformClick()
                    Next
                    K9Main.lblStatus.Text = "Export complete!"
                    Application.DoEvents()
                    MessageBox.Show("(" & ctr & ") Records exported to " & AgyInfo(11), "Exportation Complete!")
                    ' Returns the grid to its first row once the walk ends.
                    BindingNavigatorMoveFirstItem.PerformClick()
                    ctr = 0
                    exptype = Nothing
                Else
                    MessageBox.Show("Export action cancelled!", "*** CYDERIA 2006 ***", MessageBoxButtons.OK)
                End If
                Cursor.Current = Cursors.Default
            Else
                MessageBox.Show("You must first set the path to the Home' database where your data will be exported to. This can be set in 'Tools/Settings/Agency Information", "***Export Path Not Set", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            ' These steps run on every exit path. The commands and the export connection are
            ' disposed, K9Connection is only closed, and the locals are reset.
            If Not myAccessCommand Is Nothing Then
                myAccessCommand.Dispose()
            End If
            If Not myAccessCommand2 Is Nothing Then
                myAccessCommand2.Dispose()
            End If
            If Not myAccessCommand3 Is Nothing Then
                myAccessCommand3.Dispose()
            End If
            If Not myExportConn Is Nothing Then
                If myExportConn.State = ConnectionState.Open Then
                    myExportConn.Close()
                End If
                myExportConn.Dispose()
            End If
            If Not K9Connection Is Nothing Then
                If K9Connection.State = ConnectionState.Open Then
                    K9Connection.Close()
                End If
            End If
            myExportDB = Nothing
            ConnectionString = Nothing
            SourceID = Nothing
            NewID = Nothing
            SaveID = Nothing
            ctr = 0
        End Try
    End Sub

    '*** This sub initiates the selected reports based on what scenario the user
    '*** chooses
    Private Sub cboSecondList_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.TextChanged
        Try
            ' Every change to cboSecondList's text lands here, whether typed or set by code.
            ' FilterType, set by the menu handlers, picks the query, and a FilterType with no case
            ' here does nothing.
            Select Case FilterType

                Case "ByHandlerSelMonth"
                    HandlerSelectedMonth()
                    Exit Sub
                Case "ByTypeSelMonth"
                    TypeSelectedMonth()
                    Exit Sub

                Case "ByK9SelMonth"
                    K9SelectedMonth()
                    Exit Sub


                Case "BySelMonth"
                    ' BySelMonth has no K-9 or type part, so only the month and year of the typed
                    ' date filter the records.
                    Dim FiltDate As Date = Nothing
                    If IsDate(Me.cboSecondList.Text) Then
                        FiltDate = Me.cboSecondList.Text
                        VettreatmentTableAdapter.FillByMonthYear(WELDEFENDataSet.vettreatment, DateAndTime.Month(FiltDate), DateAndTime.Year(FiltDate))
                        K9Main.lblStatus.Text = "Displaying all Medical records for the month of " & cboSecondList.Text
                        K9Main.lblStatus.ForeColor = Color.Blue
                    End If

            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub


End Class
