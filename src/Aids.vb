''' <summary>
''' The Training Aid Manager: the training aids (trainingaids) whose IDs the training activity
''' form lists. While open it is reachable through the global frmTngAids, which LookUp writes its
''' type and officer picks into.
''' </summary>
Public Class Aids
    ''' <summary>
    ''' Zero allows a save and lets Close proceed. Any other value blocks both.
    ''' </summary>
    Dim errLevel As Integer = 0
    ''' <summary>
    ''' Gpass as it was when the form opened ("tngActs" from the training activity form). The
    ''' lookups below overwrite Gpass, so it is kept here.
    ''' </summary>
    Dim openedFrom As String

    Private Sub TrainingaidsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingaidsBindingNavigatorSaveItem.Click
        Try
            errLevel = 0
            If TrainingaidsBindingSource.Count >= 1 Then
                validateAid()
            End If
            ' Also runs with no rows left, so deleting the last aid is saved.
            If errLevel = 0 Then
                UpdateDB()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Aids_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' This clears the shared reference so LookUp does not reach a closed instance.
            frmTngAids = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Aids_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            frmTngAids = Me
            openedFrom = Gpass
            Call hideInfoBar()
            ' The connection string must be set before any Fill or Update on this adapter.
            TrainingaidsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            keepBoxValues(TrainingaidsBindingSource)
            For Each box As TextBox In New TextBox() {TngAids_WgtTextBox, TngAids_ContainerWgtTextBox, TngAids_FinWgtTextBox, TngAids_DateRecTextBox, TngAids_DateRetTextBox}
                AddHandler box.DataBindings("Text").Parse, AddressOf emptyDateOrNumber_Parse
            Next
            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Aids_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            fillMe()
            AgyInfo(18) = "TngAids"
            frmK9Main.lstInfoBar.SelectedIndex = 21
            frmK9Main.lblInfbarForm.Text = "Training Aids"
            If TrainingaidsBindingSource.Count = 0 Then
                Dim msgResult As String
                msgResult = MessageBox.Show("There are currently no Training Aid records. Would you like to create a new Training Aid record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgResult = vbYes Then
                    btnNewAid.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fillMe()
        Try
            Me.TrainingaidsTableAdapter.Fill(Me.WELDEFENDataSet.trainingaids)
            InitializeDataGridView(TrainingaidsDataGridView)
            ' Aids are removed only through Delete.
            TrainingaidsDataGridView.AllowUserToDeleteRows = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNewAid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewAid.Click
        Try
            ' The new row is made current, so the values below land in it. The aid ID is the name
            ' the training activity form lists, so the user types it.
            addCurrentRow(TrainingaidsBindingSource)
            TngAids_DateRecTextBox.Text = Format(Now, "Short Date")
            TngAids_ActiveComboBox.Text = "Yes"
            TngAids_IDTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteAid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAid.Click
        Try
            If TrainingaidsBindingSource.Count = 0 Then Exit Sub
            Dim myMsgWP As System.Windows.Forms.DialogResult
            myMsgWP = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If myMsgWP = DialogResult.Yes Then
                ' The database changes on the next save, which Close also triggers.
                Me.TrainingaidsBindingSource.RemoveCurrent()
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
            TrainingaidsBindingNavigatorSaveItem.PerformClick()
            If errLevel = 0 Then
                If openedFrom = "tngActs" Then
                    ' Back to the training activity form, whose aid list must show the changes.
                    frmTngActs.fillAidsList()
                    AgyInfo(18) = "TrainingActs"
                    frmK9Main.lstInfoBar.SelectedIndex = 4
                    frmK9Main.lblInfbarForm.Text = "Training Acts"
                Else
                    K9Main.lblStatus.Text = "Select a task from the menu... "
                    K9Main.Panel1.Width = 200
                    K9Main.MnuStripMain.Visible = True
                    AgyInfo(18) = "Control"
                    frmK9Main.lstInfoBar.SelectedIndex = 0
                    frmK9Main.lblInfbarForm.Text = "Main Menu"
                End If
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub validateAid()
        Try
            errLevel = 0
            ' The aid ID is the record's key, so it must be filled in.
            If TngAids_IDTextBox.Text = "" Then
                ErrorProvider1.SetError(TngAids_IDTextBox, "Aid ID field cannot be blank!")
                TngAids_IDTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(TngAids_IDTextBox, "")
            End If
            If TngAids_TypeTextBox.Text = "" Then
                ErrorProvider1.SetError(TngAids_TypeTextBox, "Aid Type field cannot be blank!")
                errLevel = 1
            Else
                ErrorProvider1.SetError(TngAids_TypeTextBox, "")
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
        writeBoundValues(Me.TrainingaidsBindingSource)
        Me.TrainingaidsBindingSource.EndEdit()
        Try
            Me.TrainingaidsTableAdapter.Update(Me.WELDEFENDataSet.trainingaids)
        Catch concurrencyException As DBConcurrencyException
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TrainingaidsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingaidsBindingSource.PositionChanged
        ' Keeps error icons from one record from showing on another.
        ErrorProvider1.Clear()
    End Sub

    Private Sub TrainingaidsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles TrainingaidsBindingSource.DataError
        Try

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAids_TypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAids_TypeTextBox.DoubleClick, TngAids_TypeTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            ' LookUp writes the pick back through frmTngAids.
            Gpass = "TngAids_TypeTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAids_AssnToTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAids_AssnToTextBox.DoubleClick, TngAids_AssnToTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAids_AssnToTextBox"
            Dim frmTmp As New LookUp()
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
