''' <summary>
''' The subcategories (tblSubTypes) of one expense or income category. listMaint opens it with the
''' category's TYPE_ID in myGuid and the category name in the title.
''' </summary>
Public Class Subtypes

    Private Sub Subtypes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TblSubTypesTableAdapter.Connection.ConnectionString = My.Settings.K9ExpenseConnString
            ' As in listMaint: the grid adds no row of its own while its list fills, and keeps
            ' its new row for typing.
            Me.TblSubTypesDataGridView.AllowUserToAddRows = False
            keepGridNewRow(Me.TblSubTypesDataGridView)
            ' Only the subcategories of the category passed in myGuid are shown. The filter comes
            ' before the rows: Mono's grid, set on its new row by a filter that hides the rows
            ' shown, adds a row and fails.
            Me.TblSubTypesBindingSource.Filter = "SUBTYPE_ParentID = " & CStr(Val(myGuid))
            Me.TblSubTypesTableAdapter.Fill(Me.K9ExpenseDataSet.tblSubTypes)
            AddHandler Me.K9ExpenseDataSet.tblSubTypes.TableNewRow, AddressOf tblSubTypes_TableNewRow

            ' The same locks as the lists in listMaint.
            With Me.TblSubTypesDataGridView
                .AllowUserToAddRows = True
                If AgyInfo(4) = "1" Then
                    .AllowUserToAddRows = False
                    .AllowUserToDeleteRows = False
                    .ReadOnly = True
                    Label2.Text = "LIST CHANGES DISABLED-SUPERVISORY RIGHTS REQUIRED"
                ElseIf (Val(AgyInfo(15)) >= 50 And AgyInfo(7) = "NO") Then
                    .AllowUserToAddRows = False
                    .AllowUserToDeleteRows = False
                    .ReadOnly = True
                    Label2.Text = "LIST CHANGES DISABLED-PLEASE REGISTER TO ENABLE CHANGES"
                End If
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            End With
            deleteRowsOnKey(TblSubTypesDataGridView)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub tblSubTypes_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        Try
            ' A new subcategory (the grid's new row) belongs to the category shown; SUBTYPE_ID is
            ' numbered by the database. Rows read by Fill get their stored values after this.
            e.Row("SUBTYPE_ParentID") = CInt(Val(myGuid))
            e.Row("SUBTYPE_Deductable") = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TblSubTypesDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TblSubTypesDataGridView.UserDeletingRow
        Try
            Dim response As String
            response = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If response = DialogResult.No Then
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' endGridRows ends the cell still being edited (Mono's Validate does not) and drops a
            ' new row left empty in the grid, not saved.
            Me.Validate()
            endGridRows(Me.TblSubTypesDataGridView)
            Me.TblSubTypesBindingSource.EndEdit()
            Me.TblSubTypesTableAdapter.Update(Me.K9ExpenseDataSet.tblSubTypes)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
