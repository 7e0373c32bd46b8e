''' <summary>
''' Form for the K-9 certification records and the certification types of each. While open it is
''' reachable through the global frmCerts, which LookUp writes its K-9 and handler picks into.
''' </summary>
Public Class CertForm
    ''' <summary>
    ''' Zero allows a save and lets Close proceed. Any other value blocks both.
    ''' </summary>
    Dim errLevel As Integer = 0

    Private Sub CertsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CertsBindingNavigatorSaveItem.Click
        Try
            ' Allowed when the current user is the record's handler, when the handler is still
            ' blank on a new row, or when AgyInfo(4) is "3".
            If AgyInfo(3) = Cert_HandlerTextBox.Text Or Cert_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                errLevel = 0
                If CertsBindingSource.Count >= 1 Then
                    ValidateCert()
                End If
                ' Also runs with no rows left, so deleting the last record is saved.
                If errLevel = 0 Then
                    UpdateDB()
                End If
            Else
                K9Main.lblStatus.Text = "Save action cancelled. User not authorized."
                K9Main.lblStatus.ForeColor = Color.Blue
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CertForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clears the global so LookUp does not write into a closed form.
            frmCerts = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CertForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmCerts = Me
            hideInfoBar()
            ' The connection strings must be set before any Fill. fillMe runs in Shown.
            Me.CertsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.CerttypesTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(CertsBindingSource)
            AddHandler Me.WELDEFENDataSet.certtypes.TableNewRow, AddressOf certtypes_TableNewRow
            keepGridNewRow(CerttypesDataGridView)
            deleteRowsOnKey(CerttypesDataGridView)
            For Each box As TextBox In New TextBox() {Cert_DateTextBox, Cert_ExpTextBox}
                AddHandler box.DataBindings("Text").Parse, AddressOf emptyDateOrNumber_Parse
            Next
            K9Main.lblStatus.Text = "K-9 Certification records"
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CertForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Loading comes first so the empty check below sees the real row count.
            fillMe()
            AgyInfo(18) = "CertForm"
            frmK9Main.lstInfoBar.SelectedIndex = 9
            frmK9Main.lblInfbarForm.Text = "K-9 Certifications"
            If CertsBindingSource.Count = 0 Then
                Dim response As String
                response = MessageBox.Show("There are currently no Certification records showing. Would you like to create a new Certification record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If response = vbYes Then
                    btnAddCert.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fillMe()
        Try
            ' The types are loaded first, while the type grid is let go (see showCertTypes); the
            ' certification shown then binds it again, or, with none, the types of none.
            CerttypesDataGridView.DataSource = Nothing
            Me.CerttypesTableAdapter.Fill(Me.WELDEFENDataSet.certtypes)
            Me.CertsTableAdapter.Fill(Me.WELDEFENDataSet.certs)
            If CertsBindingSource.Count = 0 Then showCertTypes("")
            InitializeDataGridView(CertsDataGridView)
            ' Records are removed only through Delete, which checks the user first.
            CertsDataGridView.AllowUserToDeleteRows = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddCert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCert.Click
        Try
            ' When AgyInfo(7) is "NO", no more rows can be added once five are showing.
            If CertsBindingSource.Count >= 5 And AgyInfo(7) = "NO" Then
                MessageBox.Show("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", "**DEMO LIMIT REACHED**", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The new row must come first and be current so the text boxes below are bound to it.
            addCurrentRow(CertsBindingSource)
            Cert_IDTextBox.Text = System.Guid.NewGuid.ToString
            showCertTypes(Cert_IDTextBox.Text)
            Cert_DateTextBox.Text = Format(Now, "Short Date")
            Cert_HandlerTextBox.Text = AgyInfo(3)
            Cert_K9nameTextBox.Text = AgyInfo(5)
            Cert_ForTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If CertsBindingSource.Count = 0 Then Exit Sub
            If AgyInfo(3) = Cert_HandlerTextBox.Text Or Cert_HandlerTextBox.Text = "" Or AgyInfo(4) = "3" Then
                Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If result = DialogResult.Yes Then
                    ' The record's certification types (the rows the type grid shows) go with it.
                    ' Both deletions reach the database on the next save. The type grid is told
                    ' only at the end, since Mono's grid adds a row whenever it lands on its new
                    ' row meanwhile.
                    CerttypesBindingSource.RaiseListChangedEvents = False
                    Do While CerttypesBindingSource.Count > 0
                        CerttypesBindingSource.RemoveAt(0)
                    Loop
                    CertsBindingSource.RemoveCurrent()
                    CerttypesBindingSource.RaiseListChangedEvents = True
                    CerttypesBindingSource.ResetBindings(False)
                    ' Mono raises no PositionChanged for the record that takes the deleted one's place.
                    CertsBindingSource_PositionChanged(sender, e)
                    errLevel = 0
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            checkForBlank()
            CertsBindingNavigatorSaveItem.PerformClick()
            ' A failed validation leaves the form open with its edits.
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
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateDB()
        ' Validate and EndEdit push the edit still in the boxes into the tables, endGridRows the
        ' one in the type grid (a new type row left empty is dropped, not saved).
        Me.Validate()
        ' Takes over what code and LookUp wrote into the bound boxes.
        writeBoundValues(Me.CertsBindingSource)
        Me.CertsBindingSource.EndEdit()
        endGridRows(Me.CerttypesDataGridView)
        Me.CerttypesBindingSource.EndEdit()
        Try
            Me.CertsTableAdapter.Update(Me.WELDEFENDataSet.certs)
            Me.CerttypesTableAdapter.Update(Me.WELDEFENDataSet.certtypes)
            K9Main.lblStatus.Text = "Certification records saved."
        Catch concEx As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Me.CerttypesDataGridView.AllowUserToAddRows = True
    End Sub

    Private Sub ValidateCert()
        Try
            ' Reset on every run, so one clean pass clears an earlier failure.
            errLevel = 0
            If Cert_K9nameTextBox.Text = "" Then
                ErrorProvider1.SetError(Cert_K9nameTextBox, "The K-9 field cannot be blank!")
                errLevel = 1
            Else
                ErrorProvider1.SetError(Cert_K9nameTextBox, "")
            End If
            If Not IsDate(Cert_DateTextBox.Text) Then
                ErrorProvider1.SetError(Cert_DateTextBox, "Certification Date must be a date!")
                Cert_DateTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(Cert_DateTextBox, "")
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

    Private Sub checkForBlank()
        'this function deletes an unused blank record before the exit save.
        Try
            If CertsBindingSource.Count >= 1 Then
                If Cert_IDTextBox.Text <> "" And Cert_ForTextBox.Text = "" And Cert_OrgTextBox.Text = "" Then
                    Dim result As DialogResult
                    result = MessageBox.Show("The system indicates that some key fields are blank. Do you want to delete this record?", "**EMPTY RECORD DELETION**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                    If result = DialogResult.Yes Then
                        CertsBindingSource.RemoveCurrent()
                        errLevel = 0
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CertsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CertsBindingSource.PositionChanged
        Try
            ' Keeps error icons from one record from showing on another.
            ErrorProvider1.Clear()
            Dim pos As Integer = CertsBindingSource.Position
            If pos >= 0 And pos < CertsBindingSource.Count Then
                showCertTypes(CType(CertsBindingSource.List(pos), DataRowView)("Cert_ID").ToString)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The type grid shows only the types of the certification shown (certtypes.Cert_ID). Mono's
    ''' grid, told of its new list while bound, lands on its new row and adds a type there, with the
    ''' previous certification's ID, which the filter drops, and so on without end: the grid is let
    ''' go while the filter changes. Mono raises PositionChanged for any edit of the current
    ''' record as well; the same filter is left alone.
    ''' </summary>
    Private Sub showCertTypes(ByVal certId As String)
        Dim filter As String = "Cert_ID = '" & Replace(certId, "'", "''") & "'"
        If CerttypesBindingSource.Filter = filter Then Exit Sub
        CerttypesDataGridView.DataSource = Nothing
        CerttypesBindingSource.Filter = filter
        CerttypesDataGridView.DataSource = CerttypesBindingSource
    End Sub

    Private Sub CertsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles CertsBindingSource.DataError
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub certtypes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        Try
            ' A new type (the grid's new row) gets its own id and belongs to the certification
            ' shown. Rows read by Fill get their stored values after this.
            e.Row("CertType_ID") = System.Guid.NewGuid().ToString()
            e.Row("Cert_ID") = Cert_IDTextBox.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CerttypesDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles CerttypesDataGridView.UserDeletingRow
        Try
            Dim response As String
            response = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If response = vbNo Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Cert_K9nameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cert_K9nameTextBox.DoubleClick, Cert_K9nameTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' Gpass tells LookUp which field it is filling; it writes back through frmCerts.
            Gpass = "Cert_K9nameTextBox"
            Dim frmTmp As New LookUp
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Cert_HandlerTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cert_HandlerTextBox.DoubleClick, Cert_HandlerTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "Cert_HandlerTextBox"
            Dim frmTmp As New LookUp
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub emptyDateOrNumber_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' An emptied date or number box clears its column. Mono converts "" with the column
        ' type's converter instead: 0001-01-01 for a date, and an error for a number, which
        ' also keeps the form from closing.
        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub
End Class
