' Handles the Usage form's menu choices and changes to the second combo box, which decide which
' usage records fill the USEMain table of the data set. Menu handlers call a setup routine, put
' starting values into the combo boxes and the shared AgyInfo array, and some run a query straight
' away. Later changes to the second combo box are routed by the mode string in AgyInfo(19) to a
' query routine. The query routines shown here take their parameters only from AgyInfo slots 20 to
' 22, fill the table through USEMainTableAdapter, set the status line on K9Main and refresh the
' report when reportOpen is set. Which slot holds the handler and which holds the year changes
' with the mode, so the slots must be set before a query routine runs, and every routine here
' catches its own exceptions and shows them in a message box.
Partial Public Class Usage
    Inherits System.Windows.Forms.Form

    Private Sub cboSecondList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSecondList.SelectedIndexChanged
        'change for different showing
        ' these routines will run when the second combobox is changed to a new selection

        Try
            ' AgyInfo(19) holds the current view mode, and each case reads the second list's text
            ' differently, as a handler name, a year or a month; a mode with no matching case
            ' leaves the records as they are.
            Select Case AgyInfo(19)
                Case "TypeThisMonth"
                    ' An empty box or the prompt text falls back to AgyInfo(3), which the menu
                    ' handlers below also use as the default handler.
                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)

                    Else
                        ' "All Users" runs the unfiltered routine and exits so that the
                        ' single-handler query below does not run as well.
                        If cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            Call byTypeShowAllThisMonth()
                            Exit Sub
                        Else
                            AgyInfo(20) = cboSecondList.Text
                        End If
                    End If
                    Call bytypeThisMonth()

                Case "ByType"
                    If cboSecondList.Text = "Select a Handler" Or cboSecondList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)

                    Else
                        If cboSecondList.Text = "All Users" Then
                            AgyInfo(20) = "All Users"
                            Call byTypeShowAll()
                            Exit Sub
                        Else
                            AgyInfo(20) = cboSecondList.Text
                        End If
                    End If
                    Call byType()



                ' This case ignores the box text and leaves it to K9SelectedMonth to read its own
                ' inputs.
                Case "ByK9SelMonth"
                    Call K9SelectedMonth()

                Case "ByK9SelYear"
                    ' Only years after 1950 and up to the current year pass; for example "2005"
                    ' passes, while "1950", an empty box or non-numeric text (Val gives 0) do
                    ' nothing.
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(Date.Now) Then
                        AgyInfo(21) = cboSecondList.Text
                        Call K9SelectedYear()

                    End If
                    '*****************   By Handler *********************

                Case "ByHandlerSelYear"
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(Date.Now) Then
                        ' In this mode the roles swap: AgyInfo(20) holds the year and AgyInfo(21)
                        ' the handler, which is the order HandlerSelectedYear reads them in.
                        AgyInfo(20) = cboSecondList.Text
                        ' The handler comes from the first combo box, because the second one holds
                        ' the year in this mode.
                        If CboSelList.Text = "Select a Handler" Or CboSelList.Text = "" Then
                            AgyInfo(21) = AgyInfo(3)
                        Else
                            If CboSelList.Text = "All Users" Then
                                AgyInfo(21) = "All Users"
                                ' bySelYear is reached with AgyInfo(20) already holding the
                                ' validated year, the same slot the BySelYear case fills before it
                                ' calls bySelYear.
                                Call bySelYear()
                                Exit Sub
                            Else
                                AgyInfo(21) = CboSelList.Text
                            End If
                        End If
                        Call HandlerSelectedYear()
                    End If

                    '*****************   By Type   ********************
                Case "ByTypeSelYear"
                    ' The year is stored without checking; TypeSelectedYear applies the range
                    ' check itself, so an out-of-range year runs no query there.
                    AgyInfo(22) = cboSecondList.Text
                    ' AgyInfo(20) is not read from the box here; it keeps the handler set earlier,
                    ' by mnuTypeShowSelYear or another earlier step.
                    If AgyInfo(20) = "All Users" Then
                        Call byTypeSelYearAll()
                    Else
                        Call TypeSelectedYear()
                    End If


                Case "BySelMonth"
                    ' AgyInfo(22) takes the text even when it is not a date, but AgyInfo(20) and
                    ' the query are only updated for text that IsDate accepts.
                    AgyInfo(22) = cboSecondList.Text
                    If IsDate(cboSecondList.Text) Then
                        AgyInfo(20) = cboSecondList.Text
                        Call bySelMonth()
                    End If
                Case "BySelYear"
                    If Val(cboSecondList.Text) > 1950 And Val(cboSecondList.Text) <= Year(Date.Now) Then
                        AgyInfo(20) = cboSecondList.Text
                        Call bySelYear()
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub


    Private Sub mnuAllRecordsThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllRecordsThisMonth.Click
        Try
            ' The setup call comes first so the controls match the all-records mode before
            ' CurrentMonth lists the records.
            Call setupShowAllThisMonth()
            Call CurrentMonth()  'puts the records on the form in a list box from this month only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub mnuK9ShowSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuK9ShowSelYear.Click
        Try
            Call setupk9BySelYear() 'controls the availability of the options for this selection

            ' The year goes into both the box and AgyInfo(21), the slot the ByK9SelYear case
            ' fills, so a later query starts from the current year even if the box is left
            ' unchanged.
            cboSecondList.Text = Year(Date.Now)
            AgyInfo(21) = Year(Date.Now)
            CboSelList.Text = AgyInfo(5)
            ' AgyInfo(5) is used as both the shown selection and the stored value in AgyInfo(20).
            AgyInfo(20) = AgyInfo(5)
            Call fillYearList()
            Call fillK9List()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub mnuTypeShowSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeShowSelMonth.Click
        Try
            Call setupTypeSelMonth() 'controls the availability of the options - by type selected month

            ' The month text is built as the month number, a hyphen and the four-digit year, and
            ' no query is run until the second list changes.
            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            CboSelList.Text = "Select a Type"
            ' The handler goes into the third box and AgyInfo(20), the slot TypeSelectedMonth
            ' passes as its last query argument.
            cboThirdList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub mnuTypeShowSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTypeShowSelYear.Click
        Try
            Call setupTypeSelYear() 'controls the availability of the options - for show all by type selected by year

            cboSecondList.Text = Year(Date.Now)
            ' AgyInfo(22) is the year slot TypeSelectedYear checks, and the prompt text in the
            ' first box leaves the type to be chosen.
            AgyInfo(22) = Year(Date.Now)
            cboThirdList.Text = AgyInfo(3)
            AgyInfo(20) = AgyInfo(3)
            CboSelList.Text = "Select a Type"

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Turns the month text in AgyInfo(20) into a Date and passes its month number, the handler in
    ''' AgyInfo(21) and its year to FillByHandlerMonth.
    ''' </summary>
    Private Sub HandlerSelectedMonth()
        'called from the cboSecondList selected change if the main selection is Handler and AgyInfo(17) is a month vice year

        Try
            Dim dteThirdList As Date 'Third combo box date variable
            ' Text that IsDate rejects skips the fill, the status line and the report refresh, so
            ' the shown records stay as they were.
            dteThirdList = Nothing
            If IsDate(AgyInfo(20)) Then
                dteThirdList = AgyInfo(20)
                Me.USEMainTableAdapter.FillByHandlerMonth(Me.WELDEFENDataSet.USEMain, Month(dteThirdList), AgyInfo(21), Year(dteThirdList))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(21) & " for the month of " & AgyInfo(20)
                ' The report is only refilled while reportOpen is set, after the table already
                ' holds the new rows.
                If reportOpen Then ReportFiller()
            End If


        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Expects the year in AgyInfo(20) and the handler in AgyInfo(21), the layout the
    ''' ByHandlerSelYear case writes.
    ''' </summary>
    Private Sub HandlerSelectedYear()
        'called from the cboSecondList selected change if the main selection is Handler and AgyInfo(19) is a month vice year
        Try
            If Val(AgyInfo(20)) > 1950 And Val(AgyInfo(20)) <= Year(Date.Now) Then
                ' The year is converted with CDec for the adapter call, after the same
                ' 1950-to-current-year check used in the combo box handler.
                Me.USEMainTableAdapter.FillByHandlerYear(Me.WELDEFENDataSet.USEMain, AgyInfo(21), CDec(AgyInfo(20)))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(21) & " for the Year of " & AgyInfo(20)
                If reportOpen Then ReportFiller()
            End If

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' Expects the month text in AgyInfo(22), the type in AgyInfo(21) and the handler in
    ''' AgyInfo(20).
    ''' </summary>
    Private Sub TypeSelectedMonth()
        'called from the cboSecondList selected change if the main selection is Handler and AgyInfo(19) is a month vice year

        Try
            Dim dteThirdList As Date 'Third combo box date variable
            dteThirdList = Nothing
            If IsDate(AgyInfo(22)) Then
                dteThirdList = AgyInfo(22)
                ' The argument order here is month, year, type, handler, unlike
                ' FillByHandlerMonth, which takes month, handler, year.
                Me.USEMainTableAdapter.FillByTypeMonthly(Me.WELDEFENDataSet.USEMain, Month(dteThirdList), Year(dteThirdList), AgyInfo(21), AgyInfo(20))
                K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for the month of " & AgyInfo(22) & " for " & AgyInfo(20)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
    ''' <summary>
    ''' Fills the table with one type's records for one handler in one year, using AgyInfo(21) for
    ''' the type, AgyInfo(22) for the year and AgyInfo(20) for the handler.
    ''' </summary>
    Private Sub TypeSelectedYear()

        Try

            ' AgyInfo(22) is only stored, not checked, by the ByTypeSelYear case, so an
            ' out-of-range year stops here without a query.
            If Val(AgyInfo(22)) > 1950 And Val(AgyInfo(22)) <= Year(Date.Now) Then
                Me.USEMainTableAdapter.FillByTypeYear(Me.WELDEFENDataSet.USEMain, AgyInfo(21), CDec(AgyInfo(22)), AgyInfo(20))
                K9Main.lblStatus.Text = "Displaying all Usage records of Type " & AgyInfo(21) & " for " & AgyInfo(20) & " for " & AgyInfo(22)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub SubShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubShowAll.Click
        'Makes changes for controls that resemble the runtime mode
        Try
            setupByHandler()

            CboSelList.Text = AgyInfo(3)
            ' This handler sets the mode itself, and it must be set before byHandler runs so that
            ' later list changes are routed for the handler view.
            AgyInfo(19) = "ByHandler" 'changes this menu option variable since what the combo box will be holding
            AgyInfo(20) = AgyInfo(3)
            Call byHandler() 'Calls the module that does the queries
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' AgyInfo(20) is set to the default handler before HandlerThisMonth runs, so the first listing
    ''' uses AgyInfo(3).
    ''' </summary>
    Private Sub subHandlerThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subHandlerThisMonth.Click
        Try
            Call setupsubHandlerThisMonth() 'Manages the sub menus

            AgyInfo(20) = AgyInfo(3)
            CboSelList.Text = AgyInfo(3)
            Call HandlerThisMonth()

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub subByHandlerSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subByHandlerSelMonth.Click
        Try
            Call setupHandlerSelMonth() 'Manages the sub menus   
            ' No query runs here; the handler goes into AgyInfo(21), the slot HandlerSelectedMonth
            ' reads, while the month is only put in the box.
            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            CboSelList.Text = AgyInfo(3)
            AgyInfo(21) = AgyInfo(3)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub subByHandlerSelYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subByHandlerSelYear.Click
        Try
            Call setupHandlerSelYear() 'Manages the sub menus   
            ' Year in AgyInfo(20) and handler in AgyInfo(21) match the layout HandlerSelectedYear
            ' reads, though no query runs until the list changes.
            cboSecondList.Text = Year(Date.Now)
            AgyInfo(20) = Year(Date.Now)
            CboSelList.Text = AgyInfo(3)
            AgyInfo(21) = AgyInfo(3)

        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub mnuAllRecordsSelMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllRecordsSelMonth.Click
        Try
            Call setupShowAllSelMonth()
            cboSecondList.Text = Month(Date.Now) & "-" & Year(Date.Now)
            ' AgyInfo(20) is given the same month text as the box, so bySelMonth runs at once for
            ' the current month.
            AgyInfo(20) = Month(Date.Now) & "-" & Year(Date.Now)
            Call bySelMonth()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    ''' <summary>
    ''' This handler and ExportToolStripMenuItem_Click run the same backup first; they differ only
    ''' in the message text and in passing "new" instead of "all" to exportUseRecs.
    ''' </summary>
    Private Sub ExportNewRecordsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportNewRecordsToolStripMenuItem.Click
        Try
            exportBackup() 'This routine and it's procedures will backup the the Access Database imported data
            exportMessage = "** Export New Usage Records **"
            exportUseRecs("new")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click
        Try
            exportBackup() 'This routine and it's procedures will backup the the Access Database imported data
            exportMessage = "** Export and Overwrite Usage Records **"
            exportUseRecs("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub
End Class
