' Sets up the medical-records form when it opens and tears it down when it closes. On load it
' registers itself in frmMedical, points both table adapters at the K9 connection string, sorts
' the treatment grid, fills three lists, sets the filter mode and status text, and styles the
' tooltip. Closing clears frmMedical again. Any exception in either handler is shown in an error
' message box.
Partial Public Class Medical
    Inherits System.Windows.Forms.Form

    Private Sub Medical_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

            frmMedical = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Medical_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Registering in frmMedical comes first, so the reference is set even if a later step
            ' throws.
            frmMedical = Me

            hideInfoBar()

            Me.AgencyInfoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            Me.VettreatmentTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            bindCheckStates(Me.VettreatmentBindingSource)
            keepBoxValues(Me.VettreatmentBindingSource)

            ' Sorts descending on the column at index 1, which is the grid's second column.
            Me.VettreatmentDataGridView.Sort(Me.VettreatmentDataGridView.Columns.Item(1), System.ComponentModel.ListSortDirection.Descending)

            Call fillK9List()
            Call fillTypesList()
            Call fillVetList()


            Me.cboSelList.Text = "Select a K-9"

            ' The "ByK9" filter mode matches the "Select a K-9" prompt set in cboSelList just
            ' above.
            FilterType = "ByK9"
            My.Forms.K9Main.lblStatus.Text = "Displaying all Medical records."
            My.Forms.K9Main.lblStatus.ForeColor = Color.Blue

            ToolTip1.IsBalloon = True
            ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
