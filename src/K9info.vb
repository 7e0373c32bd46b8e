''' <summary>
''' K-9 setup: the k9info records, one per dog, keyed by K9_Name. While open it is reachable
''' through the global frmK9, which LookUp writes its training-type pick into.
''' </summary>
Public Class K9info
    ''' <summary>
    ''' Zero allows a save and lets Close proceed. Any other value blocks both.
    ''' </summary>
    Dim errLevel As Integer = 0

    Private Sub K9infoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9infoBindingNavigatorSaveItem.Click
        Try
            errLevel = 0
            If K9infoBindingSource.Count >= 1 Then
                ValidateK9()
            End If
            ' Also runs with no rows left, so deleting the last record is saved.
            If errLevel = 0 Then
                UpdateDB()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9info_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clears the global so LookUp does not write into a closed form.
            frmK9 = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmK9 = Me
            hideInfoBar()
            ' The connection string must be set before any Fill. fillMe runs in Shown.
            Me.K9infoTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(K9infoBindingSource)
            For Each box As TextBox In New TextBox() {K9_DOBTextBox, K9_StartDateTextBox, K9_RetireDateTextBox}
                AddHandler box.DataBindings("Text").Parse, AddressOf emptyDateOrNumber_Parse
            Next
            K9Main.lblStatus.Text = "K-9 Information"
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9info_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            fillMe()
            AgyInfo(18) = "K9Info"
            frmK9Main.lstInfoBar.SelectedIndex = 19
            frmK9Main.lblInfbarForm.Text = "K-9 Information"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fillMe()
        Try
            Me.K9infoTableAdapter.Fill(Me.WELDEFENDataSet.k9info)
            InitializeDataGridView(K9infoDataGridView)
            ' Dogs are removed only through Delete.
            K9infoDataGridView.AllowUserToDeleteRows = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAddK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddK9.Click
        Try
            ' The new row is made current, so the values below land in it.
            addCurrentRow(K9infoBindingSource)
            K9_ActiveComboBox.Text = "Yes"
            K9_StartDateTextBox.Text = Format(Now, "Short Date")
            K9_NameTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteK9.Click
        Try
            If K9infoBindingSource.Count = 0 Then Exit Sub
            Dim response As DialogResult
            response = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If response = DialogResult.Yes Then
                ' The database row goes on the next save, which Close also runs.
                K9infoBindingSource.RemoveCurrent()
                errLevel = 0
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            K9infoBindingNavigatorSaveItem.PerformClick()
            ' A failed validation leaves the form open with its edits.
            If errLevel = 0 Then
                K9Main.lblStatus.Text = "Select a task from the menu... "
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

    Private Sub ValidateK9()
        Try
            errLevel = 0
            ' K9_Name is the record's key, so it must be filled in.
            If K9_NameTextBox.Text = "" Then
                ErrorProvider1.SetError(K9_NameTextBox, "K-9 Name field cannot be blank!")
                K9_NameTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(K9_NameTextBox, "")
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

    Private Sub UpdateDB()
        Me.Validate()
        ' Takes over what code and LookUp wrote into the bound boxes.
        writeBoundValues(Me.K9infoBindingSource)
        Me.K9infoBindingSource.EndEdit()
        Try
            Me.K9infoTableAdapter.Update(Me.WELDEFENDataSet.k9info)
        Catch concEx As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            errLevel = 1
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
            errLevel = 1
        End Try
    End Sub

    Private Sub K9infoBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles K9infoBindingSource.PositionChanged
        ' Keeps error icons from one record from showing on another.
        ErrorProvider1.Clear()
    End Sub

    Private Sub K9infoBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles K9infoBindingSource.DataError
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9Info_TypeTrainingTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles K9Info_TypeTrainingTextBox.DoubleClick, K9Info_TypeTrainingTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' LookUp writes the pick back through frmK9.
            Gpass = "K9Info_TypeTrainingTextBox"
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
