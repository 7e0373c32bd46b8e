Partial Public Class UOF
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control, adapter and binding source here is declared WithEvents, so event handlers in
    ''' this class can attach to it with a Handles clause, as the handlers below do for the form's
    ''' own events.
    ''' </summary>
    Friend WithEvents UOF_SubjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_SubjAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_SubjCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_SubjZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_SubjStateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnNames As System.Windows.Forms.Button
    Friend WithEvents UOF_SubjGenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UOF_RptDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnImportNarrative As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents UOF_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents btnExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents UOF_HandlerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_K9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_VetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOF_ReviewByTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The officers grid, its ID and name text boxes and the add, delete and save officer buttons
    ''' all work against this binding source and table adapter pair.
    ''' </summary>
    Friend WithEvents UOFofficersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UOFofficersTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.UOFofficersTableAdapter
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents UOF_IDTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UOFoff_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UOFoff_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteOfficer As System.Windows.Forms.Button
    Friend WithEvents btnAddOfficer As System.Windows.Forms.Button
    Friend WithEvents UOFofficersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveOfficer As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The report binding source, the DsTngReport dataset and the two table adapters below are the
    ''' data pieces that feed ReportViewer1.
    ''' </summary>
    Friend WithEvents UOFreportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTngReport As WELDEFEN.DsTngReport
    Friend WithEvents AgencyInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UOFreportTableAdapter As WELDEFEN.DsTngReportTableAdapters.UOFreportTableAdapter
    Friend WithEvents AgencyInfoTableAdapter As WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
    Friend WithEvents btnUOFreport As System.Windows.Forms.ToolStripButton
    Friend WithEvents UOF_NumOfBitesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MaskedTextBox1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents MaskedTextBox2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents BbtnOk As System.Windows.Forms.Button
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents btnUdateCal As System.Windows.Forms.Button
    Friend WithEvents btnInsertReview As System.Windows.Forms.Button
    Friend WithEvents btnExamDate As System.Windows.Forms.Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

#Region "Form events"

    ''' <summary>
    ''' The Save button handler runs validation and then writes the current report to the database;
    ''' every failure ends in a message box, so the form stays open with the user's edits.
    ''' </summary>
    Private Sub UOFBindingNavigatorSaveItem_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles UOFBindingNavigatorSaveItem.Click

        ' Both validateUOF and UpdateDB sit inside this Try, so a failure in either one reaches
        ' the Catch blocks below instead of leaving the handler.
        Try
            ' An empty binding source means there is no current report to validate or save, so the
            ' handler returns before doing either.
            If UOFBindingSource.Count < 1 Then Exit Sub
            ' The errLevel check below runs only after validateUOF has returned, so validation
            ' must come before the save decision.
            validateUOF()
            ' The database is written only when errLevel is 0 after validation; any other value
            ' leaves the edits unsaved and still in the DataSet.
            If errLevel = 0 Then UpdateDB()
        Catch dbx As DBConcurrencyException
            ' ADO.NET raises DBConcurrencyException when an update or delete affects no rows,
            ' which here means another user changed or removed this record after it was loaded.
            Dim msg As String
            ' vbCrLf puts the clashing value on its own line; for example, if the row's first
            ' column holds 42, the message reads "Concurrency violation" and then "42" on the next
            ' line.
            msg = "Concurrency violation" & vbCrLf
            ' Row(0) is the first column of the row that failed, shown so the user can tell which
            ' record clashed.
            If dbx.Row.RowState = DataRowState.Deleted Then
                ' A deleted row has no current values, and reading it without a version raises an
                ' exception, so the Original version is read instead.
                msg = msg & CStr(dbx.Row(0, DataRowVersion.Original))
            Else
                ' For added or modified rows the default Current version is readable, so no
                ' version argument is needed.
                msg = msg & CStr(dbx.Row(0))
            End If
            ' The error is shown and then dropped, so the changes stay pending in the DataSet and
            ' the user can save again.
            MessageBox.Show(msg)
        Catch ex As Exception
            ' Any other exception is caught here and its text is shown to the user, so a failed
            ' save does not close the form.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub 'UOFBindingNavigatorSaveItem_Click

    ''' <summary>
    ''' FormClosed is raised after the form has closed, which makes it the point where the shared
    ''' reference to this form is released.
    ''' </summary>
    Private Sub UOF_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clearing frmUOF on close keeps that variable from pointing at a form that has
            ' already been closed.
            frmUOF = Nothing
        Catch ex As Exception
            ' A failure while clearing the reference is shown to the user in the same way as a
            ' save error, so it does not escape the close event.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub 'UOF_FormClosed

#End Region

End Class
