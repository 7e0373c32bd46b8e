''' <summary>
''' Lets the user find zip code records by city and copy the chosen row's city, state and zip into
''' the address fields on frmNameLookup. Load points the table adapter at the connection string from
''' settings and fills ZIPCODES using Gpass. Each edit of txtCitySelect refills the table with the
''' typed text, and View All refills it with an empty filter. Choosing a row with the button or a
''' double-click writes three cells into frmNameLookup and closes the form. Every way of closing
''' clears Gpass, and each handler shows any exception in an error box instead of passing it on.
''' </summary>
Public Class CityLookup

    Private Sub ZIPCODESBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.Validate()
            ' Validate commits the focused control's value first, and EndEdit then pushes the
            ' pending row edit into the dataset so that Update sees it.
            Me.ZIPCODESBindingSource.EndEdit()
            Me.ZIPCODESTableAdapter.Update(Me.ZipbaseDataSet.ZIPCODES)

        Catch ex As System.Exception
            ' On failure the unsaved changes stay in the dataset, and only the exception message
            ' is shown.
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CityLookup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try


            ' Clearing the shared value here means a later Load does not reuse this filter unless
            ' a caller sets it again.
            Gpass = Nothing

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CityLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            ' This must come before the first Fill, because the adapter queries through this
            ' connection.
            Me.ZIPCODESTableAdapter.Connection.ConnectionString = My.Settings.ZipConnString

            K9Main.lblStatus.Text = "Zip code/City information lookup form."
            ' Gpass is the filter value used for the first fill.
            ' Before the fill: under Mono a grid that still allows user-added rows adds one itself.
            InitializeDataGridView(ZIPCODESDataGridView)
            Me.ZIPCODESTableAdapter.Fill(Me.ZipbaseDataSet.ZIPCODES, Gpass)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub txtCitySelect_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCitySelect.TextChanged
        Try


            ' A query runs on every keystroke, and the grid is set up again after each refill.
            Me.ZIPCODESTableAdapter.Fill(Me.ZipbaseDataSet.ZIPCODES, Me.txtCitySelect.Text)
            InitializeDataGridView(ZIPCODESDataGridView)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnInsertZipInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertZipInfo.Click, ZIPCODESDataGridView.DoubleClick
        Try


            ' Cells are found by column name. The city is proper-cased, so "SPRINGFIELD" becomes
            ' "Springfield", while state and zip are copied unchanged. With no current row,
            ' CurrentRow is Nothing; the error is caught and the form stays open.
            frmNameLookup.Address_CityComboBox.Text = StrConv(ZIPCODESDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn2").Value, VbStrConv.ProperCase)

            frmNameLookup.Address_StateComboBox.Text = ZIPCODESDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn3").Value

            frmNameLookup.Address_ZipTextBox.Text = ZIPCODESDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value


            ' Closing raises FormClosing, which clears Gpass.
            Me.Close()
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnViewAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnViewAll.Click
        Try
            ' An empty city matches every listing.
            Me.ZIPCODESTableAdapter.Fill(Me.ZipbaseDataSet.ZIPCODES, "")
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try


            Me.Close()

        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
End Class
