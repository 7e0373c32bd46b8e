' Training records are loaded by several filter modes, and the form toggles between a grid and a
' printable report. Each setup routine writes a mode tag into AgyInfo(19) and shows or enables the
' combo boxes that mode needs. The matching query routine reads its criteria from other AgyInfo
' slots and refills WELDEFENDataSet.training through TrainingTableAdapter. When reportOpen is set,
' the query routine also refreshes the report. The compensation menu toggles reportOpen, and the
' duplicate menu passes the selected row's id through myGuid to a dialog.
Imports Microsoft.Win32
Partial Public Class Training
    Inherits System.Windows.Forms.Form

    Private Sub TypeSelectedYear()
        Try
            ' Val returns 0 for non-numeric text, so a year like "abc" fails the check and nothing
            ' happens. A year such as "2005" passes because it is above 1950 and not later than
            ' the current year.
            If Val(AgyInfo(22)) > 1950 And Val(AgyInfo(22)) <= DateAndTime.Year(Now()) Then

          
                ' Arguments are type AgyInfo(21), year AgyInfo(22) and handler AgyInfo(20), in
                ' that order.
                TrainingTableAdapter.FillByTypeYear(WELDEFENDataSet.training, AgyInfo(21), AgyInfo(22), AgyInfo(20))
                ' When the report is showing, ReportFiller rebuilds it from the refilled table so
                ' the report and grid stay in step.
                If reportOpen = True Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Usage records of Type " & AgyInfo(21) & " for " & AgyInfo(20) & " for " & AgyInfo(22)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' This sets up type, year and handler filtering, all three lists visible, and then fills each
    ''' list.
    ''' </summary>
    Private Sub setupTypeSelYear()
        Try
            AgyInfo(19) = "ByTypeSelYear"
            CboSelList.Visible = True
            cboSecondList.Visible = True
            cboSecondList.Enabled = True
            cboThirdlist.Visible = True
            cboThirdlist.Enabled = True
            fillYearList()
            fillTngTypes()
            fillThirdHandlerList()

            ' This runs after the lists are filled and overrides the Enabled = True set above.
            ' When AgyInfo(4) is "1", the handler list stays visible but locked.
            If AgyInfo(4) = "1" Then
                cboThirdlist.Enabled = False
            Else
                cboThirdlist.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' This mode needs no criteria, so every selection list is hidden.
    ''' </summary>
    Private Sub setupAllToday()
        Try
            AgyInfo(19) = "AllToday"
            CboSelList.Visible = False
            cboSecondList.Visible = False
            cboThirdlist.Visible = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    Private Sub AllToday()
        Try
            ' Now.Date drops the time of day, so the filter uses midnight of the current date.
            TrainingTableAdapter.FillByDate(WELDEFENDataSet.training, Now.Date)
            If reportOpen = True Then
                ReportFiller()
            End If
            K9Main.lblStatus.Text = "Displaying all Training records for today's date. " & CboSelList.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Only the second list is shown here. The first list is emptied as well as hidden so its old
    ''' entries cannot carry into this mode.
    ''' </summary>
    Private Sub setupAllByEnteredDate()
        Try
            AgyInfo(19) = "ByEnteredDate"
            cboSecondList.Visible = True
            cboSecondList.Enabled = True

            CboSelList.Visible = False
            CboSelList.Items.Clear()
            cboThirdlist.Visible = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ByEnteredDate()
        Dim valid As Date
        Try
            valid = Nothing

            ' IsDate guards the implicit string-to-Date conversion on the next line. Text that is
            ' not a date leaves the current table contents untouched, with no message.
            If IsDate(AgyInfo(21)) = True Then
                valid = AgyInfo(21)


                TrainingTableAdapter.FillByDate(WELDEFENDataSet.training, valid)
                If reportOpen = True Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & valid.ToString & ". "
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' This sets up filtering by date plus handler. The second list is emptied so that choices left
    ''' over from an earlier mode do not remain.
    ''' </summary>
    Private Sub setupEnteredDateSelHandler()
        Try
            AgyInfo(19) = "ByEnteredDateByHandler"
            CboSelList.Visible = True
            CboSelList.Enabled = True
            cboSecondList.Visible = True
            cboSecondList.Items.Clear()
            cboSecondList.Enabled = True
            cboThirdlist.Visible = False
            fillHandlerList()
            ' As in the type and year setup, AgyInfo(4) equal to "1" locks the handler list after
            ' it has been filled.
            If AgyInfo(4) = "1" Then
                CboSelList.Enabled = False
            Else
                CboSelList.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ByEnteredDateByHandler()
        Try
            Dim valid As Date
            valid = Nothing
            If IsDate(AgyInfo(21)) = True Then
                valid = AgyInfo(21)

                ' The date in AgyInfo(21) and the handler in AgyInfo(20) are both required. An
                ' invalid date skips the refill entirely.
                TrainingTableAdapter.FillByDateHandler(WELDEFENDataSet.training, valid, AgyInfo(20))
                If reportOpen = True Then
                    ReportFiller()
                End If
                K9Main.lblStatus.Text = "Displaying all Training records for " & AgyInfo(20) & " on " & valid
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub TrainingCompensationSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingCompensationSummaryToolStripMenuItem.Click

        Try
            ' The button caption serves as the toggle state: "View Report" opens the report and
            ' "Close Report" returns to the grid.
            Select Case btnPreview.Text
                Case "View Report"
                    Me.Cursor = Cursors.WaitCursor
                    ' DoEvents lets the wait cursor paint before the possibly slow report fill
                    ' starts.
                    Application.DoEvents()


                    ' reportOpen is set before the fill so that later filter queries know to
                    ' refresh the report too.
                    reportOpen = True
                    ReportFiller()
                    ReportViewer9.Visible = True
                    ReportViewer9.Dock = DockStyle.Fill
                    ReportViewer9.RefreshReport()
                    TrainingDataGridView.Visible = False
                    btnPreview.Text = "Close Report"
                    Label3.Text = "Printable listing of Training Records."
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                    ' New and Delete are disabled while the report is shown and re-enabled when it
                    ' closes.
                    btnNewTng.Enabled = False
                    btnDelete.Enabled = False
                    Me.Cursor = Cursors.Default
                    Application.DoEvents()

                Case "Close Report"
                    reportOpen = False
                    ReportViewer9.Visible = False
                    TrainingDataGridView.Visible = True
                    btnPreview.Text = "View Report"
                    Label3.Text = "Training Compensation Summary"
                    btnPreview.DisplayStyle = ToolStripItemDisplayStyle.Image
                    btnNewTng.Enabled = True
                    btnDelete.Enabled = True
            End Select

        Catch ex As Exception
            ' If the caption never changed, opening failed partway, so the grid is restored and
            ' reportOpen is cleared.
            If btnPreview.Text = "View Report" Then
                reportOpen = False
                ReportViewer9.Visible = False
                TrainingDataGridView.Visible = True
            End If
            Me.Cursor = Cursors.Default
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The menu item and LinkLabel1 share this handler.
    ''' </summary>
    Private Sub DuplicateThisRecordToMultipleHanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DuplicateThisRecordToMultipleHanToolStripMenuItem.Click, LinkLabel1.Click
        Try

            ' If no row is current, CurrentRow is Nothing, and the exception falls to the catch,
            ' so the dialog never opens. The id is stored in myGuid before the dialog is shown.
            myGuid = TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value
            ' Using disposes the modal dialog once it closes.
            Using dupTng As New TrainingDuplicate
                dupTng.ShowDialog()
            End Using

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!- " & " " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
