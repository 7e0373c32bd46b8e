Imports System.Data.OleDb

Partial Public Class TngForm
    Inherits System.Windows.Forms.Form

    '################################ PICK LISTS ################################
    ' Gpass names LookUp's list; LookUp writes the pick back through frmTngForm.

    Private Sub showLookUp(ByVal listName As String)
        ' Gpass is shared state that LookUp reads to pick its list, so it has to be set before the
        ' form is created and shown.
        Gpass = listName
        Dim lForm As New LookUp
        ' ShowDialog blocks until LookUp closes, so the pick is already in the text box when this
        ' returns.
        lForm.ShowDialog()
    End Sub

    Private Sub TNG_TypeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_TypeTextBox.Enter, TNG_TypeTextBox.DoubleClick
        ' Each pick-list box opens its list on Enter and on DoubleClick, but only when opensList
        ' returns True. Otherwise nothing is shown.
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_Type")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_HandlerTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_HandlerTextBox.Enter, TNG_HandlerTextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_Handler")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_K9TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_K9TextBox.Enter, TNG_K9TextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_K9")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_DistrictTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_DistrictTextBox.Enter, TNG_DistrictTextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_District")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_GroundCondTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_GroundCondTextBox.Enter, TNG_GroundCondTextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_GroundCond")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_Weather1TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_Weather1TextBox.Enter, TNG_Weather1TextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_Weather1")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_Weather2TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_Weather2TextBox.Enter, TNG_Weather2TextBox.DoubleClick
        If Not opensList(sender, e) Then Exit Sub
        Try
            showLookUp("TNG_Weather2")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAutoNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoNumber.Click
        Try
            ' Like the usage number ("U-"), from the user's initials and the date and time.
            TNG_AgyNumberTextBox.Text = "T-" & Mid(AgyInfo(2), 1, 2) & Mid(CStr(Year(Now)), 3, 2) & CStr(Month(Now)) & CStr(Microsoft.VisualBasic.Day(Now)) & CStr(Hour(Now)) & CStr(Minute(Now)) & CStr(Second(Now))
            ' Focus moves on to the start time, the next field to fill.
            TNG_StartTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '################################ ACTIVITIES ################################

    ''' <summary>
    ''' Entering the activities tab saves, so activities attach to a stored record.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ' When waitForTabSwitch returns True this pass ends without saving.
        If waitForTabSwitch(sender, e, AddressOf TabPage2_Enter) Then Exit Sub
        Try
            ' PerformClick runs the save item's own click handler, the same as the user clicking
            ' it.
            Me.TrainingBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the record, opens TngActs on it (myGuid), then shows its activities and saves again so
    ''' Act Present follows them.
    ''' </summary>
    Private Sub btnNewAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewAct.Click, TrainingactsDataGridView.DoubleClick, ViewActivityRecordsToolStripMenuItem.Click
        Try
            ' The record is saved first. The activity form opens only when errLevel is 0
            ' afterwards and the record has a TNG_ID to attach activities to.
            TrainingBindingNavigatorSaveItem.PerformClick()
            If errLevel = 0 And TNG_IDTextBox.Text <> "" Then
                ' myGuid is shared state that TngActs reads, so it is set before that form is
                ' created.
                myGuid = TNG_IDTextBox.Text
                Dim actForm As New TngActs
                actForm.ShowInTaskbar = False
                ' The modal dialog returns only after TngActs closes, so the reload below picks up
                ' whatever it stored.
                actForm.ShowDialog()
                ' The old activity rows are removed before FillByTngID reloads only this record's
                ' activities from the database.
                removeCurrentRows(TrainingactsBindingSource)
                TrainingactsTableAdapter.FillByTngID(Me.WELDEFENDataSet.trainingacts, myGuid)
                ' The second save lets the record reflect the activities it now has.
                TrainingBindingNavigatorSaveItem.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TrainingactsDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles TrainingactsDataGridView.UserDeletingRow
        Try
            ' No is the default button, so pressing Enter keeps the record.
            Dim ans As DialogResult = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ans = DialogResult.No Then
                ' Setting Cancel keeps the row in the grid, so UserDeletedRow does not run.
                e.Cancel = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the removed activity at once, then saves the record (Act Present).
    ''' </summary>
    Private Sub TrainingactsDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles TrainingactsDataGridView.UserDeletedRow
        Try
            ' Update sends the row's deletion to the database before the record itself is saved.
            TrainingactsTableAdapter.Update(Me.WELDEFENDataSet.trainingacts)
            TrainingBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected activity row in the database, for the record's handler or a blank
    ''' handler.
    ''' </summary>
    Private Sub mnuDeleteAct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteAct.Click
        Dim delCMD As New OleDbCommand
        Try
            ' Deletion goes ahead when the record's handler matches AgyInfo(3) or the handler box
            ' is blank. Everyone else gets the denial message.
            If AgyInfo(3) = TNG_HandlerTextBox.Text Or TNG_HandlerTextBox.Text = "" Then
                Dim MyAns As DialogResult
                MyAns = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                If MyAns = DialogResult.Yes Then
                    ' connectToDB is called before the command is given K9Connection, and the
                    ' connection is closed right after the delete.
                    connectToDB()
                    delCMD.Connection = K9Connection
                    ' OleDb binds "?" placeholders by position, so the parameter name added below
                    ' does not matter.
                    delCMD.CommandText = "DELETE * FROM trainingacts WHERE TngAct_ID = ?; "
                    ' The ID comes from the selected grid row's first text column, not from the
                    ' binding source.
                    delCMD.Parameters.AddWithValue("@TngAct_ID", If(CStr(Me.TrainingactsDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value), ""))
                    delCMD.ExecuteNonQuery()
                    K9Connection.Close()
                    ' The delete went straight to the database and bypassed the dataset, so the
                    ' activity rows are cleared and refilled from the database. The record is then
                    ' saved.
                    removeCurrentRows(TrainingactsBindingSource)
                    TrainingactsTableAdapter.FillByTngID(Me.WELDEFENDataSet.trainingacts, TNG_IDTextBox.Text)
                    TrainingBindingNavigatorSaveItem.PerformClick()
                Else
                    MessageBox.Show("Deletion aborted!", "CYDERIA 2006")
                End If
            Else
                MessageBox.Show("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", "CYDERIA 2006")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '################################ NARRATIVE ################################

    Private Sub btnClipBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClipBoard.Click
        Try
            ' An empty narrative shows no message and puts a notice sentence on the clipboard
            ' instead.
            If TNG_HandlerCommentsTextBox.Text <> "" Then
                Clipboard.SetDataObject(TNG_HandlerCommentsTextBox.Text)
                MessageBox.Show("The Narrative was successfully copied to the clipboard. Paste the data into another program by pressing 'Control-v' in the position where you would like to paste it.", "Data Copied Successfully")
            Else
                Clipboard.SetDataObject("No narrative information was copied to the clipboard.")
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSpellChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpellChecker.Click
        SpellOrGrammarCheck(True)
    End Sub

    Private Sub btnGrammerCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGrammerCheck.Click
        SpellOrGrammarCheck(False)
    End Sub

    ''' <summary>
    ''' Runs Word's spelling or grammar check on the narrative; the text goes to Word and back
    ''' through the clipboard.
    ''' </summary>
    Private Sub SpellOrGrammarCheck(ByVal blnSpellOnly As Boolean)
        ' objWord is declared outside the Try so the Finally can reach it and quit Word on every
        ' error path.
        Dim objWord As Object = Nothing
        Try
            ' The Finally still runs on this early exit, but objWord is Nothing, so it does
            ' nothing.
            If TNG_HandlerCommentsTextBox.Text = "" Then Exit Sub

            ' Creating Word's Application throws a COMException when Word is missing, which the
            ' first Catch reports.
            objWord = New Microsoft.Office.Interop.Word.Application
            Dim objDoc As Object = objWord.Documents.Add
            ' Word is kept hidden and moved far off screen, so the user sees only the check
            ' dialog.
            objWord.Visible = False
            objWord.WindowState = 0
            objWord.Top = -3000

            ' The narrative travels through the clipboard both ways, so whatever the user had
            ' copied before is replaced.
            Clipboard.SetDataObject(TNG_HandlerCommentsTextBox.Text)
            objDoc.Content.Paste()
            objDoc.Activate()
            If blnSpellOnly Then
                objDoc.CheckSpelling()
            Else
                objDoc.CheckGrammar()
            End If
            ' The checked text is copied back out of Word, and the box is updated only if the
            ' clipboard holds text afterwards.
            objDoc.Content.Copy()

            Dim iData As IDataObject = Clipboard.GetDataObject
            If iData.GetDataPresent(DataFormats.Text) Then
                TNG_HandlerCommentsTextBox.Text = CType(iData.GetData(DataFormats.Text), String)
            End If

            ' Marking the document saved lets Close run without Word asking to save it.
            objDoc.Saved = True
            objDoc.Close()
            objWord.Quit()
            ' Clearing objWord keeps the Finally from calling Quit a second time after a normal
            ' finish.
            objWord = Nothing

            ' The same message appears after a grammar check too.
            MessageBox.Show("The spelling check is complete.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Runtime.InteropServices.COMException
            MessageBox.Show("Microsoft Word must be installed for Spell/Grammar Check to run.", "Spell Checker")
        Catch ex As Exception
            MessageBox.Show("An error has occured.", "Spell Checker")
        Finally
            ' Quit(False) closes Word without saving changes when an error cut the normal path
            ' short.
            If objWord IsNot Nothing Then objWord.Quit(False)
        End Try
    End Sub

    '################################ REPORT AND FILES ################################

    ''' <summary>
    ''' The button's text is the state: "View Report" saves and shows this record's report in place
    ''' of the activities grid, "Close Report" puts the grid back.
    ''' </summary>
    Private Sub btnTngReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTngReport.Click
        Try
            ' Any button text other than these two does nothing.
            Select Case Me.btnTngReport.Text
                Case "View Report"
                    ' The save comes first so the report is filled from the stored record, not
                    ' from unsaved edits.
                    Me.TrainingBindingNavigatorSaveItem.PerformClick()
                    ' Constraints are turned off so filling the report table with its query
                    ' results is not rejected by the dataset's key or null rules.
                    Me.DsTngReport.EnforceConstraints = False
                    Me.DataTable1TableAdapter.FillByTngID(Me.DsTngReport.DataTable1, Me.TNG_IDTextBox.Text)
                    Me.ReportViewer1.RefreshReport()
                    Me.Label14.Visible = False
                    Me.ReportViewer1.Visible = True
                    ' A splitter distance of 0 gives the report the whole space, and closing
                    ' restores 321.
                    Me.SplitContainer1.SplitterDistance = 0
                    Me.btnTngReport.Text = "Close Report"
                    Me.TrainingactsDataGridView.Visible = False
                Case "Close Report"
                    Me.TrainingactsDataGridView.Visible = True
                    Me.ReportViewer1.Visible = False
                    Me.btnTngReport.Text = "View Report"
                    Me.SplitContainer1.SplitterDistance = 321
                    Me.Label14.Visible = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPictures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPictures.Click
        Try
            ' currForm and myGuid tell the viewer which record's files to show.
            currForm = "Training"
            myGuid = TNG_IDTextBox.Text
            Dim ImgView As New ImageViewer
            ImgView.ShowDialog()
            ' After the modal viewer closes, the count is refreshed, since files may have been
            ' added or removed.
            countItems()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the files attached to this record, e.g. 3 give "Files (3)".
    ''' </summary>
    Private Sub countItems()
        Try
            connectToDB()
            ' Only PicInfo rows with Pic_Process 'Training' and Pic_Misc equal to this record's ID
            ' are counted.
            Dim countCMD As New OleDbCommand("SELECT COUNT(*) from PicInfo WHERE Pic_Process = 'Training' AND Pic_Misc = ?", K9Connection)
            countCMD.Parameters.AddWithValue("@Pic_Misc", TNG_IDTextBox.Text)
            ' ExecuteScalar returns an Object, which the concatenation below turns into text.
            Dim thecount As Object = countCMD.ExecuteScalar()
            K9Connection.Close()
            btnPictures.Text = "Files (" & thecount & ")"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
