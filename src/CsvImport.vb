''' <summary>
''' Imports suspension records from a comma-separated text file into the NameBase database and shows
''' them in a grid. The browse button only puts the chosen file path into txtPath, and the import
''' button reads that path. The import reads the whole file, splits each data line with
''' SplitCsvLine, and cleans the quoted fields. It then checks tblMain for an existing person with
''' the same last, first and middle name. Only new people get a tblMain row, an Address row and a
''' tblVarNums driver's license row, all linked by the same new Main_ID.
''' </summary>
Public Class CsvImport

    ''' <summary>
    ''' Fills txtPath only when the user confirms the dialog, so cancelling keeps any earlier path;
    ''' any error is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub btnSetk9path_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetk9path.Click
        Try
            Me.OpenFileDialog1.Title = "Select an appropriate IA DOT Suspensions text file"
            Me.OpenFileDialog1.DefaultExt = "txt"
            Me.OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
            Me.OpenFileDialog1.InitialDirectory = "D:/Invalids/"
            Me.OpenFileDialog1.FileName = "1.txt"

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtPath.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", _
MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        K9Main.lblStatus.Text = "Preparing to import IA DOT Suspension information."
        Dim valuesArray() As String
        Dim datareader As OleDb.OleDbDataReader = Nothing
        Dim valuesArray1() As String

        Dim objectcommand As New OleDb.OleDbCommand
        Dim objectcommand2 As New OleDb.OleDbCommand
        Dim objectcommand3 As New OleDb.OleDbCommand
        Dim objectcommand4 As New OleDb.OleDbCommand

        Dim aID As String
        Dim cID As String
        Dim dID As String

        Dim leng As Integer
        Dim CSVString As String
        Dim Keyword As Date

        Label3.ForeColor = Color.Red
        Label3.Visible = True
        Label3.Text = "Importing Records. Please Wait!"
        ' Lets the form repaint the red notice before the long synchronous import blocks the UI
        ' thread.
        Application.DoEvents()
        Dim namesDatatable As New DataTable("Names")

        Dim intid As Integer = 0
        ' The 17 columns match the 17 fields each data line must have (indexes 0 to 16). The grid
        ' shows these values as read, quotes included.
        namesDatatable.Columns.Add("Last", Type.GetType("System.String"))
        namesDatatable.Columns.Add("First", Type.GetType("System.String"))
        namesDatatable.Columns.Add("Middle", Type.GetType("System.String"))
        namesDatatable.Columns.Add("Surname", Type.GetType("System.String"))
        namesDatatable.Columns.Add("DOB", Type.GetType("System.String"))
        namesDatatable.Columns.Add("RACE", Type.GetType("System.String"))
        namesDatatable.Columns.Add("SEX", Type.GetType("System.String"))
        namesDatatable.Columns.Add("HGT", Type.GetType("System.String"))
        namesDatatable.Columns.Add("WGT", Type.GetType("System.String"))
        namesDatatable.Columns.Add("ADDRESS", Type.GetType("System.String"))
        namesDatatable.Columns.Add("CITY", Type.GetType("System.String"))
        namesDatatable.Columns.Add("ZIP", Type.GetType("System.String"))
        namesDatatable.Columns.Add("COUNTY", Type.GetType("System.String"))
        namesDatatable.Columns.Add("DLNO", Type.GetType("System.String"))
        namesDatatable.Columns.Add("REASON", Type.GetType("System.String"))
        namesDatatable.Columns.Add("SUSP", Type.GetType("System.String"))
        namesDatatable.Columns.Add("AFILE", Type.GetType("System.String"))
        Try

            ' An empty path skips the whole import, and the red "Please Wait" notice stays
            ' visible.
            If txtPath.Text <> "" Then


                Cursor.Current = Cursors.WaitCursor
                K9Main.lblStatus.Text = "Importing IA DOT Suspension information."
                Application.DoEvents()

                ' The whole file is loaded into memory at once before any database work begins.
                valuesArray1 = System.IO.File.ReadAllLines(txtPath.Text)

                K9Main.lblStatus.Text = "Data Imported. Connecting to default NameBase DB."
                Application.DoEvents()

                ConnectToNB()


                ' All four commands share the one NameBaseConnection, so each pass runs its lookup
                ' and inserts on the same connection.
                objectcommand.Connection = NameBaseConnection
                objectcommand2.Connection = NameBaseConnection
                objectcommand3.Connection = NameBaseConnection
                objectcommand4.Connection = NameBaseConnection
                Dim i As Integer
                For i = 3 To (valuesArray1.GetUpperBound(0)) - 1
                    CSVString = valuesArray1(i)
                    ' Commas inside a quoted field are kept in that field, so later fields stay
                    ' in place.
                    valuesArray = SplitCsvLine(CSVString)
                    ' A line with fewer than 17 fields throws here, and the Catch then ends the
                    ' whole import. Rows are added before the cleanup below, so the grid keeps the
                    ' original quoted text.
                    namesDatatable.Rows.Add(valuesArray(0), valuesArray(1), valuesArray(2), valuesArray(3), valuesArray(4), valuesArray(5), valuesArray(6), valuesArray(7), valuesArray(8), valuesArray(9), valuesArray(10), valuesArray(11), valuesArray(12), valuesArray(13), valuesArray(14), valuesArray(15), valuesArray(16))
                    ' The date is expected as a quoted YYYYMMDD. For example, "19851203" gives
                    ' 12/03/1985 and is parsed the same under any culture. The three placeholder
                    ' values become 1/1/1900 instead.
                    If Replace(valuesArray(4), Chr(34), "") <> "00000000" And Replace(valuesArray(4), Chr(34), "") <> "19000000" And Replace(valuesArray(4), Chr(34), "") <> "0" Then
                        Keyword = DateTime.ParseExact(Mid(valuesArray(4), 2, 8), "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                    Else
                        Keyword = CDate(#1/1/1900#)
                    End If


                    ' SplitCsvLine keeps quote characters inside fields, so each field is unquoted
                    ' before use. Empty middle names and surnames become a single space, and empty
                    ' race and sex become "U" and "N/A".
                    valuesArray(2) = Replace(valuesArray(2), Chr(34), "")
                    If valuesArray(2) = "" Then
                        valuesArray(2) = " "
                    End If
                    valuesArray(3) = Replace(valuesArray(3), Chr(34), "")
                    If valuesArray(3) = "" Then
                        valuesArray(3) = " "
                    End If
                    valuesArray(5) = Replace(valuesArray(5), Chr(34), "")
                    If valuesArray(5) = "" Or valuesArray(5) = " " Then
                        valuesArray(5) = "U"
                    End If
                    valuesArray(6) = Replace(valuesArray(6), Chr(34), "")
                    If valuesArray(6) = "" Or valuesArray(6) = " " Then
                        valuesArray(6) = "N/A"
                    End If
                    valuesArray(9) = Replace(valuesArray(9), Chr(34), "")
                    If valuesArray(9) = "" Or IsDBNull(valuesArray(9)) Then
                        valuesArray(9) = "N/A"
                    End If
                    If valuesArray(10) = "" Or IsDBNull(valuesArray(10)) Then
                        valuesArray(10) = " "
                    End If
                    valuesArray(11) = Replace(valuesArray(11), Chr(34), "")
                    If valuesArray(11) = "" Or IsDBNull(valuesArray(11)) Then
                        valuesArray(11) = " "
                    End If
                    If Not IsDBNull(valuesArray(10)) Then
                        valuesArray(10) = Replace(valuesArray(10), Chr(34), "")
                        leng = Len(valuesArray(10))
                    End If
                    ' Apostrophes are removed from the license number and the last name. The
                    ' unquoted last name is also what the lookup and tblMain insert use, so both
                    ' see the same value.
                    valuesArray(13) = Replace(valuesArray(13), Chr(39), "")
                    valuesArray(0) = Replace(valuesArray(0), "'", "")
                    ' A person counts as already present only when last, first and middle names
                    ' all match. The middle name has already been turned from "" into " ",
                    ' matching what an earlier import stored. A name that appears twice in one
                    ' file is inserted only the first time.
                    objectcommand.CommandText = "Select * FROM tblMain WHERE Main_LastName = ? AND Main_FirstName = ? AND Main_MiddleName = ?; "
                    objectcommand.Parameters.Clear()
                    objectcommand.Parameters.AddWithValue("?", Replace(valuesArray(0), Chr(34), ""))
                    objectcommand.Parameters.AddWithValue("?", Replace(valuesArray(1), Chr(34), ""))
                    objectcommand.Parameters.AddWithValue("?", Replace(valuesArray(2), Chr(34), ""))

                    datareader = objectcommand.ExecuteReader

                    ' Existing people are skipped entirely. Their address and license number are
                    ' not added or updated.
                    If datareader.HasRows = False Then ' the person is not yet in the database
                        ' aID becomes Main_ID in all three inserts, tying the Address and
                        ' tblVarNums rows to the new tblMain row. cID and dID are the keys of
                        ' those two child rows.
                        aID = System.Guid.NewGuid.ToString
                        cID = System.Guid.NewGuid.ToString
                        dID = System.Guid.NewGuid.ToString

                        ' intid counts only newly inserted people, not lines read, and this is the
                        ' number reported when the import finishes.
                        intid = intid + 1
                        frmK9Main.lblStatus.Text = "Importing record # " & intid & " from " & txtPath.Text
                        Application.DoEvents()
                        objectcommand2.CommandText = "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_DOB, Main_Hgt, Main_Wgt, Main_Surname, Main_SSN, Main_Gender, Main_Race) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?); "
                        objectcommand2.Parameters.Clear()
                        objectcommand2.Parameters.AddWithValue("?", aID)
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(0), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(1), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", valuesArray(2))
                        ' The date is stored as text produced by CStr, which formats it with the
                        ' current culture's short date pattern. For example, 1/1/1900 is used for
                        ' a placeholder date.
                        objectcommand2.Parameters.AddWithValue("?", CStr(Keyword))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(7), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(8), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", valuesArray(3))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(13), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(5), Chr(34), ""))
                        objectcommand2.Parameters.AddWithValue("?", Replace(valuesArray(6), Chr(34), ""))
                        objectcommand2.ExecuteNonQuery()

                        objectcommand3.CommandText = "INSERT INTO Address (Address_ID, Main_ID, Address_Address1, Address_City, Address_Zip) VALUES (?, ?, ?, ?, ?); "
                        objectcommand3.Parameters.Clear()
                        objectcommand3.Parameters.AddWithValue("?", cID)
                        objectcommand3.Parameters.AddWithValue("?", aID)
                        objectcommand3.Parameters.AddWithValue("?", Replace(valuesArray(9), Chr(34), ""))
                        objectcommand3.Parameters.AddWithValue("?", Replace(valuesArray(10), Chr(34), ""))
                        objectcommand3.Parameters.AddWithValue("?", Replace(valuesArray(11), Chr(34), ""))
                        objectcommand3.ExecuteNonQuery()

                        ' Every license number inserted here gets the fixed type 'Drivers License'
                        ' written directly in the SQL.
                        objectcommand4.CommandText = "INSERT INTO tblVarNums (VarNums_ID, Main_ID, VarNums_Number, VarNums_Type) VALUES (?, ?, ?, 'Drivers License'); "
                        objectcommand4.Parameters.Clear()
                        objectcommand4.Parameters.AddWithValue("?", dID)
                        objectcommand4.Parameters.AddWithValue("?", aID)
                        objectcommand4.Parameters.AddWithValue("?", Replace(valuesArray(13), Chr(34), ""))
                        objectcommand4.ExecuteNonQuery()
                    End If
                    ' The reader is closed on every pass, whether or not the person was found,
                    ' before the next lookup runs on the same connection.
                    datareader.Close()

                Next
                ' The grid is bound only after all lines succeed, and it lists every processed
                ' line, including people who were skipped as already present.
                DataGridView1.DataSource = namesDatatable
                NameBaseConnection.Close()
                frmK9Main.lblStatus.Text = "Import Process Complete. (" & intid & ") records imported."
                Label3.ForeColor = Color.Green
                Label3.Text = "Import Process Complete."
                Application.DoEvents()
            End If
        Catch ex As Exception
            ' No transaction wraps the inserts, so people inserted before the failing line stay in
            ' the database. Only the reader and the connection are released here.
            If datareader IsNot Nothing AndAlso Not datareader.IsClosed Then datareader.Close()
            If NameBaseConnection IsNot Nothing Then NameBaseConnection.Close()
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Splits one line on commas outside double quotes. Quote characters are kept in the field
    ''' text, so callers must strip them. For example, "Smith, Jr",A yields "Smith, Jr" (with its
    ''' quotes) and A.
    ''' </summary>
    Private Function SplitCsvLine(ByVal line As String) As String()
        Dim fields As New System.Collections.Generic.List(Of String)
        Dim current As New System.Text.StringBuilder
        Dim inQuotes As Boolean = False
        For Each ch As Char In line
            If ch = Chr(34) Then
                ' Each quote flips the state, so a doubled quote "" flips twice and both
                ' characters are kept in the field.
                inQuotes = Not inQuotes
                current.Append(ch)
            ElseIf ch = ","c AndAlso Not inQuotes Then
                fields.Add(current.ToString)
                ' Clearing the builder by setting Length to zero reuses it for the next field.
                current.Length = 0
            Else
                current.Append(ch)
            End If
        Next
        ' The text after the last comma is always added. An empty line therefore gives one empty
        ' field, and a trailing comma gives an empty last field.
        fields.Add(current.ToString)
        Return fields.ToArray
    End Function
End Class
