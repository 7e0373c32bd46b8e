' Backs the usage form's pick-list boxes, its depart, arrive and clear time boxes, its report
' toggle and its activity grid. Each pick-list box puts a key in the shared gpass field and then
' opens a modal LookUp dialog. The Enter handlers first ask opensList whether to open it; the
' double-click handlers open it every time. Each time box keeps its text in TimeChange on Enter,
' and its Leave handler checks that text against the new text before calling updateTime, then
' clears TimeChange. The calendar buttons set CalSender to name the box being edited, and then
' show Panel1 with its two masked boxes filled.
Imports Microsoft.Office.Interop.Word
Imports Oracle.DataAccess.Client
Imports Microsoft.Reporting.WinForms
Partial Public Class UseForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Double-clicking opens the district list even when opensList would refuse it on Enter, so the
    ''' user can still reach the list.
    ''' </summary>
    Private Sub USE_DistrictTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_DistrictTextBox.DoubleClick
        Try
            ' gpass is set before the LookUp form is created, so it already holds this key when
            ' the new dialog is constructed and shown.
            gpass = "UseDistrict"
            Dim lookoutform As New LookUp
            ' ShowDialog blocks until the user closes the list, so nothing else on this form runs
            ' while the list is open.
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub USE_DistrictTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_DistrictTextBox.Enter
        ' When opensList returns False, the box just takes focus and no dialog opens; it gets the
        ' same sender and event arguments the handler received.
        If Not opensList(sender, e) Then Exit Sub
        Try
            gpass = "UseDistrict"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the district box, with the key UseGroundCond.
    ''' </summary>
    Private Sub USE_GroundCondTextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_GroundCondTextBox.DoubleClick
        Try
            gpass = "UseGroundCond"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_GroundCondTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_GroundCondTextBox.Enter
        ' The gate comes before the Try, so an exception thrown by opensList is not caught by this
        ' handler's error message.
        If Not opensList(sender, e) Then Exit Sub
        Try
            gpass = "UseGroundCond"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The two weather boxes use different keys, UseWeather1 and UseWeather2, so each one opens its
    ''' own list.
    ''' </summary>
    Private Sub USE_Weather1TextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_Weather1TextBox.DoubleClick
        Try
            gpass = "UseWeather1"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_Weather1TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_Weather1TextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            gpass = "UseWeather1"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Double-click opens the second weather list whether or not opensList would allow it.
    ''' </summary>
    Private Sub USE_Weather2TextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_Weather2TextBox.DoubleClick
        Try
            gpass = "UseWeather2"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub USE_Weather2TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_Weather2TextBox.Enter
        If Not opensList(sender, e) Then Exit Sub
        Try
            gpass = "UseWeather2"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' The K9 box follows the same pattern with the key UseK9; its Enter handler comes later in
    ''' this file.
    ''' </summary>
    Private Sub USE_K9TextBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_K9TextBox.DoubleClick
        Try
            gpass = "UseK9"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the form's data for the record that myGuid identifies; the mode is chosen by the
    ''' shared InfoPass value.
    ''' </summary>
    Private Sub FillMe()
        Try
            Select Case InfoPass
                Case "new"
                    ' InfoPass is switched to selected before the add button is clicked, so any
                    ' code that runs during that click and reads InfoPass already sees selected
                    ' and not new.
                    InfoPass = "selected"

                    btnAddUsage.PerformClick()
                Case Else

                    ' Any InfoPass value other than new, including an empty one, loads the
                    ' existing USEMain row that matches myGuid.
                    USEMainTableAdapter.FillBySelection(Me.WELDEFENDataSet.USEMain, myGuid)
            End Select

            ' These fills run in both cases: activities are filtered by myGuid, while suspects,
            ' vehicles and agency info are loaded in full.
            UsageactsTableAdapter.FillByUsageID(Me.WELDEFENDataSet.usageacts, myGuid)
            Me.SuspectsTableAdapter.Fill(Me.WELDEFENDataSet.suspects)
            Me.VehiclesTableAdapter.Fill(Me.WELDEFENDataSet.vehicles)
            Me.AgencyInfoTableAdapter.Fill(Me.WELDEFENDataSet.AgencyInfo)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try

    End Sub

    Private Sub TabPage2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Enter
        ' When waitForTabSwitch returns True, the handler stops here; it receives this handler's
        ' own address so that it can call it again later.
        If waitForTabSwitch(sender, e, AddressOf TabPage2_Enter) Then Exit Sub
        Try

            ' Entering the second tab saves the record by clicking the navigator's save item, so
            ' the record is saved before that tab's content is used.
            Me.UsageBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    Private Sub USE_ArriveTimeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_ArriveTimeTextBox.Enter
        Try
            ' Keeps the text as it was on entry; the Leave handler calls updateTime only if the
            ' text differs from this value.
            TimeChange = Me.USE_ArriveTimeTextBox.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    ''' <summary>
    ''' Opens the date panel for the depart box. CalSender set to depart records which box the panel
    ''' is editing.
    ''' </summary>
    Private Sub btnUdateCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUdateCal.Click
        Try


            CalSender = "depart"
            ' All three calendar buttons give the panel the same height of 189 and show the time
            ' box and its label.
            Me.Panel1.Height = 189
            Me.Panel1.Visible = True
            Me.MaskedTextBox2.Visible = True
            Me.Label18.Visible = True
            If IsDate(USE_DepartTimeTextBox.Text) Then

                ' The masks are cleared before the text is written, so the formatted strings are
                ' placed without any input mask applied to them.
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                ' Year returns an Integer and "1900" is compared as a number, so a parsed date
                ' such as 1/1/1899 shows today's date in the date box.
                If Year(CDate(USE_DepartTimeTextBox.Text)) < "1900" Then

                    MaskedTextBox1.Text = Format(DateTime.Now, "Short date")

                Else
                    MaskedTextBox1.Text = Format(USE_DepartTimeTextBox.Text, "Short date")

                End If

                ' The time box still takes its time from the field itself, even when the date box
                ' was set to today.
                MaskedTextBox2.Text = Format(USE_DepartTimeTextBox.Text, "Short time")
            Else
                ' With no valid date in the field, both boxes are emptied and then filled with the
                ' current date and time.
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = ""
                MaskedTextBox2.Text = ""
                MaskedTextBox1.Text = Format(DateAndTime.Now, "Short date")
                MaskedTextBox2.Text = Format(DateAndTime.Now, "Short time")

            End If

            Label6.Text = "Select the date and time on which the usage was dispatched. This also sets the usage date itself."
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try


    End Sub

    ''' <summary>
    ''' Same panel setup as the depart button, but for the arrive box; the help label is set before
    ''' the boxes are filled.
    ''' </summary>
    Private Sub btnAtimeCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtimeCal.Click
        Try


            CalSender = "arrive"

            Me.Panel1.Height = 189
            Me.Panel1.Visible = True
            Me.MaskedTextBox2.Visible = True
            Me.Label18.Visible = True
            Me.Label6.Text = "Select the date on which you arrived at the call."
            If IsDate(USE_ArriveTimeTextBox.Text) Then
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                ' Year is an Integer and "1900" is compared as a number, so an arrive date with a
                ' year below 1900 shows today's date in the date box.
                If Year(CDate(USE_ArriveTimeTextBox.Text)) < "1900" Then

                    MaskedTextBox1.Text = Format(DateTime.Now, "Short date")

                Else
                    MaskedTextBox1.Text = Format(USE_ArriveTimeTextBox.Text, "Short date")

                End If

                MaskedTextBox2.Text = Format(USE_ArriveTimeTextBox.Text, "Short time")
            Else
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = ""
                MaskedTextBox2.Text = ""
                MaskedTextBox1.Text = Format(DateAndTime.Now, "Short date")
                MaskedTextBox2.Text = Format(DateAndTime.Now, "Short time")


            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try


    End Sub

    ''' <summary>
    ''' Same setup for the clear box, with CalSender set to clear.
    ''' </summary>
    Private Sub btnCtimeCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCtimeCal.Click
        Try

            CalSender = "clear"
            Me.Panel1.Height = 189
            Me.Panel1.Visible = True
            Me.MaskedTextBox2.Visible = True
            Me.Label18.Visible = True
            Me.Label6.Text = "Select the date on which you were clear from this call."
            If IsDate(USE_ClearTimeTextBox.Text) Then
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                ' Clear dates with a year below 1900 show today's date in the date box, while the
                ' time box keeps the field's own time.
                If Year(CDate(USE_ClearTimeTextBox.Text)) < "1900" Then

                    MaskedTextBox1.Text = Format(DateTime.Now, "Short date")

                Else
                    MaskedTextBox1.Text = Format(USE_ClearTimeTextBox.Text, "Short date")

                End If

                MaskedTextBox2.Text = Format(USE_ClearTimeTextBox.Text, "Short time")
            Else
                MaskedTextBox1.Mask = ""
                MaskedTextBox2.Mask = ""
                MaskedTextBox1.Text = ""
                MaskedTextBox2.Text = ""
                MaskedTextBox1.Text = Format(DateAndTime.Now, "Short date")
                MaskedTextBox2.Text = Format(DateAndTime.Now, "Short time")

            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try



    End Sub
    ''' <summary>
    ''' Validates the arrive box, makes sure the usage date box holds a date, and calls updateTime
    ''' only if the arrive text changed since Enter.
    ''' </summary>
    Private Sub USE_ArriveTimeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_ArriveTimeTextBox.Leave
        Try

            ' Non-empty text that is not a date shows a message and reopens the panel, but the
            ' handler keeps going after that.
            If Me.USE_ArriveTimeTextBox.Text <> "" And IsDate(USE_ArriveTimeTextBox.Text) = False Then

                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                Me.btnAtimeCal.PerformClick()

            End If


            ' A usage date box that is empty or does not hold a date is filled with today's short
            ' date.
            If IsDate(USE_DateTextBox.Text) = False Then

                USE_DateTextBox.Text = Format(DateTime.Now, "Short Date")
                Dim data As Date = CDate(USE_DateTextBox.Text)

            Else
                Dim data As Date = CDate(USE_DateTextBox.Text)


            End If
            ' Example: the box held 3/4/2021 10:00 AM on Enter and still holds it on Leave, so
            ' updateTime is not called.
            If TimeChange <> Me.USE_ArriveTimeTextBox.Text Then
                ' updateTime runs only for text that is not empty and reads as a date.
                If Me.USE_ArriveTimeTextBox.Text <> "" And IsDate(USE_ArriveTimeTextBox.Text) = True And IsDBNull(USE_ArriveTimeTextBox.Text) = False Then
                    updateTime()

                End If
            End If

            ' When the entry reads as midnight, it is written again as its date and the midnight
            ' time, so the box shows its time. For example, a bare date such as 3/4/2021 becomes
            ' 3/4/2021 12:00 AM.
            If Me.USE_ArriveTimeTextBox.Text <> "" And IsDate(USE_ArriveTimeTextBox.Text) = True And IsDBNull(USE_ArriveTimeTextBox.Text) = False Then
                Dim dated As Date = Format(Me.USE_ArriveTimeTextBox.Text, "Short time")
                If dated = CDate("12:00 AM") Then
                    Me.USE_ArriveTimeTextBox.Text = Format(CDate(Me.USE_ArriveTimeTextBox.Text), "Short date") & " " & Format(dated, "Short time")
                End If
            End If
            ' TimeChange is cleared so the next Enter on any time box stores a new starting value.
            TimeChange = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    Private Sub USE_ClearTimeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_ClearTimeTextBox.Enter
        Try

            TimeChange = Me.USE_ClearTimeTextBox.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the arrive Leave handler, applied to the clear box and its calendar button.
    ''' </summary>
    Private Sub USE_ClearTimeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_ClearTimeTextBox.Leave
        Try
            If Me.USE_ClearTimeTextBox.Text <> "" And IsDate(USE_ClearTimeTextBox.Text) = False Then

                ' Of the three Leave handlers, only this one sets noSelList to True before the
                ' message and the panel are shown.
                noSelList = True
                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                Me.btnCtimeCal.PerformClick()

            End If

            If IsDate(USE_DateTextBox.Text) = False Then

                USE_DateTextBox.Text = Format(DateTime.Now, "Short Date")
                Dim data As Date = CDate(USE_DateTextBox.Text)

            Else
                Dim data As Date = CDate(USE_DateTextBox.Text)


            End If
            ' The clear time goes to updateTime only if it changed since Enter and is a valid
            ' date.
            If TimeChange <> Me.USE_ClearTimeTextBox.Text Then
                If Me.USE_ClearTimeTextBox.Text <> "" And IsDate(USE_ClearTimeTextBox.Text) = True And IsDBNull(USE_ClearTimeTextBox.Text) = False Then
                    updateTime()

                End If
            End If

            ' A clear time that reads as midnight is written again as its short date and 12:00 AM,
            ' as in the arrive box.
            If Me.USE_ClearTimeTextBox.Text <> "" And IsDate(USE_ClearTimeTextBox.Text) = True And IsDBNull(USE_ClearTimeTextBox.Text) = False Then
                Dim dated As Date = Format(Me.USE_ClearTimeTextBox.Text, "Short time")
                If dated = CDate("12:00 AM") Then
                    Me.USE_ClearTimeTextBox.Text = Format(CDate(Me.USE_ClearTimeTextBox.Text), "Short date") & " " & Format(dated, "Short time")
                End If
            End If
            ' Cleared here too, so a value stored by one time box is never compared with another
            ' box's text.
            TimeChange = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    Private Sub USE_DepartTimeTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_DepartTimeTextBox.Enter
        Try

            TimeChange = Me.USE_DepartTimeTextBox.Text
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    ''' <summary>
    ''' Same steps for the depart box; invalid text reopens the panel through the depart calendar
    ''' button.
    ''' </summary>
    Private Sub USE_DepartTimeTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USE_DepartTimeTextBox.Leave
        Try

            If Me.USE_DepartTimeTextBox.Text <> "" And IsDate(USE_DepartTimeTextBox.Text) = False Then

                MessageBox.Show("Please select a valid date and time from the date selection panel.")
                Me.btnUdateCal.PerformClick()

            End If

            If IsDate(USE_DateTextBox.Text) = False Then

                USE_DateTextBox.Text = Format(DateTime.Now, "Short Date")
                Dim data As Date = CDate(USE_DateTextBox.Text)

            Else
                Dim data As Date = CDate(USE_DateTextBox.Text)


            End If

            ' updateTime is called only when the depart text differs from the value stored on
            ' Enter.
            If TimeChange <> Me.USE_DepartTimeTextBox.Text Then

                If Me.USE_DepartTimeTextBox.Text <> "" And IsDate(USE_DepartTimeTextBox.Text) = True And IsDBNull(USE_DepartTimeTextBox.Text) = False Then

                    updateTime()
                End If
            End If

            ' A depart time that reads as midnight is written again as its short date and 12:00
            ' AM.
            If Me.USE_DepartTimeTextBox.Text <> "" And IsDate(USE_DepartTimeTextBox.Text) = True And IsDBNull(USE_DepartTimeTextBox.Text) = False Then
                Dim dated As Date = Format(Me.USE_DepartTimeTextBox.Text, "Short time")
                If dated = CDate("12:00 AM") Then
                    Me.USE_DepartTimeTextBox.Text = Format(CDate(Me.USE_DepartTimeTextBox.Text), "Short date") & " " & Format(dated, "Short time")
                End If
            End If
            TimeChange = Nothing
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub
    ''' <summary>
    ''' The button's caption holds the state: View Report shows the report, Close Report hides it,
    ''' and any other caption does nothing.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try

            Select Case Me.btnReport.Text
                Case "View Report"
                    ' Constraint checks are turned off before the fill, so rows that break the
                    ' report dataset's constraints do not make it throw.
                    Me.DsTngReport.EnforceConstraints = False
                    ' The report rows are filtered by the text in the ID box.
                    Me.UsageReportDataTableAdapter.Fill(Me.DsTngReport.UsageReportData, Me.USE_IDTextBox.Text)
                    Me.ReportViewer1.RefreshReport()
                    Me.Label14.Visible = False
                    Me.ReportViewer1.Visible = True
                    ' A splitter distance of 0 gives the report nearly all of the split area;
                    ' closing the report sets it back to 300.
                    Me.SplitContainer1.SplitterDistance = 0
                    Me.btnReport.Text = "Close Report"

                    Me.UsageactsDataGridView.Visible = False
                    Me.btnReport.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText


                ' Closing does not reset DisplayStyle, so the button stays in ImageAndText mode
                ' after the first time the report is opened.
                Case "Close Report"
                    Me.UsageactsDataGridView.Visible = True
                    Me.ReportViewer1.Visible = False
                    Me.btnReport.Text = "View Report"
                    Me.SplitContainer1.SplitterDistance = 300
                    Me.Label14.Visible = True
            End Select

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    Private Sub USE_K9TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles USE_K9TextBox.Enter
        ' The K9 list obeys the same opensList gate as the other pick-list boxes.
        If Not opensList(sender, e) Then Exit Sub
        Try
            gpass = "UseK9"
            Dim lookoutform As New LookUp
            lookoutform.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the UseAct dialog for this record's activities.
    ''' </summary>
    Private Sub UsageactsDataGridView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsageactsDataGridView.DoubleClick
        Try

            Dim addact As New UseAct
            ' myGuid is set to the current ID before the dialog opens, so the dialog starts with
            ' this record's ID already in place.
            myGuid = Me.USE_IDTextBox.Text
            addact.ShowDialog()
            ' ShowDialog blocks, so these two lines run only after the UseAct dialog has closed.
            addact.ShowInTaskbar = False
            addact.BtnBeginEdit.Focus()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)


        End Try
    End Sub

    ''' <summary>
    ''' Runs only for rows the user confirmed in UserDeletingRow. Any exception here is swallowed
    ''' without a message.
    ''' </summary>
    Private Sub UsageactsDataGridView_UserDeletedRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles UsageactsDataGridView.UserDeletedRow
        Try
            ' The record's save writes USEMain alone, and reloads the activities.
            Me.UsageactsTableAdapter.Update(Me.WELDEFENDataSet.usageacts)
            Me.UsageBindingNavigatorSaveItem.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UsageactsDataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles UsageactsDataGridView.UserDeletingRow
        Try
            ' The second button, No, is the default, so pressing Enter keeps the row.
            Dim ans As String = MessageBox.Show("Are you sure you want to delete the selected record?", "**DELETION WARNING**", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If ans = vbNo Then
                ' Cancelling stops the grid from removing the row, so UserDeletedRow is not raised
                ' and nothing is written.
                e.Cancel = True

            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
