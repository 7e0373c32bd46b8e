''' <summary>
''' Edits the training-activity rows that belong to one training record. They are held in the
''' trainingacts table of a typed DataSet, which is filled by the key in myGuid when the form is
''' first shown. Saving runs in a fixed order: validateAct flags blank required fields, blank
''' optional boxes get "N/A" or "0", and UpdateDB runs only when errLevel is still 0. UpdateDB
''' writes deleted, added and modified rows in that order and then refills the table. errLevel is
''' the shared state that ties validation, saving and btnExit_Click together, so the form closes
''' only after a clean save. Several boxes open the LookUp dialog after setting Gpass to a field
''' name, and the aid combo reads the aid list and the chosen aid's weight from trainingaids over
''' K9Connection, which feeds the pounds conversion.
''' </summary>
Public Class TngActs
    ''' <summary>
    ''' 0 means the last validation or write found no problem. validateAct and UpdateDB set it to 1
    ''' for a blank required field or a failed write, and btnExit_Click reads it to decide whether
    ''' to close the form.
    ''' </summary>
    Dim errLevel As Integer = 0


    ''' <summary>
    ''' Nothing is validated or written while the binding source holds no rows. If a delete removed
    ''' the last row, Count is 0, UpdateDB is skipped and that deletion stays pending in the
    ''' DataSet.
    ''' </summary>
    Private Sub TrainingactsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingactsBindingNavigatorSaveItem.Click
        Try
            ' Reset at the start so a failure from an earlier save cannot block this one on its
            ' own.
            errLevel = 0
            'Enforce key fields
            If TrainingactsBindingSource.Count >= 1 Then 'new record created
                'validation
                validateAct()

                'Insert values for null fields

                If TngAct_PerformanceComboBox.Text = "" Then
                    ' These defaults are written whether or not validation passed. A save that
                    ' fails validation still leaves "N/A" and "0" in the boxes, and they are bound
                    ' into the row on the next attempt.
                    TngAct_PerformanceComboBox.Text = "N/A"
                End If

                If TngAct_EngProperlyTextBox.Text = "" Then
                    TngAct_EngProperlyTextBox.Text = "N/A"
                End If

                If TngAct_HgtTextBox.Text = "" Then
                    TngAct_HgtTextBox.Text = "N/A"
                End If

                If TngAct_DepthTextBox.Text = "" Then
                    TngAct_DepthTextBox.Text = "N/A"
                End If

                If TngAct_NarcLocTextBox.Text = "" Then
                    TngAct_NarcLocTextBox.Text = "N/A"
                End If

                If TngAct_DistractionExplTextBox.Text = "" Then
                    TngAct_DistractionExplTextBox.Text = "N/A"
                End If

                If TngAct_DifficultyEvalTextBox.Text = "" Then
                    ' The three evaluation boxes default to the digit 0 rather than "N/A".
                    TngAct_DifficultyEvalTextBox.Text = "0"
                End If

                If TngAct_SearchEvalTextBox.Text = "" Then
                    TngAct_SearchEvalTextBox.Text = "0"
                End If

                If TngAct_IndicateEvalTextBox.Text = "" Then
                    TngAct_IndicateEvalTextBox.Text = "0"
                End If

                If TngAct_TrackScentItemTextBox.Text = "" Then
                    TngAct_TrackScentItemTextBox.Text = "N/A"
                End If


                ' validateAct sets errLevel to 1 for any blank required box. The write is then
                ' skipped and the error icons stay until the user fills the box and saves again.
                If errLevel = 0 Then
                    UpdateDB()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngActs_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Clears the reference that TngActs_Load set, so it no longer points at a closed form.
            frmTngActs = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngActs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Stored before anything else in Load, so the rest of the program can reach this open
            ' form through frmTngActs.
            frmTngActs = Me
            Call hideInfoBar()

            ' The connection string must be set here, before TngActs_Shown uses the adapter to
            ' fill the table.
            TrainingactsTableAdapter.Connection.ConnectionString = My.Settings.K9ConnString
            bindCheckStates(Me.TrainingactsBindingSource)
            keepBoxValues(Me.TrainingactsBindingSource)

            Me.ToolTip1.IsBalloon = True
            Me.ToolTip1.BackColor = My.Settings.InfoBarPanelColor
            Me.ToolTip1.ForeColor = My.Settings.linksColor

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDeleteAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteAct.Click
        Try
            Dim myMsgWP As System.Windows.Forms.DialogResult
            ' Button2 makes No the default, so pressing Enter cancels the delete.
            myMsgWP = MessageBox.Show("Are you sure you want to delete this record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
            If myMsgWP = DialogResult.Yes Then
                ' For a row already in the database, this only marks it Deleted in the DataSet.
                ' The database row is removed on the next save, when UpdateDB sends deleted rows
                ' first.
                Me.TrainingactsBindingSource.RemoveCurrent()
            Else
                MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the aid combo and fills it with the distinct non-null aid IDs from trainingaids, in
    ''' ID order. Clearing first keeps repeat calls from adding duplicate entries.
    ''' </summary>
    Private Sub fillTngAidList()
        Try
            Dim oledbReaderTmp As OleDb.OleDbDataReader
            Dim oledbCmnd As New OleDb.OleDbCommand

            TngAct_PerformanceComboBox.Items.Clear()

            connectToDB()
            'December Additions
            oledbCmnd.Connection = K9Connection
            oledbCmnd.CommandText = "Select DISTINCT TngAids_ID FROM trainingaids WHERE (((TngAids_ID) Is Not Null))ORDER BY TngAids_ID; "

            oledbReaderTmp = oledbCmnd.ExecuteReader
            While oledbReaderTmp.Read()

                TngAct_PerformanceComboBox.Items.Add(oledbReaderTmp.Item("TngAids_ID"))

            End While
            oledbReaderTmp.Close()
            'since connection already established
            K9Connection.Close()
            'December Additions
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves this form and then the parent training form before deciding whether to close.
    ''' PerformClick runs the save handlers before returning, so errLevel already reflects this
    ''' form's save when it is tested.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            TrainingactsBindingNavigatorSaveItem.PerformClick()
            frmTngForm.TrainingBindingNavigatorSaveItem.PerformClick()
            ' Only this form's errLevel is tested. After a failed validation or write, the form
            ' stays open with its errors showing.
            If errLevel = 0 Then
                'call refresh infobar from lookup form
                AgyInfo(18) = "TrainingForm"

                'so correct form isbeing picked
                frmK9Main.lstInfoBar.SelectedIndex = 3
                ' Points the main form's info bar back at the training report, replacing the index
                ' 4 and "TrainingActs" setting that TngActs_Shown made.
                frmK9Main.lblInfbarForm.Text = "Training Report"
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnNewAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewAct.Click
        Try
            ' addCurrentRow makes the new row current, having written what the boxes show (the
            ' ID among them) into the row it leaves. The Text values set below land in the new row.
            addCurrentRow(TrainingactsBindingSource)
            ' The key of each activity row is a new GUID string made here, so the row has its ID
            ' before it is ever written.
            Dim actGuid As String = System.Guid.NewGuid.ToString
            TngAct_IDTextBox.Text = actGuid
            ' The "Short Date" named format follows the current culture's short date pattern.
            TngAct_DateTextBox.Text = Format(Now, "Short Date")

            ' myGuid links the activity to its parent training record. Only DBNull is caught here,
            ' and in that case the row is still added without its parent key while the user is
            ' told to reopen the form.
            If Not IsDBNull(myGuid) Then
                TNG_IDTextBox.Text = myGuid
            Else
                'if training actvivities form opened and myguid is null, show msgbox
                MessageBox.Show("Please exit this form, Save the main Training record, and reopen this form as the Training record # was not properly passed to this record.", "Record Numbering Error", MessageBoxButtons.OK)

            End If

            ' Each new row starts with an amount of 1 and all three check boxes cleared.
            TngAct_AmountTextBox.Text = "1"


            TngAct_ReleasedCheckBox.Checked = False
            TngAct_LocatedCheckBox.Checked = False
            TngAct_TrackScentItemUsedCheckBox.Checked = False


            'set focus to 1st field
            BtnBeginEdit.Focus()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The table is filled here rather than in Load, after Load has set the connection string.
    ''' </summary>
    Private Sub TngActs_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try

            'fill form
            Me.TrainingactsTableAdapter.FillByTngID(Me.WELDEFENDataSet.trainingacts, myGuid)
            ' Reloads the aid combo from trainingaids each time the form is shown.
            Call fillAidsList()

            'call refresh infobar from lookup form
            AgyInfo(18) = "TrainingActs"

            'so correct form isbeing picked
            frmK9Main.lstInfoBar.SelectedIndex = 4
            frmK9Main.lblInfbarForm.Text = "Training Acts"

            'if no training records, launch new record
            If TrainingactsBindingSource.Count = 0 Then
                Dim msgResult As String
                msgResult = MessageBox.Show("There are currently no Training Activity records for the current Training record. Would you like to create a new Training Activity record now?", "** Create New Record? **", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If msgResult = vbYes Then
                    ' PerformClick runs btnNewAct_Click, so the new row gets its GUID, date and
                    ' parent key exactly as when the button is pressed.
                    btnNewAct.PerformClick()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the type, unit and location boxes in that order. Each blank box gets an icon and
    ''' takes focus, and each filled box has its icon cleared. When several are blank, the last one
    ''' checked ends with focus. For example, with type filled and unit and location blank, errLevel
    ''' becomes 1, two icons show and focus rests on the location box. Focusing these boxes raises
    ''' their Enter handlers, which can open LookUp when opensList allows it.
    ''' </summary>
    Private Sub validateAct()
        Try
            'input validation 
            'display error for required missing fields
            errLevel = 0
            'tng_type
            If TngAct_TypeTextBox.Text = "" Then
                ErrorProvider1.SetError(TngAct_TypeTextBox, "Training Activity Type field cannot be blank!")
                TngAct_TypeTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(TngAct_TypeTextBox, "")
            End If
            'tng_unit

            If TngAct_UnitTextBox.Text = "" Then
                ErrorProvider1.SetError(TngAct_UnitTextBox, "Unit Description field cannot be blank!")
                TngAct_UnitTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(TngAct_UnitTextBox, "")
            End If
            'tng_hideloc
            If TngAct_HideLocTextBox.Text = "" Then
                ErrorProvider1.SetError(TngAct_HideLocTextBox, "Location field cannot be blank!")
                TngAct_HideLocTextBox.Focus()
                errLevel = 1
            Else
                ErrorProvider1.SetError(TngAct_HideLocTextBox, "")
            End If

            ' The result is reported on the main form's status label: red text for errors, blue
            ' for success.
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

    ''' <summary>
    ''' Removes the three validation icons. It is called on every position change, so an error shown
    ''' for one row does not stay on another.
    ''' </summary>
    Private Sub clearErrors()
        Try
            ErrorProvider1.SetError(TngAct_TypeTextBox, "")

            ErrorProvider1.SetError(TngAct_UnitTextBox, "")

            ErrorProvider1.SetError(TngAct_HideLocTextBox, "")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TrainingactsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingactsBindingSource.PositionChanged
        Try
            clearErrors()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Gpass tells the LookUp dialog which field it is serving, and ShowDialog blocks until the
    ''' dialog closes. Double-click always opens it, while the matching Enter handler first asks
    ''' opensList.
    ''' </summary>
    Private Sub TngAct_TypeTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_TypeTextBox.DoubleClick
        Try
            Gpass = "TngAct_Type"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_TypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_TypeTextBox.Enter
        ' When opensList returns False, the handler returns before Gpass is set or the dialog
        ' opens, so tabbing into the box can pass without a lookup.
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_Type"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same double-click lookup pattern as the type box, with Gpass naming the unit field.
    ''' </summary>
    Private Sub TngAct_UnitTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_UnitTextBox.DoubleClick
        Try
            Gpass = "TngAct_Unit"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_UnitTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_UnitTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_Unit"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup pattern for the engagement box. A blank value here is later saved as "N/A".
    ''' </summary>
    Private Sub TngAct_EngProperlyTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_EngProperlyTextBox.DoubleClick
        Try
            Gpass = "TngAct_EngProperly"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_EngProperlyTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_EngProperlyTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_EngProperly"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup pattern for the location box, which validateAct requires to be filled.
    ''' </summary>
    Private Sub TngAct_HideLocTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_HideLocTextBox.DoubleClick
        Try
            Gpass = "TngAct_HideLoc"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_HideLocTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_HideLocTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_HideLoc"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Moving focus into the type box raises its Enter handler, so this can open LookUp for the
    ''' type field.
    ''' </summary>
    Private Sub BtnBeginEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBeginEdit.Click
        Try
            Me.TngAct_TypeTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Public, unlike fillTngAidList. It clears the aid combo and refills it with aid IDs from
    ''' trainingaids in ID order, and TngActs_Shown calls it on each showing.
    ''' </summary>
    Public Sub fillAidsList()
        Try
            Dim oledbReaderTmp As OleDb.OleDbDataReader
            Dim oledbCmnd As New OleDb.OleDbCommand

            TngAct_PerformanceComboBox.Items.Clear()
            connectToDB()

            oledbCmnd.Connection = K9Connection

            ' DISTINCT applies to all four selected columns, so rows that share an ID but differ
            ' in type, weight or unit are each added as a separate item. Only TngAids_ID is read
            ' from each row.
            oledbCmnd.CommandText = "Select DISTINCT TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_WgtUnit FROM trainingaids WHERE (((TngAids_ID) Is Not Null))ORDER BY TngAids_ID; "
            oledbReaderTmp = oledbCmnd.ExecuteReader


            '0.20 Modifications Training Aids
            'so it does not crash if no aids
            While oledbReaderTmp.Read()

                TngAct_PerformanceComboBox.Items.Add(oledbReaderTmp.Item("TngAids_ID"))

            End While

            oledbReaderTmp.Close()
            'since connection already established
            K9Connection.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnManageAids_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnManageAids.Click
        Try
            ' Access is refused only when both parts hold: Val of AgyInfo(4) is below 2 and the
            ' blockAidManAccess setting is on. Val returns 0 for text that does not start with a
            ' number, so such a value counts as below 2.
            If Val(AgyInfo(4)) < 2 And My.Settings.blockAidManAccess = True Then
                MessageBox.Show("Access to the Training Manager has been blocked for all non-supervisory users!", "**Access Denied**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Gpass is set to "tngActs" before the Aids dialog opens, so the dialog can see
                ' which form opened it.
                Gpass = "tngActs"
                K9Main.lblStatus.Text = "Training Aid Manager."

                Dim frmTmp As New Aids()
                frmTmp.ShowDialog()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected aid's weight and unit into the weight boxes. The boxes are reset first,
    ''' so an aid with no matching row or with null columns keeps "0" and a single space. When
    ''' several rows match, the last one read wins.
    ''' </summary>
    Private Sub fillAidWgt()
        Try
            Dim oledbReaderTmp As OleDb.OleDbDataReader
            Dim oledbCmnd As New OleDb.OleDbCommand

            ' Setting the weight raises TngAct_WgtTextBox_TextChanged. The weight is written
            ' before the unit in the loop, so that handler first converts with the old or blank
            ' unit, which gives pounds 0. The unit change that follows recomputes pounds only if
            ' it raises SelectedIndexChanged or the unit box is later left.
            TngAct_WgtTextBox.Text = "0"
            TngAct_WgtUnitComboBox.Text = " "
            connectToDB()
            'December Additions
            oledbCmnd.Connection = K9Connection
            oledbCmnd.CommandText = "Select DISTINCT TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_WgtUnit FROM trainingaids WHERE TngAids_ID= ? "
            ' OleDb matches ? placeholders by position, so the parameter name is ignored and only
            ' its order counts.
            oledbCmnd.Parameters.AddWithValue("@TngAids_ID", TngAct_PerformanceComboBox.Text)

            oledbReaderTmp = oledbCmnd.ExecuteReader
            While oledbReaderTmp.Read()
                ' The IsDBNull checks keep the reset values when a column is null, because
                ' assigning DBNull to Text would throw.
                If IsDBNull(oledbReaderTmp.Item("TngAids_Wgt")) = False Then
                    TngAct_WgtTextBox.Text = oledbReaderTmp.Item("TngAids_Wgt")
                End If
                If IsDBNull(oledbReaderTmp.Item("TngAids_WgtUnit")) = False Then
                    TngAct_WgtUnitComboBox.Text = oledbReaderTmp.Item("TngAids_WgtUnit")
                End If
            End While
            oledbReaderTmp.Close()
            'since connection already established
            K9Connection.Close()
            'December Additions
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_PerformanceComboBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_PerformanceComboBox.SelectedValueChanged
        ' Skips the lookup when the combo text is empty, for example after its items are cleared,
        ' so no query runs for a blank ID.
        If TngAct_PerformanceComboBox.Text <> "" Then
            Call fillAidWgt()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both DoubleClick and Enter, so a double-click also passes through
    ''' opensList, unlike the type, unit, engagement and location boxes. Gpass here is the full box
    ''' name with the TextBox suffix.
    ''' </summary>
    Private Sub TngAct_DifficultyEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_DifficultyEvalTextBox.DoubleClick, TngAct_DifficultyEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_DifficultyEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_SearchEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_SearchEvalTextBox.DoubleClick, TngAct_SearchEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_SearchEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_IndicateEvalTextBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_IndicateEvalTextBox.DoubleClick, TngAct_IndicateEvalTextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            Gpass = "TngAct_IndicateEvalTextBox"
            Dim frmTmp As New LookUp()
            frmTmp.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Any non-numeric entry, including an empty box, resets the weight and pounds to 0 and blanks
    ''' the unit. Setting the text to "0" raises this handler again, which then does nothing. For
    ''' example, 500 with GM(S) gives 500 × 0.002205 = 1.1025 lbs, 2 with KILO(S) gives 4.4092, and
    ''' 8 with OZ. gives 0.5.
    ''' </summary>
    Private Sub TngAct_WgtTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_WgtTextBox.TextChanged
        'update lbs value conversion with unit
        Try

            If IsNumeric(TngAct_WgtTextBox.Text) = False Then 'validation
                TngAct_WgtTextBox.Text = "0"
                TngAct_WgtUnitComboBox.Text = ""
                TngAct_WgtLbsTextBox.Text = "0"
            End If

            ' Only the exact text "0" skips the conversion. A value such as "0.0" is still
            ' converted and gives 0.
            If IsNumeric(TngAct_WgtTextBox.Text) = True And TngAct_WgtTextBox.Text <> "0" Then 'conversion logic

                Select Case TngAct_WgtUnitComboBox.Text
                    Case "GM(S)"
                        ' The text is converted to a number for the multiplication and the product
                        ' is converted back to text.
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.002205
                    Case "LBS"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 1
                    Case "KILO(S)"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 2.2046
                    Case "OZ."
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.0625
                    ' A unit that is blank or not one of the four listed gives 0 pounds.
                    Case Else
                        TngAct_WgtLbsTextBox.Text = "0"
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Pushes the box values into the current row and commits the edit. It then sends deletes,
    ''' inserts and updates to the database as three separate batches, in that order.
    ''' </summary>
    Private Sub UpdateDB()
        'Update database
        writeBoundValues(Me.TrainingactsBindingSource)
        ' EndEdit commits the pending edit on the current row. Without it, the row's changes would
        ' not appear in GetChanges below.
        Me.Validate()
        Me.TrainingactsBindingSource.EndEdit()
        'Make dataset to deal with deleted and add new rows

        Dim deletedRows As WELDEFENDataSet.trainingactsDataTable = CType(Me.WELDEFENDataSet.trainingacts.GetChanges(DataRowState.Deleted), WELDEFENDataSet.trainingactsDataTable)
        Dim addedRows As WELDEFENDataSet.trainingactsDataTable = CType(Me.WELDEFENDataSet.trainingacts.GetChanges(DataRowState.Added), WELDEFENDataSet.trainingactsDataTable)
        Dim modifiedRows As WELDEFENDataSet.trainingactsDataTable = CType(Me.WELDEFENDataSet.trainingacts.GetChanges(DataRowState.Modified), WELDEFENDataSet.trainingactsDataTable)

        Try
            If deletedRows IsNot Nothing Then
                ' Update works on the copy and leaves the live rows untouched. Each deleted row in
                ' the live table is accepted here, which removes it from the table.
                TrainingactsTableAdapter.Update(deletedRows)
                For Each delRow As DataRow In Me.WELDEFENDataSet.trainingacts.Select("", "", DataViewRowState.Deleted)
                    delRow.AcceptChanges()
                Next
            End If


            If addedRows IsNot Nothing Then
                TrainingactsTableAdapter.Update(addedRows)
                ' Accepting the live added rows marks them Unchanged, so the final AcceptChanges
                ' and refill do not treat them as new.
                For Each addRow As DataRow In Me.WELDEFENDataSet.trainingacts.Select("", "", DataViewRowState.Added)
                    addRow.AcceptChanges()
                Next
            End If

            If modifiedRows IsNot Nothing Then
                TrainingactsTableAdapter.Update(modifiedRows)
            End If

            ' The updates above ran on copies, so the original rows still carry their changes
            ' until this call. After it, the table is refilled from the database for the current
            ' training record. If an exception is thrown, both steps are skipped and the rows not
            ' yet saved keep their pending state.
            Me.WELDEFENDataSet.AcceptChanges()
            Me.TrainingactsTableAdapter.FillByTngID(Me.WELDEFENDataSet.trainingacts, myGuid)
        Catch concurrencyException As DBConcurrencyException
            ' Setting errLevel to 1 keeps btnExit_Click from closing the form after a failed
            ' write.
            errLevel = 1
            MessageBox.Show("A concurrency violation has occurred during the save process. The information may not have been correctly saved!", "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            errLevel = 1
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Dispose of the temporary Data Tables that contained changes.
            If Not deletedRows Is Nothing Then deletedRows.Dispose()
            If Not addedRows Is Nothing Then addedRows.Dispose()
            If Not modifiedRows Is Nothing Then modifiedRows.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Recomputes pounds from the weight when focus leaves the unit box, using the same factors as
    ''' TngAct_WgtTextBox_TextChanged. This handler has no Case Else, so an unknown unit leaves the
    ''' previous pounds value in place.
    ''' </summary>
    Private Sub TngAct_WgtUnitComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_WgtUnitComboBox.Leave
        'update lbs conversion after each unit change entry
        Try
            ' The weight is not checked with IsNumeric here. A non-numeric weight makes the
            ' multiplication throw, and the Catch reports it.
            If TngAct_WgtTextBox.Text <> "0" Then 'conversion logic

                Select Case TngAct_WgtUnitComboBox.Text
                    Case "GM(S)"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.002205
                    Case "LBS"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 1
                    Case "KILO(S)"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 2.2046
                    Case "OZ."
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.0625


                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same mapping as the Leave handler, but runs as soon as the selected list item
    ''' changes rather than when focus leaves the box.
    ''' </summary>
    Private Sub TngAct_WgtUnitComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_WgtUnitComboBox.SelectedIndexChanged
        'update lbs conversion after each unit change entry
        Try
            If TngAct_WgtTextBox.Text <> "0" Then 'conversion logic

                Select Case TngAct_WgtUnitComboBox.Text
                    Case "GM(S)"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.002205
                    Case "LBS"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 1
                    Case "KILO(S)"
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 2.2046
                    Case "OZ."
                        TngAct_WgtLbsTextBox.Text = TngAct_WgtTextBox.Text * 0.0625


                End Select
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub wgtHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles wgtHelp.LinkClicked
        Try
            ' Explains the weight format expected by TngAct_WgtTextBox_TextChanged, which resets
            ' any text that IsNumeric rejects to 0.
            MessageBox.Show("Number must have at least 1 digit to the left of the decimal point. If entering a number less than 0, move to the right of the 0 and enter decimal point or type '0.5' for example.")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TngAct_TrackDistFtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TngAct_TrackDistFtTextBox.Leave
        Try
            ' A blank box becomes 0. A non-numeric value keeps the focus in the box and shows a
            ' message, but the text is left as typed.
            If TngAct_TrackDistFtTextBox.Text = "" Then
                TngAct_TrackDistFtTextBox.Text = "0"
            End If
            If IsNumeric(TngAct_TrackDistFtTextBox.Text) = False Then
                TngAct_TrackDistFtTextBox.Focus()
                MessageBox.Show("Track distance must be a number.")
            End If
        Catch ex As Exception


        End Try
    End Sub
End Class
