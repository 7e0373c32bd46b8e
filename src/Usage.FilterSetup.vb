Partial Public Class Usage
    Inherits System.Windows.Forms.Form

    ' The "Show Me..." filter modes: each setup routine records the mode in AgyInfo(19), shows the
    ' lists that mode uses and fills them; each by* routine fills the grid from the values the
    ' handlers have put in AgyInfo(20) to AgyInfo(22) (the same slots ReportFiller reads).

#Region "Lists"
    ''' <summary>
    ''' Records the mode and shows (and enables) the first, second and third lists it uses.
    ''' </summary>
    Private Sub setupLists(ByVal mode As String, ByVal showFirst As Boolean, ByVal showSecond As Boolean, ByVal showThird As Boolean)
        ' Each mode re-enables all three lists, because several setup routines disable one of them
        ' for read-only sections; without this reset, a list disabled in one mode would stay
        ' disabled after switching to a mode that needs it.
        AgyInfo(19) = mode
        CboSelList.Visible = showFirst
        CboSelList.Enabled = True
        cboSecondList.Visible = showSecond
        cboSecondList.Enabled = True
        cboThirdList.Visible = showThird
        cboThirdList.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the handler names ("All Users" first, as fillHandlerList gives them) into the second or
    ''' third list; the first list is left empty for the caller to fill.
    ''' </summary>
    Private Sub fillHandlerList(ByVal cboList As ToolStripComboBox)
        ' The overload without arguments loads the handler names into the first list; they are
        ' then moved from there into the list passed in.
        fillHandlerList()
        cboList.Items.Clear()
        ' The names are copied item by item in their existing order, so "All Users" stays at the
        ' top of the target list.
        For Each handlerName As Object In CboSelList.Items
            cboList.Items.Add(handlerName)
        Next
        ' Clearing here means the first list must be filled only after this call. The type setups
        ' call fillUseTypes afterwards for that reason; reversing the order would wipe the types.
        CboSelList.Items.Clear()
    End Sub
#End Region

#Region "Show All"
    Private Sub setupShowAll()
        Try
            ' The filter uses no lists in this mode, so all three are hidden.
            setupLists("ShowAll", False, False, False)
            ' The item list and the typed text are both cleared, so a selection from the previous
            ' mode is not left behind in the hidden list.
            CboSelList.Items.Clear()
            CboSelList.Text = ""
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupShowAllThisMonth()
        Try
            ' Only the mode is recorded; the list contents are left as they were because the lists
            ' are hidden.
            setupLists("showAllThisMonth", False, False, False)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupShowAllSelMonth()
        Try
            setupLists("BySelMonth", False, True, False)
            ' The month is typed in the second list (month-year, e.g. 3-2006).
            cboSecondList.Items.Clear()
            ' The first list is not shown in this mode but is cleared anyway, so stale names from
            ' another mode cannot be read from it.
            CboSelList.Items.Clear()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bySelMonth()
        Try
            ' The month is in AgyInfo(20); text that is not a date leaves the grid as it was.
            If IsDate(AgyInfo(20)) Then
                ' Only the year and month of the parsed date are used; the day is dropped. For
                ' example, any date in March 2006 gives Year 2006 and Month 3.
                myDate = CDate(AgyInfo(20))
                ' FillBySelMonth takes the year before the month, which is the reverse of the
                ' month-then-year order used by FillByTypeMonthly and FillByTypeMonthlyAll below.
                Me.USEMainTableAdapter.FillBySelMonth(Me.WELDEFENDataSet.USEMain, Year(myDate), Month(myDate))
                K9Main.lblStatus.Text = "Displaying all Usage records for the month of " & AgyInfo(20)
                ' The report is rebuilt only while it is open, so it follows the new filter. When
                ' it is closed, only the grid changes.
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupShowAllSelYear()
        Try
            setupLists("BySelYear", False, True, False)
            CboSelList.Items.Clear()
            ' fillYearList supplies the years to pick from in this mode.
            fillYearList()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bySelYear()
        Try
            ' The year is in AgyInfo(20); only 1951 through the current year are used.
            If Val(AgyInfo(20)) > 1950 And Val(AgyInfo(20)) <= Year(Date.Now) Then
                ' CDec turns the year text into the Decimal the adapter method takes.
                Me.USEMainTableAdapter.FillBySelYear(Me.WELDEFENDataSet.USEMain, CDec(AgyInfo(20)))
                K9Main.lblStatus.Text = "Displaying all Usage records for the Year of " & AgyInfo(20)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Today / Entered Date"
    Private Sub setupAllRecordsToday()
        Try
            ' No list is needed; the date is always today's, taken when allRecordsToday runs.
            setupLists("AllToday", False, False, False)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub allRecordsToday()
        Try
            ' Date.Now.Date drops the time of day, so only the calendar date is passed to
            ' FillByDate.
            Me.USEMainTableAdapter.FillByDate(Me.WELDEFENDataSet.USEMain, Date.Now.Date)
            K9Main.lblStatus.Text = "Displaying all Usage records for today's date."
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupByEnteredDateAll()
        Try
            ' The entered-date modes type the date into the second list, which is cleared here, so
            ' no list items remain to pick from.
            setupLists("ByEnteredDate", False, True, False)
            cboSecondList.Items.Clear()
            CboSelList.Items.Clear()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byEnteredDateAll()
        Try
            ' The date is in AgyInfo(21).
            If IsDate(AgyInfo(21)) Then
                ' This reuses the FillByDate query that allRecordsToday uses, with the typed date
                ' in place of today.
                Me.USEMainTableAdapter.FillByDate(Me.WELDEFENDataSet.USEMain, CDate(AgyInfo(21)))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(21)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupEnteredDateByHandler()
        Try
            ' The first list holds the handlers and the second holds the typed date.
            setupLists("ByEnteredDateByHandler", True, True, False)
            cboSecondList.Items.Clear()
            fillHandlerList()
            ' This check must come after setupLists, which has just enabled every list. When
            ' AgyInfo(4) is "1", the handler list stays visible but cannot be changed.
            If AgyInfo(4) = "1" Then CboSelList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byEnteredDateByHandler()
        Try
            ' The date is in AgyInfo(21) and the handler in AgyInfo(20).
            If IsDate(AgyInfo(21)) Then
                ' The date comes before the handler in the FillByDateHandler arguments.
                Me.USEMainTableAdapter.FillByDateHandler(Me.WELDEFENDataSet.USEMain, CDate(AgyInfo(21)), AgyInfo(20))
                K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20) & " on " & AgyInfo(21)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "By Handler"
    Private Sub setupByHandler()
        Try
            setupLists("ByHandler", True, False, False)
            fillHandlerList()
            ' This is the same read-only rule as in the entered-date mode: the handler list is
            ' locked when AgyInfo(4) is "1".
            If AgyInfo(4) = "1" Then CboSelList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byHandler()
        Try
            ' AgyInfo(20) is passed to the query without any check, unlike the date and year
            ' modes, which test their input first.
            Me.USEMainTableAdapter.FillByHandler(Me.WELDEFENDataSet.USEMain, AgyInfo(20))
            K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20)
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupsubHandlerThisMonth()
        Try
            ' Only the mode is set and the handler list filled here; the query for this mode is
            ' run elsewhere.
            setupLists("HandlerThisMonth", True, False, False)
            fillHandlerList()
            If AgyInfo(4) = "1" Then CboSelList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupHandlerSelMonth()
        Try
            setupLists("ByHandlerSelMonth", True, True, False)
            ' The second list is cleared so the month can be typed into it, as in the all-users
            ' month mode.
            cboSecondList.Items.Clear()
            fillHandlerList()
            If AgyInfo(4) = "1" Then CboSelList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupHandlerSelYear()
        Try
            setupLists("ByHandlerSelYear", True, True, False)
            ' The years are loaded before the handlers; fillHandlerList clears only the first list
            ' once it has copied the names out.
            fillYearList()
            fillHandlerList()
            If AgyInfo(4) = "1" Then CboSelList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "By K-9"
    Private Sub setupByK9()
        Try
            ' Unlike the handler modes, the K-9 modes never disable the first list for read-only
            ' sections.
            setupLists("ByK9", True, False, False)
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byK9()
        Try
            ' The K-9 chosen in the first list is read from AgyInfo(20), the same slot the handler
            ' modes use.
            Me.USEMainTableAdapter.FillByK9(Me.WELDEFENDataSet.USEMain, AgyInfo(20))
            K9Main.lblStatus.Text = "Displaying all Usage records for " & AgyInfo(20)
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupK9ThisMonth()
        Try
            setupLists("K9ThisMonth", True, False, False)
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupK9BySelMonth()
        Try
            setupLists("ByK9SelMonth", True, True, False)
            ' The second list is cleared so the month can be typed into it.
            cboSecondList.Items.Clear()
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupk9BySelYear()
        Try
            setupLists("ByK9SelYear", True, True, False)
            ' The second list holds the years and the first holds the K-9 names.
            fillYearList()
            fillK9List()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "By Type"
    ' In the type modes the first list holds the types (AgyInfo(21)) and the handler
    ' (AgyInfo(20)) is picked in the second list, or in the third when the second holds the
    ' month or year (AgyInfo(22)).
    Private Sub setupTypeShowAll()
        Try
            ' The second list holds the handlers here, because no month or year is needed.
            setupLists("ByType", True, True, False)
            ' The handlers are moved into the second list before fillUseTypes runs, since
            ' fillHandlerList empties the first list on its way.
            fillHandlerList(cboSecondList)
            fillUseTypes()
            ' In the type modes the read-only rule locks the handler list, which is the second
            ' list here, rather than the first list.
            If AgyInfo(4) = "1" Then cboSecondList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byType()
        Try
            ' This filters on both the type and the handler; byTypeShowAll is the variant that
            ' ignores the handler.
            Me.USEMainTableAdapter.FillByTypeHandler(Me.WELDEFENDataSet.USEMain, AgyInfo(21), AgyInfo(20))
            K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for " & AgyInfo(20)
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byTypeShowAll()
        Try
            ' The handler in AgyInfo(20) is not passed to this query, but it still appears in the
            ' status text below.
            Me.USEMainTableAdapter.FillByType(Me.WELDEFENDataSet.USEMain, AgyInfo(21))
            K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for " & AgyInfo(20)
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupTypeThisMonth()
        Try
            setupLists("TypeThisMonth", True, True, False)
            fillHandlerList(cboSecondList)
            fillUseTypes()
            ' The prompt is written after fillUseTypes, so it shows in the first list until a type
            ' is picked.
            CboSelList.Text = "Select a Type"
            If AgyInfo(4) = "1" Then cboSecondList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub bytypeThisMonth()
        Try
            ' The current month is read when the query runs, not when the mode was set up.
            myDate = Date.Now
            ' The argument order is month, year, type and then handler.
            Me.USEMainTableAdapter.FillByTypeMonthly(Me.WELDEFENDataSet.USEMain, Month(myDate), Year(myDate), AgyInfo(21), AgyInfo(20))
            K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for " & AgyInfo(20) & " for this month."
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byTypeShowAllThisMonth()
        Try
            myDate = Date.Now
            ' This is the same query that byTypeSelMonthAll runs, but with the current month
            ' instead of a typed one.
            Me.USEMainTableAdapter.FillByTypeMonthlyAll(Me.WELDEFENDataSet.USEMain, Month(myDate), Year(myDate), AgyInfo(21))
            K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for " & AgyInfo(20) & " for this month."
            If reportOpen Then ReportFiller()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupTypeSelMonth()
        Try
            ' All three lists are used: types in the first, the typed month in the second and the
            ' handlers in the third.
            setupLists("ByTypeSelMonth", True, True, True)
            cboSecondList.Items.Clear()
            fillHandlerList(cboThirdList)
            fillUseTypes()
            ' The read-only lock moves to the third list here, because the handler sits in the
            ' third list in this mode.
            If AgyInfo(4) = "1" Then cboThirdList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byTypeSelMonthAll()
        Try
            ' Text in AgyInfo(22) that is not a date leaves the grid unchanged.
            If IsDate(AgyInfo(22)) Then
                myDate = CDate(AgyInfo(22))
                ' The handler is left out of the query; only the month, the year and the type
                ' filter the records.
                Me.USEMainTableAdapter.FillByTypeMonthlyAll(Me.WELDEFENDataSet.USEMain, Month(myDate), Year(myDate), AgyInfo(21))
                K9Main.lblStatus.Text = "Displaying all Usage records of type " & AgyInfo(21) & " for the month of " & AgyInfo(22) & " for " & AgyInfo(20)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub setupTypeSelYear()
        Try
            ' The second list holds the years and the third holds the handlers.
            setupLists("ByTypeSelYear", True, True, True)
            fillYearList()
            fillHandlerList(cboThirdList)
            fillUseTypes()
            ' The read-only lock again applies to the third list, where the handler is picked in
            ' this mode.
            If AgyInfo(4) = "1" Then cboThirdList.Enabled = False 'read-only
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub byTypeSelYearAll()
        Try
            ' The year is checked the same way as in bySelYear, using the AgyInfo(22) slot instead
            ' of AgyInfo(20).
            If Val(AgyInfo(22)) > 1950 And Val(AgyInfo(22)) <= Year(Date.Now) Then
                ' The type comes before the year in these arguments, which is the reverse of the
                ' date-first order used in the month queries.
                Me.USEMainTableAdapter.FillByTypeYearAll(Me.WELDEFENDataSet.USEMain, AgyInfo(21), CDec(AgyInfo(22)))
                K9Main.lblStatus.Text = "Displaying all Usage records of Type " & AgyInfo(21) & " for " & AgyInfo(20) & " for " & AgyInfo(22)
                If reportOpen Then ReportFiller()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboThirdList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboThirdList.SelectedIndexChanged
        Try
            ' The third list holds the handler in the type-by-month and type-by-year modes.
            Select Case AgyInfo(19)
                Case "ByTypeSelYear"
                    If cboThirdList.Text = "Select a Handler" Or cboThirdList.Text = "" Then
                        ' A prompt or an empty choice falls back to the value held in AgyInfo(3)
                        ' instead of leaving the handler blank.
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboThirdList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        ' Exit Sub follows this call so that the per-handler query below is
                        ' skipped when "All Users" is chosen.
                        byTypeSelYearAll()
                        Exit Sub
                    Else
                        AgyInfo(20) = cboThirdList.Text
                    End If
                    ' The year in AgyInfo(22) is used as already stored; unlike the month case
                    ' below, it is not read from the second list here.
                    TypeSelectedYear()
                Case "ByTypeSelMonth"
                    ' The typed month is copied from the second list on every change, so the query
                    ' always uses the text currently shown.
                    AgyInfo(22) = cboSecondList.Text
                    If cboThirdList.Text = "Select a Handler" Or cboThirdList.Text = "" Then
                        AgyInfo(20) = AgyInfo(3)
                    ElseIf cboThirdList.Text = "All Users" Then
                        AgyInfo(20) = "All Users"
                        byTypeSelMonthAll()
                        Exit Sub
                    Else
                        AgyInfo(20) = cboThirdList.Text
                    End If
                    TypeSelectedMonth()
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboThirdList_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboThirdList.DropDown
        Try
            ' The colours are swapped while the drop-down is open; DropDownClosed below puts them
            ' back.
            cboThirdList.BackColor = Color.CornflowerBlue
            cboThirdList.ForeColor = Color.White
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboThirdList_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboThirdList.DropDownClosed
        Try
            cboThirdList.BackColor = Color.White
            cboThirdList.ForeColor = Color.Blue
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Menus"
    Private Sub ApplyFilterToolStripMenuItem_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyFilterToolStripMenuItem.DropDownOpened
        Try
            ' This handler runs each time the menu opens, so the two items follow the current
            ' value of AgyInfo(4) and do not keep an earlier state.
            If AgyInfo(4) = "1" Then        '1 signifies that this is a clerical section and not a certified K9 team
                mmnuAllMain.Visible = False
                subEnteredDateAll.Visible = False
            Else
                mmnuAllMain.Visible = True
                subEnteredDateAll.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSynchHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSynchHome.Click
        Try
            ' This handler only ever shows the export item and never hides it, so once shown it
            ' stays visible while the form is open.
            If My.Settings.ShowOracleFunc = True Then
                ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = True
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ExportAndOverwriteAllToOracleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportAndOverwriteAllToOracleToolStripMenuItem.Click
        Try
            ' The backup is taken before the overwriting export runs, and the message is set
            ' before exportOracle is called.
            exportBackup()
            exportMessage = "** Export and Overwrite Usage Records **"
            exportOracle("all")
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UsageCompensationBreakdownToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsageCompensationBreakdownToolStripMenuItem.Click
        Try
            ' The button caption doubles as the report's open or closed state. A caption other
            ' than the two shown here makes this handler do nothing.
            Select Case btnPreview.Text
                Case "View Report"
                    Cursor = Cursors.WaitCursor
                    ' DoEvents lets the wait cursor appear before the report is built, which can
                    ' take some time.
                    Application.DoEvents()
                    ' reportOpen is set before ReportFiller, so every later by* routine also
                    ' rebuilds the report when the filter changes.
                    reportOpen = True
                    ReportFiller()
                    Me.ReportViewer10.Visible = True
                    Me.ReportViewer10.Dock = DockStyle.Fill
                    ReportViewer10.RefreshReport()
                    Me.USEMainDataGridView.Visible = False
                    Me.btnPreview.Text = "Close Report"
                    Me.Label3.Text = "Printable Usage Compensation Summary."
                    ' Adding and deleting are turned off while the grid is hidden behind the
                    ' report and turned back on when it closes.
                    Me.btnDelUsage.Enabled = False
                    Me.btnAddNewUsage.Enabled = False
                    Cursor = Cursors.Default
                    Application.DoEvents()
                Case "Close Report"
                    ' Clearing the flag stops the by* routines from refreshing the hidden report.
                    reportOpen = False
                    Me.ReportViewer10.Visible = False
                    Me.USEMainDataGridView.Visible = True
                    Me.btnPreview.Text = "View Report"
                    Me.Label3.Text = "Listing of Usage Records."
                    Me.btnDelUsage.Enabled = True
                    Me.btnAddNewUsage.Enabled = True
            End Select
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
