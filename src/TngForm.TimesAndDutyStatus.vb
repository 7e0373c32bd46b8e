Partial Public Class TngForm
    Inherits System.Windows.Forms.Form

    '################################ DATE AND TIME PANEL ################################
    ' CalSender tells the panel's buttons which box it serves: "TngDate", "start" or "finish".

    Private Sub btnTngDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTngDate.Click
        Try
            CalSender = "TngDate"
            Panel1.Height = 189
            Panel1.Visible = True
            MaskedTextBox2.Visible = False
            Label18.Visible = False
            MaskedTextBox1.Mask = ""
            If IsDate(TNG_DateTextBox.Text) Then
                MaskedTextBox1.Text = Format(CDate(TNG_DateTextBox.Text), "Short date")
            Else
                MaskedTextBox1.Text = Format(Now, "Short date")
            End If
            Label6.Text = "Select the date of the training session."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnAtimeCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtimeCal.Click
        Try
            CalSender = "start"
            openTimePanel(TNG_StartTextBox.Text)
            Label6.Text = "Select the date and time on which the training began. This also sets the training date itself."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCtimeCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtimeCal.Click
        Try
            CalSender = "finish"
            openTimePanel(TNG_FinishTextBox.Text)
            Label6.Text = "Select the date and time on which the training ended."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the panel with date and time boxes showing the box's date and time, or now.
    ''' </summary>
    Private Sub openTimePanel(ByVal boxText As String)
        Panel1.Height = 189
        Panel1.Visible = True
        MaskedTextBox2.Visible = True
        Label18.Visible = True
        MaskedTextBox1.Mask = ""
        MaskedTextBox2.Mask = ""
        If IsDate(boxText) AndAlso Year(CDate(boxText)) >= 1900 Then
            MaskedTextBox1.Text = Format(CDate(boxText), "Short date")
            MaskedTextBox2.Text = Format(CDate(boxText), "HH:mm")
        ElseIf IsDate(TNG_DateTextBox.Text) Then
            MaskedTextBox1.Text = Format(CDate(TNG_DateTextBox.Text), "Short date")
            MaskedTextBox2.Text = Format(DateTime.Now, "HH:mm")
        Else
            MaskedTextBox1.Text = Format(DateTime.Now, "Short date")
            MaskedTextBox2.Text = Format(DateTime.Now, "HH:mm")
        End If
    End Sub

    Private Sub MonthCalendar1_DateChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateChanged, MonthCalendar1.DateSelected
        Try
            MaskedTextBox1.Mask = ""
            MaskedTextBox1.Text = Format(MonthCalendar1.SelectionRange.Start, "Short date")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MaskedTextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox1.Enter
        Try
            ' The mask is set only while the user types.
            MaskedTextBox1.Mask = "00/00/00"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MaskedTextBox2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox2.Enter
        Try
            MaskedTextBox2.Mask = "00:00"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the panel's date (and time) into the box named by CalSender; a start also sets the
    ''' training date. A box that does not read as a date falls back to the calendar's date and now.
    ''' </summary>
    Private Sub BbtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BbtnOk.Click
        Try
            Dim datePart As String = MaskedTextBox1.Text
            If Not IsDate(datePart) Then
                datePart = Format(MonthCalendar1.SelectionRange.Start, "Short date")
            End If
            Dim timePart As String = MaskedTextBox2.Text
            If Not IsDate(timePart) Then
                timePart = Format(DateTime.Now, "HH:mm")
            End If
            Dim picked As String = Format(CDate(datePart & " " & timePart), "g")
            Select Case CalSender
                Case "TngDate"
                    TNG_DateTextBox.Text = Format(CDate(datePart), "Short date")
                    MaskedTextBox2.Visible = True
                    TNG_StartTextBox.Focus()
                Case "start"
                    TNG_DateTextBox.Text = Format(CDate(datePart), "Short date")
                    TNG_StartTextBox.Text = picked
                    TNG_FinishTextBox.Focus()
                Case "finish"
                    TNG_FinishTextBox.Text = picked
                    TNG_FinishTextBox.Focus()
            End Select
            Panel1.Height = 17
            Panel1.Visible = False
            updateTime()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Panel1.Height = 17
            Panel1.Visible = False
            Select Case CalSender
                Case "TngDate"
                    TNG_DateTextBox.Focus()
                Case "start"
                    TNG_StartTextBox.Focus()
                Case "finish"
                    TNG_FinishTextBox.Focus()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '################################ TOTAL TIME ################################

    ''' <summary>
    ''' Total hours run from start to finish, e.g. 14:10 to 16:25 gives 2.25; a finish before the
    ''' start gives 0. The total goes to the compensated or, for off duty uncompensated, the
    ''' uncompensated time.
    ''' </summary>
    Private Sub updateTime()
        Try
            If Not IsDate(TNG_StartTextBox.Text) Or Not IsDate(TNG_FinishTextBox.Text) Then
                Exit Sub
            End If
            Dim dteStart As Date = CDate(TNG_StartTextBox.Text)
            Dim dteFinish As Date = CDate(TNG_FinishTextBox.Text)
            If dteFinish >= dteStart Then
                TNG_TotalTimeTextBox.Text = Math.Round(dteFinish.Subtract(dteStart).TotalHours, 2).ToString
            Else
                TNG_TotalTimeTextBox.Text = "0"
            End If
            If RbOffNonComp.Checked Then
                TNG_CompTimeTextBox.Text = "0"
                TNG_NonCompTextBox.Text = TNG_TotalTimeTextBox.Text
            Else
                TNG_CompTimeTextBox.Text = TNG_TotalTimeTextBox.Text
                TNG_NonCompTextBox.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUpdate.LinkClicked
        Try
            updateTime()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_DateTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_DateTextBox.Leave
        Try
            ' A blank date is left to the save check; other text that is not a date opens the panel.
            If TNG_DateTextBox.Text <> "" And Not IsDate(TNG_DateTextBox.Text) Then
                MessageBox.Show("Please select a valid date from the date selection panel.")
                btnTngDate.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The text on entry is kept in TimeChange, so that Leave recalculates only on a real change.
    ''' </summary>
    Private Sub TNG_StartTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_StartTextBox.Enter, TNG_FinishTextBox.Enter
        Try
            TimeChange = CType(sender, TextBox).Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TNG_StartTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_StartTextBox.Leave
        timeLeave(TNG_StartTextBox, btnAtimeCal)
    End Sub

    Private Sub TNG_FinishTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_FinishTextBox.Leave
        timeLeave(TNG_FinishTextBox, btnCtimeCal)
    End Sub

    ''' <summary>
    ''' An empty time is allowed; other text that is not a date opens the panel. The training date
    ''' falls back to today, and a changed valid time updates the total.
    ''' </summary>
    Private Sub timeLeave(ByVal timeBox As TextBox, ByVal calButton As Button)
        Try
            If timeBox.Text <> "" And Not IsDate(timeBox.Text) Then
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                calButton.PerformClick()
            End If
            If Not IsDate(TNG_DateTextBox.Text) Then
                TNG_DateTextBox.Text = Format(DateTime.Now, "Short Date")
            End If
            If TimeChange <> timeBox.Text And IsDate(timeBox.Text) Then
                updateTime()
            End If
            TimeChange = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '################################ COMPENSATION AND MILEAGE ################################

    ''' <summary>
    ''' Comp time that is not numeric or exceeds the total falls back to the total; the rest is
    ''' uncompensated. Example: total 6 and comp 2.5 give uncompensated 3.5.
    ''' </summary>
    Private Sub TNG_CompTimeTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TNG_CompTimeTextBox.Leave
        Try
            If Not IsNumeric(TNG_CompTimeTextBox.Text) Then
                TNG_CompTimeTextBox.Text = TNG_TotalTimeTextBox.Text
            End If
            If Val(TNG_CompTimeTextBox.Text) > Val(TNG_TotalTimeTextBox.Text) Then
                TNG_CompTimeTextBox.Text = TNG_TotalTimeTextBox.Text
            End If
            TNG_NonCompTextBox.Text = Val(TNG_TotalTimeTextBox.Text) - Val(TNG_CompTimeTextBox.Text)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Duty status 1 on duty, 2 off duty compensated, 3 off duty uncompensated. A button set to
    ''' the status a record already holds (a record being shown) keeps the record's split.
    ''' </summary>
    Private Sub RbOnduty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOnduty.CheckedChanged
        Try
            If RbOnduty.Checked And TNG_DutyStatTextBox.Text <> "1" Then
                TNG_DutyStatTextBox.Text = "1"
                TNG_CompTimeTextBox.Text = TNG_TotalTimeTextBox.Text
                TNG_NonCompTextBox.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RbOffComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOffComp.CheckedChanged
        Try
            If RbOffComp.Checked And TNG_DutyStatTextBox.Text <> "2" Then
                TNG_DutyStatTextBox.Text = "2"
                TNG_CompTimeTextBox.Text = TNG_TotalTimeTextBox.Text
                TNG_NonCompTextBox.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RbOffNonComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbOffNonComp.CheckedChanged
        Try
            If RbOffNonComp.Checked And TNG_DutyStatTextBox.Text <> "3" Then
                TNG_DutyStatTextBox.Text = "3"
                TNG_NonCompTextBox.Text = TNG_TotalTimeTextBox.Text
                TNG_CompTimeTextBox.Text = "0"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the duty status of the record now current, clears old error marks and counts its files.
    ''' </summary>
    Private Sub TrainingBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingBindingSource.PositionChanged
        Try
            Select Case Val(TNG_DutyStatTextBox.Text)
                Case 1
                    RbOnduty.Checked = True
                Case 2
                    RbOffComp.Checked = True
                Case 3
                    RbOffNonComp.Checked = True
            End Select
            ErrorProvider1.Clear()
            'not while Module1 builds its copy of the form, before the database paths are set
            If Me.IsHandleCreated Then countItems()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the activities of the current record (see TngForm_Load), also once a new record's
    ''' TNG_ID is written into it.
    ''' </summary>
    Private Sub TrainingBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingBindingSource.CurrentItemChanged
        Try
            filterByCurrent(TrainingBindingSource, "TNG_ID", TrainingactsBindingSource)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Val reads a blank box as 0. Example: starting 10234 and ending 10290 give 56.
    ''' </summary>
    Private Sub TNG_StartMilesTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TNG_StartMilesTextBox.TextChanged, TNG_EndMilesTextBox.TextChanged
        Try
            TNG_TotalMilesTextBox.Text = Val(TNG_EndMilesTextBox.Text) - Val(TNG_StartMilesTextBox.Text)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handler training only means no K-9 took part: the K-9 reads "N/A" and gets the user's K-9
    ''' back when the box is cleared.
    ''' </summary>
    Private Sub TNG_HandlerTrainingCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TNG_HandlerTrainingCheckBox.CheckedChanged
        Try
            If TNG_HandlerTrainingCheckBox.CheckState = CheckState.Checked Then
                TNG_K9TextBox.Text = "N/A"
            ElseIf TNG_HandlerTrainingCheckBox.CheckState = CheckState.Unchecked And TNG_K9TextBox.Text = "N/A" Then
                TNG_K9TextBox.Text = AgyInfo(5)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
