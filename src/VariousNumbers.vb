''' <summary>
''' Edits the tblVarNums rows of the one Main ID shown in MainFromNames. Loading points the table
''' adapter at the configured connection string and fills the dataset by that ID. New adds a row and
''' gives it a fresh GUID key plus that Main ID. Save and Close push dataset changes back through
''' the adapter, and Delete removes the current row after confirmation. Every handler shows any
''' exception in a message box instead of rethrowing.
''' </summary>
Public Class VariousNumbers
    ''' <summary>
    ''' Key made by the most recent New click; nothing else in the class reads it.
    ''' </summary>
    Private VarNumGuid As String

#Region " Save & Load Routines"
    Private Sub TblVarNumsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblVarNumsBindingNavigatorSaveItem.Click
        Try
            ' Validate commits the focused control's pending edit, so EndEdit sees the latest
            ' typed value.
            Me.Validate()
            ' Takes over the key and Main_ID btnNew wrote into the bound boxes.
            writeBoundValues(Me.TblVarNumsBindingSource)
            Me.TblVarNumsBindingSource.EndEdit()
            ' Update sends the table's inserts, updates and deletions, including rows removed by
            ' the delete button.
            Me.TblVarNumsTableAdapter.Update(Me.DsNameBase.tblVarNums)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub VariousNumbers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Must run before the fill so that the fill queries the configured database.
            TblVarNumsTableAdapter.Connection.ConnectionString = My.Settings.NBConnStr
            keepBoxValues(Me.TblVarNumsBindingSource)
            ' MainFromNames must be set before the form loads, since it is the key the rows are
            ' filled by. ClearBeforeFill drops rows left from any earlier fill.
            ' Before the fill: under Mono a grid that still allows user-added rows adds one itself.
            InitializeDataGridView(TblVarNumsDataGridView)
            TblVarNumsTableAdapter.FillByMainID(DsNameBase.tblVarNums, MainFromNames.Text)
        Catch ex As System.Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region

#Region " Various Number Routines "

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' The save handler catches its own errors, so the form still closes even when saving
            ' fails.
            TblVarNumsBindingNavigatorSaveItem.PerformClick()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Try


            addCurrentRow(Me.TblVarNumsBindingSource)
            ' Each click makes a new GUID, so two new rows never share a key.
            Me.VarNumGuid = System.Guid.NewGuid.ToString()
            Me.VarNums_IDTextBox.Text = Me.VarNumGuid
            Me.Main_IDTextBox.Text = Me.MainFromNames.Text

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            Dim result As DialogResult = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

            If result = Windows.Forms.DialogResult.Yes Then
                ' This only marks the row deleted in the dataset; the database changes at the next
                ' save, such as on Close.
                Me.TblVarNumsBindingSource.RemoveCurrent()

            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")


            End If

        Catch ex As Exception

            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message & "(btnDeleteName_Click)", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

#End Region

End Class
