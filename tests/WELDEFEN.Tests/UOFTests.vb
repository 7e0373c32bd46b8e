Imports System.IO
Imports WELDEFEN

''' <summary>
''' The use-of-force report (UOF), reached from a usage record's "Use of Force" button.
''' </summary>
Public Class UOFTests

    ''' <summary>
    ''' Holds the database path that OpenFromNewUsage sets. Officers and the tests' own queries read
    ''' it, so each test has to call OpenFromNewUsage before it queries anything.
    ''' </summary>
    Private dbFile As String

    ''' <summary>Logs in, opens a new usage record from the Usage list and clicks its UOF button.</summary>
    Private Function OpenFromNewUsage(ByRef uf As UseForm) As UOF
        ' The path to the new data folder's database is kept for the queries that follow. Every
        ' test starts from its own copy rather than from rows another test left behind.
        dbFile = Path.Combine(FreshData(), "WELDEFEN.mdb")
        Dim main = Login("admin", "9999")
        ' Each click is followed by a Pump so the forms it opens have loaded before OpenForms is
        ' searched. Without it, First and Single could find nothing.
        Pump(30)
        main.btnUsage.PerformClick()
        Pump(30)
        ' First takes the Usage list that the main window's button just opened.
        OpenForms().OfType(Of Usage)().First().btnAddNewUsage.PerformClick()
        Pump(30)
        uf = OpenForms().OfType(Of UseForm)().First()
        ' This narrative is what NarrativeIsImportedAndChecked later expects the report's Import
        ' button to copy.
        uf.USE_NarrativeTextBox.Text = "K-9 located the subject under the porch."
        ' What the usage record's save checks: the Subjects tab saves the record before it shows.
        uf.USE_TypeTextBox.Text = "Track"
        ' The K-9 is typed, not picked, because a fresh database lists no K-9.
        uf.USE_K9TextBox.Text = "Rex"
        ' Each of the three time boxes gets the date box's text, so every time holds a valid date
        ' without going through the calendar panel.
        For Each box As TextBox In {uf.USE_DepartTimeTextBox, uf.USE_ArriveTimeTextBox, uf.USE_ClearTimeTextBox}
            box.Text = uf.USE_DateTextBox.Text
        Next
        ' Clicking UOF switches to the Subjects tab, and per the comment above, that tab saves the
        ' usage record first. The fields set here are what that save needs.
        Return ClickUOF(uf)
    End Function

    Private Shared Function ClickUOF(ByVal uf As UseForm) As UOF
        ' The UOF button sits on TabPage7. That tab is selected and pumped before the click, as a
        ' user would reach it.
        uf.TabControl1.SelectedTab = uf.TabPage7
        Pump()
        uf.btnUOF.PerformClick()
        Pump(30)
        ' Single fails if no UOF form is open or if two are, so a reopen that left an old window
        ' behind would also fail here.
        Return OpenForms().OfType(Of UOF)().Single()
    End Function

    ''' <summary>Adds a report and saves it. A fresh database has no K-9 for LookUp to list, so the K-9 is typed.</summary>
    Private Shared Sub AddReport(ByVal u As UOF, ByVal location As String)
        ' Add starts a new report. Its handler is not set here; the tests read it back as the
        ' logged-in user's name.
        u.btnAddUOF.PerformClick()
        u.UOF_K9TextBox.Text = "Rex"
        u.UOF_LocTextBox.Text = location
        ' The navigator's Save writes the report row. The Pump lets the save finish before the
        ' caller queries the database.
        u.UOFBindingNavigatorSaveItem.PerformClick()
        Pump()
    End Sub

    Private Shared Sub AddOfficer(ByVal u As UOF, ByVal name As String)
        ' An officer is added to whichever report is current, so the order of calls to AddReport
        ' and AddOfficer decides which report gets the name.
        u.btnAddOfficer.PerformClick()
        u.UOFoff_NameTextBox.Text = name
        u.btnSaveOfficer.PerformClick()
        Pump()
    End Sub

    Private Function Officers(ByVal uofID As String) As String
        ' The inner query sorts the names and the outer one joins them with "|". Two names added
        ' in either order therefore come back in the same string, alphabetically.
        Return CStr(Query(dbFile, "SELECT group_concat(UOFoff_Name, '|') FROM (SELECT UOFoff_Name FROM UOFofficers WHERE UOF_ID = ? ORDER BY UOFoff_Name)", uofID))
    End Function

    Private Shared Sub DoubleClick(ByVal box As Control)
        ' Control's protected OnDoubleClick is found by reflection and invoked, which raises the
        ' DoubleClick handlers a user's double-click would. No PerformClick exists for a
        ' double-click.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
        Pump()
    End Sub

    <Fact>
    Public Sub AddReportWithOfficers()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                ' The module-level frmUOF must point at the very form that opened.
                Assert.Same(u, Module1.frmUOF)
                AddReport(u, "12 Main St")
                AddOfficer(u, "Ofc. Smith")
                AddOfficer(u, "Ofc. Brown")

                Dim id = u.UOF_IDTextBox.Text
                ' The new report carries the ID of the usage record it was opened from.
                Assert.Equal(uf.USE_IDTextBox.Text, CStr(Query(dbFile, "SELECT USE_ID FROM UOF WHERE UOF_ID = ?", id)))
                ' The handler was never typed, yet it reads "Administrator": the name of the
                ' logged-in admin account is filled in on Add.
                Assert.Equal("Administrator|Rex|12 Main St", CStr(Query(dbFile, "SELECT UOF_Handler || '|' || UOF_K9 || '|' || UOF_Loc FROM UOF WHERE UOF_ID = ?", id)))
                ' The report date is filled in automatically on save; only its being a date is
                ' checked.
                Assert.True(IsDate(Query(dbFile, "SELECT UOF_RptDate FROM UOF WHERE UOF_ID = ?", id)))
                Assert.Equal("Ofc. Brown|Ofc. Smith", Officers(id))
                ' The grid shows only the current report's two officers.
                Assert.Equal(2, u.UOFofficersDataGridView.Rows.Count)

                ' A second report for the same usage leaves the first and its officers as they were.
                AddReport(u, "2 Oak Ave")
                ' A new report starts with an empty officer grid.
                Assert.Equal(0, u.UOFofficersDataGridView.Rows.Count)
                ' Both locations are sorted as text, so the one starting with "1" comes before the
                ' one starting with "2".
                Assert.Equal("12 Main St|2 Oak Ave", CStr(Query(dbFile, "SELECT group_concat(UOF_Loc, '|') FROM (SELECT UOF_Loc FROM UOF WHERE USE_ID = ? ORDER BY UOF_Loc)", uf.USE_IDTextBox.Text)))
                u.BindingNavigatorMoveFirstItem.PerformClick()
                ' Moving back to the first report brings its two officers back into the grid.
                Assert.Equal(2, u.UOFofficersDataGridView.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ReopenShowsReportAndEditIsSaved()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                AddOfficer(u, "Ofc. Smith")
                u.btnExit.PerformClick()
                Pump()
                ' Exit closes the form and also clears the module's frmUOF reference, so the next
                ' ClickUOF makes a new form.
                Assert.False(OpenForms().Contains(u))
                Assert.Null(Module1.frmUOF)

                Dim again = ClickUOF(uf)
                ' Reopened from the same usage record, the form loads exactly the one report saved
                ' for it.
                Assert.Equal(1, again.UOFBindingSource.Count)
                Assert.Equal("12 Main St", again.UOF_LocTextBox.Text)
                ' Cell 0 of the officer grid holds the officer's name.
                Assert.Equal("Ofc. Smith", CStr(again.UOFofficersDataGridView.Rows(0).Cells(0).Value))
                ' The case ID is only typed here, with no Save click. The check after Exit shows
                ' that closing the form saves it.
                again.UOF_CaseIDTextBox.Text = "C-17"
                ' The ID is taken now, because AddReport below moves the ID box to the new report.
                Dim id = again.UOF_IDTextBox.Text

                ' Officers are added to the loaded report and to a new one.
                AddOfficer(again, "Ofc. Jones")
                AddReport(again, "2 Oak Ave")
                AddOfficer(again, "Ofc. Brown")
                ' None of the adds, on the loaded report or on the new one, may have raised an
                ' error.
                NoErrors()
                Assert.Equal("Ofc. Jones|Ofc. Smith", Officers(id))
                ' Only the officer added after the second AddReport belongs to the new report.
                Assert.Equal("Ofc. Brown", Officers(again.UOF_IDTextBox.Text))
                again.btnExit.PerformClick()
                Pump()
                Assert.False(OpenForms().Contains(again))
                ' The edit typed into the loaded report before the adds reached the database when
                ' the form closed.
                Assert.Equal("C-17", CStr(Query(dbFile, "SELECT UOF_CaseID FROM UOF WHERE UOF_ID = ?", id)))
            End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsTheReportWithItsOfficers()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                AddOfficer(u, "Ofc. Smith")
                AddOfficer(u, "Ofc. Brown")
                ' The report button toggles between the report viewer and the tabs, and renames
                ' itself while the report shows.
                u.btnUOFreport.PerformClick()
                Assert.True(u.ReportViewer1.Visible)
                Assert.Equal("Close Report", u.btnUOFreport.Text)
                ' The UOFreport table has one row per officer, each joined with its report's
                ' fields.
                Dim rows = u.DsTngReport.UOFreport.Cast(Of DsTngReport.UOFreportRow)()
                ' The names are sorted before comparing because the row order is not fixed.
                Assert.Equal({"Ofc. Brown", "Ofc. Smith"}, rows.Select(Function(r) r.UOFoff_Name).OrderBy(Function(n) n))
                ' Every officer row carries the location of the one report.
                Assert.All(rows, Sub(r) Assert.Equal("12 Main St", r.UOF_Loc))
                u.btnUOFreport.PerformClick()
                Assert.False(u.ReportViewer1.Visible)
                ' Closing the report shows the tab control again.
                Assert.True(u.TabControl1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteOfficerAsksFirst()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "2 Oak Ave")
                AddOfficer(u, "Ofc. Jones")
                ' The first report's ID is kept for the database checks after it has been left.
                Dim first = u.UOF_IDTextBox.Text
                AddReport(u, "12 Main St")
                AddOfficer(u, "Ofc. Smith")
                AddOfficer(u, "Ofc. Brown")
                Dim id = u.UOF_IDTextBox.Text
                ' The second officer of the last report is made current before the move.
                u.UOFofficersDataGridView.CurrentCell = u.UOFofficersDataGridView.Rows(1).Cells(0)

                ' From the second officer of this report to the first report, which shows its one officer.
                u.BindingNavigatorMoveFirstItem.PerformClick()
                ' The first report has one officer, so its grid has one row. The name box shows
                ' that officer, not a row index carried over from the two-row grid.
                Assert.Equal(1, u.UOFofficersDataGridView.Rows.Count)
                Assert.Equal("Ofc. Jones", u.UOFoff_NameTextBox.Text)
                ' The No answer is queued before the click so the confirm dialog gets it.
                Answer(DialogResult.No)
                u.btnDeleteOfficer.PerformClick()
                Assert.Contains("Deletion aborted!", Shown)
                Assert.Equal("Ofc. Jones", Officers(first))
                Answer(DialogResult.Yes)
                u.btnDeleteOfficer.PerformClick()
                ' Rows are counted rather than read through Officers, because the report now has
                ' no officers left to join.
                Assert.Equal(0, Count(dbFile, "SELECT count(*) FROM UOFofficers WHERE UOF_ID = ?", first))
                ' After the only officer goes, the name box is empty.
                Assert.Equal("", u.UOFoff_NameTextBox.Text)

                u.BindingNavigatorMoveLastItem.PerformClick()
                ' Row 1 of the last report is one of its two officers. Which name it holds is read
                ' rather than assumed.
                u.UOFofficersDataGridView.CurrentCell = u.UOFofficersDataGridView.Rows(1).Cells(0)
                Dim picked = CStr(u.UOFofficersDataGridView.Rows(1).Cells(0).Value)
                Answer(DialogResult.Yes)
                u.btnDeleteOfficer.PerformClick()
                ' The remaining officer is whichever of the two was not picked. That holds
                ' whatever order the grid showed them in.
                Assert.Equal(If(picked = "Ofc. Smith", "Ofc. Brown", "Ofc. Smith"), Officers(id))
                ' A report without officers shows no officer's name.
                u.BindingNavigatorMoveFirstItem.PerformClick()
                ' The first report lost its only officer earlier, so moving back to it leaves the
                ' name box empty.
                Assert.Equal("", u.UOFoff_NameTextBox.Text)
                NoErrors()
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteReportAsksFirst()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                ' With No, the row stays and the program shows "Deletion aborted!".
                Answer(DialogResult.No)
                u.btnDeleteUOF.PerformClick()
                Assert.Contains("Deletion aborted!", Shown)
                Assert.Equal(1L, CLng(Query(dbFile, "SELECT count(*) FROM UOF")))

                Answer(DialogResult.Yes)
                u.btnDeleteUOF.PerformClick()
                ' With Yes, the only report is removed from the database and from the binding
                ' source.
                Assert.Equal(0L, CLng(Query(dbFile, "SELECT count(*) FROM UOF")))
                Assert.Equal(0, u.UOFBindingSource.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub LookUpAndNamesPicksLandOnTheShownReport()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                ' The same pick answers both LookUps: it selects the admin's name and accepts.
                Dim pick = Sub(l As LookUp)
                               l.ListBox1.SelectedItem = "Administrator"
                               l.btnAccept.PerformClick()
                           End Sub
                ' The box is emptied first, so its value after the double-click can only have come
                ' from LookUp.
                u.UOF_HandlerTextBox.Text = ""
                ' The answer is registered before the double-click that opens LookUp.
                WhenShown(pick)
                DoubleClick(u.UOF_HandlerTextBox)
                Assert.Equal("Administrator", u.UOF_HandlerTextBox.Text)

                WhenShown(pick)
                DoubleClick(u.UOF_ReviewByTextBox)
                Assert.Equal("Administrator", u.UOF_ReviewByTextBox.Text)
                ' Picking a reviewer also fills the review date.
                Assert.True(IsDate(u.UOF_RevDateTextBox.Text))

                u.UOF_ReviewByTextBox.Text = ""
                u.UOF_RevDateTextBox.Text = ""
                ' Insert Review fills both the reviewer and the date without LookUp, as checked
                ' below.
                u.btnInsertReview.PerformClick()
                Assert.Equal("Administrator", u.UOF_ReviewByTextBox.Text)
                Assert.True(IsDate(u.UOF_RevDateTextBox.Text))

                ' The Names button sits on TabPage2.
                u.TabControl1.SelectedTab = u.TabPage2
                WhenShown(Sub(n As Names)
                              n.Main_LastNameTextBox.Text = "Doe"
                              n.Main_FirstNameTextBox.Text = "John"
                              n.Main_MiddleNameTextBox.Text = "Q"
                              n.btnAccept.PerformClick()
                          End Sub)
                u.btnNames.PerformClick()
                Pump()
                ' The name is built as last name, a comma with no space, then first name, a space
                ' and the middle name: "Doe", "John" and "Q" become "Doe,John Q".
                Assert.Equal("Doe,John Q", u.UOF_SubjectTextBox.Text)

                u.UOFBindingNavigatorSaveItem.PerformClick()
                ' The subject and reviewer that were only filled into boxes are both saved.
                Assert.Equal("Doe,John Q|Administrator", CStr(Query(dbFile, "SELECT UOF_Subject || '|' || UOF_ReviewBy FROM UOF")))
            End Sub)
    End Sub

    <Fact>
    Public Sub CalendarFillsOccurrenceAndExamDates()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")

                u.btnUdateCal.PerformClick()
                ' The calendar button opens Panel1, which holds MonthCalendar1 and the two masked
                ' boxes.
                Assert.True(u.Panel1.Visible)
                u.MonthCalendar1.SetDate(New Date(2024, 3, 14))
                ' Picking a day in the calendar writes it into MaskedTextBox1.
                Assert.Equal(New Date(2024, 3, 14), CDate(u.MaskedTextBox1.Text))
                u.MaskedTextBox2.Text = "14:30"
                ' OK joins MaskedTextBox1's date with MaskedTextBox2's time into the occurrence
                ' box and hides the panel.
                u.BbtnOk.PerformClick()
                Assert.False(u.Panel1.Visible)
                Assert.Equal(New Date(2024, 3, 14, 14, 30, 0), CDate(u.UOF_OccDateTextBox.Text))

                u.btnUdateCal.PerformClick()
                ' Cancel hides the panel and leaves the occurrence time as it was.
                u.btnCancel.PerformClick()
                Assert.False(u.Panel1.Visible)
                Assert.Equal(New Date(2024, 3, 14, 14, 30, 0), CDate(u.UOF_OccDateTextBox.Text))

                u.TabControl1.SelectedTab = u.TabPage3
                ' The exam button, on TabPage3, uses the same panel, and its OK fills the exam
                ' time instead.
                u.btnExamDate.PerformClick()
                u.MonthCalendar1.SetDate(New Date(2024, 3, 15))
                u.MaskedTextBox2.Text = "09:05"
                u.BbtnOk.PerformClick()
                Assert.Equal(New Date(2024, 3, 15, 9, 5, 0), CDate(u.UOF_ExamTimeTextBox.Text))

                u.UOFBindingNavigatorSaveItem.PerformClick()
                Assert.Equal(New Date(2024, 3, 14, 14, 30, 0), CDate(Query(dbFile, "SELECT UOF_OccDate FROM UOF")))
                ' Both calendar values survive the save with their times.
                Assert.Equal(New Date(2024, 3, 15, 9, 5, 0), CDate(Query(dbFile, "SELECT UOF_ExamTime FROM UOF")))
            End Sub)
    End Sub

    <Fact>
    Public Sub NarrativeIsImportedAndChecked()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                u.TabControl1.SelectedTab = u.TabPage5
                ' Import copies the usage record's narrative, typed in OpenFromNewUsage, into the
                ' report.
                u.btnImportNarrative.PerformClick()
                Assert.Equal("K-9 located the subject under the porch.", u.UOF_NarrativeTextBox.Text)

                u.btnSpellChecker.PerformClick()
                u.btnGrammerCheck.PerformClick()
                ' The spelling button and the grammar button each show this same completion
                ' message, so it appears twice. The text is left unchanged.
                Assert.Equal(2, Shown.Where(Function(s) s = "The spelling check is complete.").Count())
                Assert.Equal("K-9 located the subject under the porch.", u.UOF_NarrativeTextBox.Text)

                u.UOFBindingNavigatorSaveItem.PerformClick()
                Assert.Equal("K-9 located the subject under the porch.", CStr(Query(dbFile, "SELECT UOF_Narrative FROM UOF")))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveNeedsHandlerAndK9AndDeleteNeedsRights()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                ' This report is added with no K-9, and the handler box is emptied below.
                u.btnAddUOF.PerformClick()
                u.UOF_HandlerTextBox.Text = ""
                ' Exit validates before closing. With blanks the form stays open, and the error
                ' provider marks both boxes.
                u.btnExit.PerformClick()
                Pump()
                Assert.True(OpenForms().Contains(u))
                Assert.Equal("Handler field cannot be blank!", u.ErrorProvider1.GetError(u.UOF_HandlerTextBox))
                Assert.Equal("K-9 field cannot be blank!", u.ErrorProvider1.GetError(u.UOF_K9TextBox))
                ' The failed validation saved nothing.
                Assert.Equal(0L, CLng(Query(dbFile, "SELECT count(*) FROM UOF")))

                u.UOF_HandlerTextBox.Text = "Administrator"
                u.UOF_K9TextBox.Text = "Rex"
                u.UOFBindingNavigatorSaveItem.PerformClick()
                ' Once both fields are filled, a save clears the K-9 error and writes the one row.
                Assert.Equal("", u.ErrorProvider1.GetError(u.UOF_K9TextBox))
                Assert.Equal(1L, CLng(Query(dbFile, "SELECT count(*) FROM UOF")))

                ' A level-1 user may not delete another handler's report.
                Module1.AgyInfo(4) = "1"
                ' With another handler's name in the box, the report no longer belongs to the
                ' level-1 user.
                u.UOF_HandlerTextBox.Text = "Ofc. Jones"
                u.btnDeleteUOF.PerformClick()
                Assert.Contains("Deletion aborted! User not authorized.", Shown)
                ' The refused delete leaves the row in place.
                Assert.Equal(1L, CLng(Query(dbFile, "SELECT count(*) FROM UOF")))
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseAfterSubjectTabWithEmptyBoxes()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                ' The subject tab is shown with its boxes still empty before closing.
                u.TabControl1.SelectedTab = u.TabPage2
                Pump()
                u.btnExit.PerformClick()
                Pump()
                ' Exit still closes the form from that tab.
                Assert.False(OpenForms().Contains(u))
            End Sub)
    End Sub

    <Fact>
    Public Sub NewReportStartsWithoutThePreviousType()
        Run(Sub()
                Dim uf As UseForm = Nothing
                Dim u = OpenFromNewUsage(uf)
                AddReport(u, "12 Main St")
                ' The type is chosen on the first report and saved.
                u.UOF_TypeComboBox.SelectedItem = "Accidental bite"
                u.UOFBindingNavigatorSaveItem.PerformClick()
                AddReport(u, "2 Oak Ave")
                ' The second report starts with no type.
                Assert.Equal("", u.UOF_TypeComboBox.Text)

                ' Nor does it take the type on a return from the first report.
                u.BindingNavigatorMoveFirstItem.PerformClick()
                u.BindingNavigatorMoveLastItem.PerformClick()
                ' The second report is saved after the moves.
                u.UOFBindingNavigatorSaveItem.PerformClick()
                ' ifnull turns a missing type into "-". Ordered by location as text, the first
                ' report's type comes before the second report's "-".
                Assert.Equal("Accidental bite|-", CStr(Query(dbFile, "SELECT group_concat(ifnull(UOF_Type, '-'), '|') FROM (SELECT UOF_Type FROM UOF ORDER BY UOF_Loc)")))
            End Sub)
    End Sub

End Class
