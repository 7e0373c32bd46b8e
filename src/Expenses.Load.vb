' Opens and closes the expense form against a local expense database. On load it makes sure the
' database file sits in the main database's folder, copying a bundled file there on first use and
' saving the new connection settings. It then points both table adapters at that connection, sets
' up binding and grid helpers, checks the table and styles the tooltip. Closing clears the shared
' form reference that load sets.
Imports System.Deployment.Application
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports Oracle.DataAccess.Client


Partial Public Class Expenses
    Inherits System.Windows.Forms.Form

    Private Sub Exp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Undoes the assignment made in Exp_Load.
            frmExpense = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Exp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strDestFile As String
        ' The expense file goes beside the main database, so a DBPath of "D:\Data\main.mdb" gives
        ' "D:\Data\K9Expense.mdb".
        Dim strpath As String = System.IO.Path.GetDirectoryName(My.Settings.DBPath)

        strDestFile = strpath & "\K9Expense.mdb"

        Try
            Cursor = Cursors.WaitCursor
            frmExpense = Me
            Call hideInfoBar()
            ' Copying happens only when the file is missing, so existing expense data is never
            ' overwritten. Settings are rewritten only in this branch; otherwise the saved
            ' connection string is reused.
            If Not File.Exists(strDestFile) Then
                If ApplicationDeployment.IsNetworkDeployed Then
                    File.Copy(ApplicationDeployment.CurrentDeployment.DataDirectory & "\" & "K9Expense.mdb", strDestFile)
                Else
                    File.Copy(Application.StartupPath & "\" & "K9Expense.mdb", strDestFile)
                End If
                My.Settings.K9ExpenseConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strDestFile & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
                My.Settings.K9ExpensePath = strDestFile
                My.Settings.Save()
            End If

            ' Both adapters must get the connection string before any table work below.
            TblMaintLogTableAdapter.Connection.ConnectionString = My.Settings.K9ExpenseConnString
            TblTypesTableAdapter.Connection.ConnectionString = My.Settings.K9ExpenseConnString
            bindCheckStates(Me.TblMaintLogBindingSource)
            showListValues(Me.TblMaintLogBindingSource, TblMaintLogDataGridView)
            keepBoxValues(Me.TblMaintLogBindingSource)
            AddHandler LOG_CostTextBox.DataBindings("Text").Parse, AddressOf LOG_CostTextBox_Parse

            Call InitializeDataGridView(TblMaintLogDataGridView)

            checkTable()

            K9Main.lblStatus.Text = "Displaying all Expense Records"

            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            ' A failed copy lands here, skipping all the remaining setup.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Restores the cursor whether or not load failed.
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub LOG_CostTextBox_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' The Amount box shows currency text (LOG_CostTextBox_Leave), which Mono's binding does not
        ' read back into the number column; CDbl does.
        If IsNumeric(e.Value) Then e.Value = CDbl(e.Value)
    End Sub

End Class
