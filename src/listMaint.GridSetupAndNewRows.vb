' Sets up the list-maintenance grids and handles adding and deleting their rows.
' InitializeListDataGridView takes any grid as its sender. It sets the grid's edit rights from
' AgyInfo, gives it one common look, and then hands it to deleteRowsOnKey. Three grids put a fresh
' GUID into a new row. Many grids share one delete confirmation. On the category grid, the income
' and expense buttons start a typed row. Clicking its fifth column saves the current category,
' sets the shared myGuid, and only then opens the Subtypes dialog.
Option Explicit On
Partial Public Class listMaint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' sender is typed Object, so the With block is late-bound and any grid can be passed; the
    ''' lower-case autosizecolumnsmode still resolves because late-bound names ignore case, and a
    ''' sender without these members throws into the catch below.
    ''' </summary>
    Private Sub InitializeListDataGridView(ByVal sender As Object)

        Try

            With sender
                ' The tests run in order, so AgyInfo(4) = "1" locks the grid whatever the other
                ' entries hold. In the second test Val gives 0 for non-numeric text, so such a
                ' value never locks: "50" with AgyInfo(7) = "NO" locks, while "49" does not.
                If AgyInfo(4) = "1" Then
                    .AllowUserToAddRows = False
                    .AllowUserToDeleteRows = False
                    .AllowUserToOrderColumns = False
                    ' Label2 is rewritten on every call, but the tests read only AgyInfo, so every
                    ' grid passed in sets the same text.
                    Label2.Text = "LIST CHANGES DISABLED-SUPERVISORY RIGHTS REQUIRED"
                    .ReadOnly = True
                ElseIf (Val(AgyInfo(15)) >= 50 And AgyInfo(7) = "NO") Then
                    .AllowUserToAddRows = False
                    .AllowUserToDeleteRows = False
                    .AllowUserToOrderColumns = False
                    Label2.Text = "LIST CHANGES DISABLED-PLEASE REGISTER TO ENABLE CHANGES"
                    .ReadOnly = True
                Else
                    .AllowUserToAddRows = True
                    .AllowUserToDeleteRows = True
                    .AllowUserToOrderColumns = True
                    Label2.Text = "SUPERVISORY RIGHTS ENABLED"
                    .ReadOnly = False
                End If
                '<<====Set grid format====>>
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                .autosizecolumnsmode = DataGridViewAutoSizeColumnsMode.Fill
                .AllowUserToResizeColumns = False
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
                .AllowUserToResizeRows = False
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.DisableResizing
                .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                .DefaultCellStyle.SelectionForeColor = Color.White
                .DefaultCellStyle.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
                .RowHeadersDefaultCellStyle.SelectionBackColor = Color.Empty
                .RowsDefaultCellStyle.BackColor = Color.White
                .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
                .ColumnHeadersDefaultCellStyle.BackColor = Color.Black
                .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
                .RowHeadersDefaultCellStyle.BackColor = Color.Black

            End With
            ' This is reached for locked grids too, after the formatting is in place.
            deleteRowsOnKey(sender)
            Exit Sub
        Catch myerror As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myerror.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
           MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
#Region "Datagridview default values codes"

    ''' <summary>
    ''' DefaultValuesNeeded fires when the user enters the grid's new row, so each such row gets its
    ''' own id as a 36-character hyphenated GUID string before it is ever saved.
    ''' </summary>
    Private Sub AidtypesDataGridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles AidtypesDataGridView.DefaultValuesNeeded
        Dim mastertoolItemID As String
        Try
            mastertoolItemID = System.Guid.NewGuid().ToString()
            e.Row.Cells("DataGridViewTextBoxColumn5").Value = mastertoolItemID
        Catch myerror As Exception
            MessageBox.Show("(NameBase Error) " + myerror.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' This follows the same pattern as the aid types grid; each handler names its own id column,
    ''' and that name must match the grid's column.
    ''' </summary>
    Private Sub GroundcondDataGridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles GroundcondDataGridView.DefaultValuesNeeded
        Dim mastertoolItemID As String
        Try
            mastertoolItemID = System.Guid.NewGuid().ToString()
            e.Row.Cells("DataGridViewTextBoxColumn15").Value = mastertoolItemID
        Catch myerror As Exception
            MessageBox.Show("(NameBase Error) " + myerror.ToString)
        End Try
    End Sub

    Private Sub WeatherDataGridView_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles WeatherDataGridView.DefaultValuesNeeded
        Dim mastertoolItemID As String
        Try
            mastertoolItemID = System.Guid.NewGuid().ToString()
            e.Row.Cells("DataGridViewTextBoxColumn37").Value = mastertoolItemID
        Catch myerror As Exception
            MessageBox.Show("(NameBase Error) " + myerror.ToString)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' One handler serves every grid listed. Because the default button is Button2 (No), pressing
    ''' Enter keeps the row.
    ''' </summary>
    Private Sub ActivitycodesDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles _
       ActivitycodesDataGridView.UserDeletingRow, _
       HidelocDataGridView.UserDeletingRow, _
        SessiontypeDataGridView.UserDeletingRow, _
        WeatherDataGridView.UserDeletingRow, _
        GroundcondDataGridView.UserDeletingRow, _
        TeamtypesDataGridView.UserDeletingRow, _
        TreatmenttypesDataGridView.UserDeletingRow, _
        AidtypesDataGridView.UserDeletingRow, _
        AggressactsDataGridView.UserDeletingRow, _
        UsagefindtypesDataGridView.UserDeletingRow, _
        UsagetypesDataGridView.UserDeletingRow, _
        TrainingtypesDataGridView.UserDeletingRow, _
        DistrictsDataGridView.UserDeletingRow, _
     TblTypesDataGridView.UserDeletingRow, _
       UnittableDataGridView.UserDeletingRow

        Try
            Dim response As String
            ' response is a String, so it holds the dialog result's numeric text, and the
            ' comparison below converts it back to a number before comparing it with
            ' DialogResult.No.
            response = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            ' Only No cancels; Yes leaves e.Cancel False and the grid deletes the row.
            If response = DialogResult.No Then
                e.Cancel = True
            End If
            Exit Sub
        Catch myerror As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & myerror.Message, "CYDERIA 2006", MessageBoxButtons.OK, _
          MessageBoxIcon.Error)

            Exit Sub
        End Try
    End Sub
    Private Sub TblTypesDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblTypesDataGridView.Click
        Try
            ' If there is no current row, this throws, and the catch shows the "no records" message.
            ' ColumnIndex is the column's position in the Columns collection. Letting users
            ' reorder columns changes only the display order, so this still means the same column.
            If Me.TblTypesDataGridView.CurrentCell.ColumnIndex = 4 Then
                ' The title joins the category name with its kind: IncorExp "1" gives Income and
                ' anything else gives Expense, so "Fuel" with "2" becomes "Fuel Subcategories
                ' (Expense)". A Nothing in IncorExp makes ToString throw, and the catch then shows
                ' the no-records message.
                Dim fSubcats As New Subtypes 'subcategories
                fSubcats.Text = (CStr(TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn41").Value) & " Subcategories")
                If TblTypesDataGridView.CurrentRow.Cells("IncorExp").Value.ToString() = "1" Then
                    fSubcats.Text = fSubcats.Text + " (Income)"
                Else
                    fSubcats.Text = fSubcats.Text + " (Expense)"
                End If
                ' The category is saved first, so that one added in this opening holds the TYPE_ID
                ' the database gave it when its subcategories take the row id.
                Me.TblTypesBindingSource.EndEdit()
                ' Update is given only the current DataRow, so only that category is written; the
                ' other pending grid edits are left unsaved.
                Me.TblTypesTableAdapter.Update(CType(Me.TblTypesBindingSource.Current, DataRowView).Row)
                ' myGuid is read after the save and before ShowDialog, so it holds the saved row's
                ' value for the whole time the dialog is open.
                myGuid = TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn3").Value
                ' ShowDialog blocks until the subcategory form closes, and the form is disposed
                ' right after it.
                fSubcats.ShowDialog()
                fSubcats.Dispose()
            End If
        Catch myerror As Exception
            MessageBox.Show("There are no records showing!", _
            "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' When the grid is locked, AllowUserToAddRows is False and NewRowIndex is -1, so Rows(-1)
    ''' throws and the user sees the no-records message instead of a new row.
    ''' </summary>
    Private Sub btnNewExp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewExp.Click
        Try
            ' The grid's new row is made current (Mono's grid fails when AddNew adds to a list it
            ' shows empty), so CurrentRow is the new row when the cells below are filled. The type
            ' "2" marks an expense and must match the "1"/other test used when opening subcategories.
            TblTypesDataGridView.CurrentCell = TblTypesDataGridView.Rows(TblTypesDataGridView.NewRowIndex).Cells(0)
            TblTypesDataGridView.CurrentRow.Cells("IncorExp").Value = "2"
            TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn41").Value = "Enter Category"
            TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn42").Value = "Enter Explanation"
        Catch myerror As Exception
            MessageBox.Show("There are no records showing!", _
            "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors btnNewExp_Click, but sets IncorExp to "1" so that subcategories opened from the
    ''' row are titled Income.
    ''' </summary>
    Private Sub btnNewIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewIncome.Click
        Try
            TblTypesDataGridView.CurrentCell = TblTypesDataGridView.Rows(TblTypesDataGridView.NewRowIndex).Cells(0)
            TblTypesDataGridView.CurrentRow.Cells("IncorExp").Value = "1"
            TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn41").Value = "Enter Category"
            TblTypesDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn42").Value = "Enter Explanation"
        Catch myerror As Exception
            MessageBox.Show("There are no records showing!", _
            "**Data Grid Information**", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    ''' <summary>
    ''' Once the form is first shown, the cursor is set back to the default; the empty Catch
    ''' discards any failure, since there is nothing else to do.
    ''' </summary>
    Private Sub listMaint_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            Cursor.Current = Cursors.Default
        Catch

        End Try

    End Sub
End Class
