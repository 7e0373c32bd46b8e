Imports System.IO
Imports WELDEFEN

''' <summary>
''' The usage records: the Usage list (K9Main's Usage button) and the UseForm editor it opens.
''' </summary>
Public Class UsageTests

    ''' <summary>
    ''' Set by Start and read by Db. Shared fields carry over between tests, so each test calls
    ''' Start first.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' The main window from the last Start. OpenList clicks its Usage button.
    ''' </summary>
    Private Shared main As K9Main

    Private Shared ReadOnly Property Db As String
        Get
            ' Db is recomputed from dataDir on every read, so after a new Start it names the new
            ' database.
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with a K-9 and two usage types to pick, two more accounts (Smith level 2, Clerk level 1), and a user logged in.</summary>
    Private Shared Sub Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999")
        ' Each Start fills a new data folder and then adds the rows listed below to its database.
        dataDir = TestSupport.FreshData()
        ' These rows are what LookUp offers: the K-9 "Rex" and the usage types "Track" and
        ' "Building".
        TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        TestSupport.Query(Db, "INSERT INTO usagetypes (UseType_Type) VALUES ('Track')")
        TestSupport.Query(Db, "INSERT INTO usagetypes (UseType_Type) VALUES ('Building')")
        ' Account levels are stored as text, so "2" and "1" here.
        TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Smith', 'smith', '1234', '2')")
        TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Clerk', 'clerk', '1111', '1')")
        ' The admin account gets "Rex" as its default K-9.
        TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
        ' A program start begins with no list filter chosen.
        For i As Integer = 19 To 22
            ' AgyInfo is module state that lives as long as the process. Slots 19 to 22 would
            ' otherwise carry the previous test's list filter into this one.
            Module1.AgyInfo(i) = Nothing
        Next
        ' Start can run more than once in a test. Each run logs in again and replaces main.
        main = TestSupport.Login(user, pass)
    End Sub

    ''' <summary>Lets the program run until it has shown a message starting with the given text.</summary>
    Private Shared Sub WaitMessage(ByVal start As String)
        ' The check runs up to 300 rounds, pumping once between rounds, until some shown message
        ' starts with the given text.
        For i As Integer = 1 To 300
            If TestSupport.Shown.Any(Function(m) m.StartsWith(start)) Then
                ' One more Pump after the message appears lets the program finish the handler that
                ' showed it.
                TestSupport.Pump()
                Return
            End If
            TestSupport.Pump(1)
        Next
        ' On timeout, every shown message goes into the exception text.
        Throw New Exception("no message: " & start & "; shown: " & String.Join(" | ", TestSupport.Shown))
    End Sub

    Private Shared Function OpenList() As Usage
        main.btnUsage.PerformClick()
        TestSupport.Pump()
        ' WaitFor returns the list once it is open.
        Return WaitFor(Of Usage)()
    End Function

    ''' <summary>Raises a protected On* event method of a control, as the user's click or key would.</summary>
    Private Shared Sub Raise(ByVal c As Object, ByVal onMethod As String)
        ' The overload taking one EventArgs is asked for by type so the lookup is not ambiguous.
        ' NonPublic with Instance finds the protected On* method on the control's class or its
        ' bases.
        c.GetType().GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        TestSupport.Pump()
    End Sub

    ''' <summary>Answers the next LookUp with the given item.</summary>
    Private Shared Sub Pick(ByVal item As String)
        ' The answer is registered before the box that opens LookUp is focused. The caller must
        ' therefore call Pick first and Focus after.
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
    End Sub

    ''' <summary>Puts a date and time through the editor's calendar panel, opened by the given button.</summary>
    Private Shared Sub Calendar(ByVal f As UseForm, ByVal btn As Button, ByVal day As Date, ByVal time As String)
        btn.PerformClick()
        ' The day is typed into the date box in the current culture's short format, not set
        ' through MonthCalendar1, so it goes through the same parsing as typed input.
        f.MaskedTextBox1.Text = day.ToShortDateString()
        f.MaskedTextBox2.Text = time
        f.BbtnOk.PerformClick()
    End Sub

    ''' <summary>
    ''' Enters a usage record from the list as a user does: New, type and K-9 from LookUp, the date
    ''' and the arrive and clear times from the calendar panel, then Close (save, back to the list).
    ''' </summary>
    Private Shared Function EnterRecord(ByVal type As String, ByVal day As Date, Optional ByVal handler As String = Nothing) As String
        ' An open list is reused, the last one if there are several. Otherwise one is opened.
        Dim list As Usage = TestSupport.OpenForms().OfType(Of Usage)().LastOrDefault()
        If list Is Nothing Then list = OpenList()
        list.btnAddNewUsage.PerformClick()
        Dim f As UseForm = WaitFor(Of UseForm)()
        ' Each Pick is followed by a Focus on its box and a Pump, so LookUp opens and is answered
        ' before the next Pick is registered.
        Pick(type)
        f.USE_TypeTextBox.Focus()
        TestSupport.Pump()
        Pick("Rex")
        f.USE_K9TextBox.Focus()
        TestSupport.Pump()
        ' The handler is picked only when given. Otherwise the editor keeps the logged-in user's
        ' name.
        If handler IsNot Nothing Then
            Pick(handler)
            f.USE_HandlerTextBox.Focus()
            TestSupport.Pump()
        End If
        ' Dispatch, arrival and clear all fall on the given day. Arrival at 10:15 and clear at
        ' 12:45 make a total of 2.5 hours.
        Calendar(f, f.btnUdateCal, day, "09:30")
        Calendar(f, f.btnAtimeCal, day, "10:15")
        Calendar(f, f.btnCtimeCal, day, "12:45")
        f.cboUseAddress.Text = "1 Main St"
        ' The ID is read before Close, which saves the record and returns to the list.
        Dim id As String = f.USE_IDTextBox.Text
        f.btnExit.PerformClick()
        TestSupport.Pump()
        ' Waiting for the list makes sure the save and close have finished before the ID is
        ' returned.
        WaitFor(Of Usage)()
        Return id
    End Function

    ''' <summary>A new record entered and saved from the list; the editor stays open on it.</summary>
    Private Shared Function SavedRecord() As UseForm
        OpenList().btnAddNewUsage.PerformClick()
        Dim f As UseForm = WaitFor(Of UseForm)()
        ' Only the type is picked. The K-9 is not picked here, and the count asserted below shows
        ' the save succeeds without it.
        Pick("Track")
        f.USE_TypeTextBox.Focus()
        TestSupport.Pump()
        Calendar(f, f.btnAtimeCal, Date.Today, "10:15")
        Calendar(f, f.btnCtimeCal, Date.Today, "12:45")
        ' The narrative box sits on TabPage3. The narrative set here is what the clipboard,
        ' spelling and report tests expect.
        f.TabControl1.SelectedTab = f.TabPage3
        f.USE_NarrativeTextBox.Text = "Track to the river."
        f.UsageBindingNavigatorSaveItem.PerformClick()
        ' The record has to be in USEMain before the editor's other buttons are used on it.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ?", f.USE_IDTextBox.Text))
        Return f
    End Function

    ''' <summary>The rows a report viewer was handed under the given data source name.</summary>
    Private Shared Function ReportRows(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal source As String) As Integer
        ' First fails if the viewer has no data source of that name. The source's value is cast to
        ' a BindingSource and its row count is returned.
        Return CType(viewer.LocalReport.DataSources.First(Function(d) d.Name = source).Value, BindingSource).Count
    End Function

    ''' <summary>A usage record put straight into the database (for the rule tests).</summary>
    Private Shared Sub Seed(ByVal id As String, ByVal handler As String, ByVal day As Date, Optional ByVal type As String = "Track")
        ' The date is written as "yyyy-MM-dd HH:mm:ss" text so it does not depend on the culture.
        ' USE_TotTime is fixed at 1, and the K-9 is always "Rex".
        TestSupport.Query(Db, "INSERT INTO USEMain (USE_ID, USE_Handler, USE_K9, USE_Type, USE_Date, USE_TotTime) VALUES (?, ?, 'Rex', ?, ?, 1)", id, handler, type, day.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    ''' <summary>One value read back from WELDEFEN.mdb, as text ("" for a null).</summary>
    Private Shared Function Value(ByVal sql As String, ByVal ParamArray args As Object()) As String
        Dim v As Object = TestSupport.Query(Db, sql, args)
        ' A DBNull becomes "". Any other value is turned into text by concatenation.
        Return If(TypeOf v Is DBNull, "", "" & v)
    End Function

    Private Shared Function Count(ByVal sql As String, ByVal ParamArray args As Object()) As Integer
        ' For COUNT queries. CInt turns the returned value into an Integer.
        Return CInt(TestSupport.Query(Db, sql, args))
    End Function

    <Fact>
    Public Sub NewRecordIsSavedWithItsSumsAndALogEntry()
        TestSupport.Run(Sub()
                            Start()
                            Dim list As Usage = OpenList()
                            list.btnAddNewUsage.PerformClick()
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            ' The handler box already holds the logged-in admin's name on a new
                            ' record.
                            Assert.Equal("Administrator", f.USE_HandlerTextBox.Text)
                            Pick("Track")
                            f.USE_TypeTextBox.Focus()
                            Pick("Rex")
                            f.USE_K9TextBox.Focus()
                            TestSupport.Pump()
                            ' Arrival at 10:15 and clear at 12:45 give a total time of 2.5 hours.
                            Calendar(f, f.btnAtimeCal, Date.Today, "10:15")
                            Calendar(f, f.btnCtimeCal, Date.Today, "12:45")
                            f.TabControl1.SelectedTab = f.TabPage5
                            ' The start and end mileage give 142 - 100 = 42 total miles.
                            f.USE_BegMilesTextBox.Text = "100"
                            f.USE_EndMilesTextBox.Text = "142"
                            ' Off duty compensated is the status saved as 2.
                            f.RbOffComp.Checked = True
                            ' Comp time above the total is cut to it; the rest of the total is uncompensated.
                            f.USE_CompTimeTextBox.Text = "9"
                            ' Setting Text does not fire Leave, so OnLeave is raised to run the
                            ' recalculation a user's tab-out would.
                            Raise(f.USE_CompTimeTextBox, "OnLeave")
                            Assert.Equal("2.5|0", f.USE_CompTimeTextBox.Text & "|" & f.USE_UnCompTextBox.Text)
                            ' With comp time 1, the rest of the 2.5 hours, 1.5, becomes
                            ' uncompensated time.
                            f.USE_CompTimeTextBox.Text = "1"
                            Raise(f.USE_CompTimeTextBox, "OnLeave")
                            Dim id As String = f.USE_IDTextBox.Text
                            f.UsageBindingNavigatorSaveItem.PerformClick()

                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ? AND USE_Type = 'Track' AND USE_K9 = 'Rex' AND USE_Handler = 'Administrator'", id))
                            ' Total 2.5, comp 1, uncomp 1.5, 42 miles and duty status 2, all as
                            ' worked out above.
                            Assert.Equal("2.5|1|1.5|42|2", Value("SELECT USE_TotTime || '|' || USE_CompTime || '|' || USE_UnCompTime || '|' || USE_TotMiles || '|' || USE_DutyStat FROM USEMain"))
                            Dim logDb As String = Path.Combine(dataDir, "DailyLog.mdb")
                            ' The first save writes one entry to DailyLog.mdb, keyed by the usage
                            ' record's ID.
                            Assert.Equal("Performed K-9 Usage- Track", CStr(TestSupport.Query(logDb, "SELECT Log_Entry FROM Log WHERE Log_TngNum = ?", id)))
                            ' A second save is no first save: no second log entry.
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(1L, CLng(TestSupport.Query(logDb, "SELECT COUNT(*) FROM Log")))
                            ' Opened again from the list, the record shows its duty status.
                            f.btnExit.PerformClick()
                            list = WaitFor(Of Usage)()
                            ' Cell 1 is used because cell 0 is the Go column, which opens a record
                            ' on a single click.
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            ' The duty status is shown again as the off-duty compensated button.
                            Assert.True(WaitFor(Of UseForm)().RbOffComp.Checked)
                        End Sub)
    End Sub

    ''' <summary>Off duty uncompensated, arrival and clear times picked again put the new total in uncompensated time.</summary>
    <Fact>
    Public Sub OffDutyUncompensatedTimeFollowsTheTimes()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            f.TabControl1.SelectedTab = f.TabPage5
                            ' The duty button is on TabPage5 and the calendar buttons are on
                            ' TabPage1, so the test switches tabs as a user would.
                            f.RbOffNonComp.Checked = True
                            f.TabControl1.SelectedTab = f.TabPage1
                            Calendar(f, f.btnAtimeCal, Date.Today, "09:00")
                            ' Arrival at 9:00 and clear at 11:00 give a total of 2. Off duty
                            ' uncompensated puts all 2 into uncompensated time, leaves comp at 0,
                            ' and saves status 3.
                            Calendar(f, f.btnCtimeCal, Date.Today, "11:00")
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("2|0|2|3", Value("SELECT USE_TotTime || '|' || USE_CompTime || '|' || USE_UnCompTime || '|' || USE_DutyStat FROM USEMain"))
                            ' A bare date, or a date at midnight, typed in the arrival box stays a date at midnight.
                            For Each typed As String In {Date.Today.ToShortDateString(), Date.Today.ToString("g")}
                                ' OnEnter runs before typing, so the box starts from what entering
                                ' it sets up.
                                Raise(f.USE_ArriveTimeTextBox, "OnEnter")
                                f.USE_ArriveTimeTextBox.Text = typed
                                Raise(f.USE_ArriveTimeTextBox, "OnLeave")
                                Assert.Equal(Date.Today, CDate(f.USE_ArriveTimeTextBox.Text))
                            Next
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            ' The arrival saved is the date at midnight.
                            Assert.Equal(Date.Today, CDate(TestSupport.Query(Db, "SELECT USE_ArriveTime FROM USEMain")))
                        End Sub)
    End Sub

    ''' <summary>A dispatch time picked with the date box emptied takes the calendar's day as the usage date.</summary>
    <Fact>
    Public Sub ADispatchPickedWithAnEmptyDateBoxTakesTheCalendarsDay()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            f.btnUdateCal.PerformClick()
                            f.MonthCalendar1.SetDate(Date.Today.AddDays(-1))
                            ' The date box is emptied after the calendar pick. OK must then take
                            ' the calendar's selected day.
                            f.MaskedTextBox1.Text = ""
                            f.BbtnOk.PerformClick()
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            ' Yesterday's date is the one saved, compared by day only.
                            Assert.Equal(Date.Today.AddDays(-1), CDate(TestSupport.Query(Db, "SELECT USE_Date FROM USEMain")).Date)
                            TestSupport.NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordOpensFromTheListAndSavesItsChanges()
        TestSupport.Run(Sub()
                            Start()
                            Dim id As String = EnterRecord("Track", Date.Today)
                            Dim list As Usage = WaitFor(Of Usage)()
                            ' Only the one entered record is in the list.
                            Assert.Equal(1, list.USEMainDataGridView.Rows.Count)
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            ' The editor opened on the double-clicked record.
                            Assert.Equal(id, f.USE_IDTextBox.Text)
                            Assert.Equal("Track", f.USE_TypeTextBox.Text)
                            ' An agency number too long for its column fails the save: Close keeps the editor open.
                            f.USE_AgyNumTextBox.Text = "CASE-2021-000123-NORTH-DISTRICT"
                            f.btnExit.PerformClick()
                            ' The failed save keeps the editor open on the record.
                            Assert.False(f.IsDisposed)
                            ' A shorter agency number fits its column, so the next Close saves and
                            ' returns to the list.
                            f.USE_AgyNumTextBox.Text = "CASE-2021-000123"
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.USE_NarrativeTextBox.Text = "Tracked 300 yards to the suspect."
                            f.btnExit.PerformClick()
                            WaitFor(Of Usage)()
                            ' Both changes were saved together on the second Close.
                            Assert.Equal("Tracked 300 yards to the suspect.|CASE-2021-000123", Value("SELECT USE_Narrative || '|' || USE_AgyNum FROM USEMain WHERE USE_ID = ?", id))
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordIsDeletedFromTheListAndFromTheEditor()
        TestSupport.Run(Sub()
                            Start()
                            Seed("b-1", "Administrator", Date.Today, "Building")
                            EnterRecord("Track", Date.Today)
                            Dim list As Usage = WaitFor(Of Usage)()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            ' The ID is read from the grid's first data column before the row is
                            ' deleted.
                            Dim doomed As String = CStr(list.USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
                            TestSupport.Answer(DialogResult.Yes)
                            list.btnDelUsage.PerformClick()
                            ' Only the selected record is gone. The other one is still in USEMain.
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ?", doomed))
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain"))

                            ' The "Go" column opens a record with one click.
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(0)
                            Raise(list.USEMainDataGridView, "OnClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            TestSupport.Answer(DialogResult.Yes)
                            ' The editor's Delete, answered Yes, removes the last record.
                            f.btnDeleteUsage.PerformClick()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    ''' <summary>The Delete key in the list asks first: No keeps the record, Yes deletes it in the database.</summary>
    <Fact>
    Public Sub TheDeleteKeyInTheListAsksFirst()
        TestSupport.Run(Sub()
                            Start()
                            Seed("u-1", "Administrator", Date.Today)
                            Dim grid As DataGridView = OpenList().USEMainDataGridView
                            ' The grid gets focus so the Delete key reaches it.
                            grid.Focus()
                            grid.CurrentCell = grid.Rows(0).Cells(1)
                            TestSupport.Answer(DialogResult.No)
                            TestSupport.PressKey(grid, Keys.Delete)
                            ' The No answer went to this question.
                            Assert.Equal("Are you sure you want to delete the selected record?", TestSupport.Shown.LastOrDefault())
                            ' No leaves the row both in the grid and in the database.
                            Assert.Equal(1, grid.Rows.Count)
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain"))
                            ' The current cell is set again before the second key.
                            grid.CurrentCell = grid.Rows(0).Cells(1)
                            TestSupport.Answer(DialogResult.Yes)
                            TestSupport.PressKey(grid, Keys.Delete)
                            ' Yes removes the row from the grid and from USEMain.
                            Assert.Equal(0, grid.Rows.Count)
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheHandlerOrALevel3UserSavesOrDeletesARecord()
        TestSupport.Run(Sub()
                            ' Smith (level 2) sees the administrator's record but may neither change nor delete it.
                            Start("smith", "1234")
                            Seed("adm-1", "Administrator", Date.Today)
                            Dim list As Usage = OpenList()
                            ' The list opens on the user's own records, so All Records is needed
                            ' to show the admin's record to the level-2 account.
                            list.mnuAllRecords.PerformClick()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            ' The list's Delete is refused for a record with another handler.
                            list.btnDelUsage.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("Deletion denied!"))
                            ' The record still opens in the editor for viewing.
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.USE_NarrativeTextBox.Text = "changed by Smith"
                            ' The editor's Save is cancelled for this user.
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("The save action was cancelled."))
                            f.btnDeleteUsage.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("Deletion aborted! User not authorized."))
                            ' The narrative typed by the level-2 user never reached the database,
                            ' so it is still null.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_Narrative IS NULL"))

                            ' The level 3 administrator may delete Smith's record.
                            Start()
                            Seed("smith-1", "Smith", Date.Today)
                            list = OpenList()
                            list.mnuAllRecords.PerformClick()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            TestSupport.Answer(DialogResult.Yes)
                            ' Answered Yes, a level-3 user deletes another handler's record.
                            list.btnDelUsage.PerformClick()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain"))

                            ' A clerical user (level 1) keeps to the handler filters: no "Show All", and the handler list locked.
                            Start("clerk", "1111")
                            list = OpenList()
                            ' The drop-down is shown so that Available reflects what the menu
                            ' offers.
                            list.ApplyFilterToolStripMenuItem.ShowDropDown()
                            Assert.False(list.mmnuAllMain.Available)
                            Assert.False(list.subEnteredDateAll.Available)
                            list.ApplyFilterToolStripMenuItem.HideDropDown()
                            ' The handler choice is locked for level 1.
                            Assert.False(list.CboSelList.Enabled)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheListFiltersByHandlerK9TypeAndDateWithItsCounts()
        TestSupport.Run(Sub()
                            Start()
                            ' The record seeded a year back is the only one outside this month and
                            ' this year.
                            Dim lastYear As Date = Date.Today.AddYears(-1)
                            Seed("b-1", "Administrator", Date.Today, "Building")
                            Seed("t-1", "Administrator", lastYear)
                            EnterRecord("Track", Date.Today)
                            ' Four records in all: the seeded Building and dated-back Track
                            ' records for the admin, one entered Track for the admin and one
                            ' entered Track for the level-2 account.
                            EnterRecord("Track", Date.Today, "Smith")
                            Dim l As Usage = WaitFor(Of Usage)()
                            Dim rows As Func(Of Integer) = Function() l.USEMainDataGridView.Rows.Count
                            ' The month filter text is the month number, a dash and the year, with
                            ' no leading zero. Month 7 gives "7-" followed by the year.
                            Dim thisMonth As String = Date.Today.Month & "-" & Date.Today.Year
                            ' The list opens on the user's own records, with his counts.
                            Assert.Equal(3, rows())
                            ' This month and this year count the admin's two records dated today.
                            ' The record a year back falls in neither, and none falls in last
                            ' month.
                            Assert.Equal("This Month- 2|This Year- 2|Last Month- 0", l.lblTngMonth.Text & "|" & l.lblTngYear.Text & "|" & l.lblLastMonth.Text)

                            ' All four records, then this month's three, that is all but the one a
                            ' year back.
                            l.mnuAllRecords.PerformClick() : Assert.Equal(4, rows())
                            l.mnuAllRecordsThisMonth.PerformClick() : Assert.Equal(3, rows())
                            ' The selected-month filter starts on this month (3 records).
                            ' Switching to last year's month leaves the one dated a year back.
                            l.mnuAllRecordsSelMonth.PerformClick() : Assert.Equal(3, rows())
                            l.cboSecondList.Text = lastYear.Month & "-" & lastYear.Year : Assert.Equal(1, rows())
                            ' The selected-year filter works the same way: this year has 3
                            ' records, last year has 1.
                            l.mnuAllRecordeSelYear.PerformClick() : Assert.Equal(3, rows())
                            l.cboSecondList.Text = CStr(lastYear.Year) : Assert.Equal(1, rows())

                            ' By handler: the admin's 3, the level-2 account's 1, and all 4 for
                            ' All Users.
                            l.SubShowAll.PerformClick() : Assert.Equal(3, rows())
                            l.CboSelList.SelectedItem = "Smith" : Assert.Equal(1, rows())
                            l.CboSelList.SelectedItem = "All Users" : Assert.Equal(4, rows())
                            ' Each handler-and-period filter gives 2, the same as the admin's two
                            ' records dated today.
                            l.subHandlerThisMonth.PerformClick() : Assert.Equal(2, rows())
                            l.subByHandlerSelMonth.PerformClick() : Assert.Equal(2, rows())
                            l.subByHandlerSelYear.PerformClick() : Assert.Equal(2, rows())
                            ' For last year, only the record dated a year back remains.
                            l.cboSecondList.SelectedItem = lastYear.Year : Assert.Equal(1, rows())

                            ' All four share the K-9, so the K-9 filters give the same counts as
                            ' the date filters: 4, then 3 this month, and 1 for last year.
                            l.mnuK9ShowAll.PerformClick() : Assert.Equal(4, rows())
                            l.mnuK9ShoeThisMonth.PerformClick() : Assert.Equal(3, rows())
                            l.mnuK9ShowSelMonth.PerformClick() : l.cboSecondList.Text = thisMonth : Assert.Equal(3, rows())
                            l.mnuK9ShowSelYear.PerformClick() : l.cboSecondList.SelectedItem = lastYear.Year : Assert.Equal(1, rows())

                            ' "Track" gives the admin's two Track records, and the third box's All
                            ' Users adds the level-2 account's Track record.
                            l.mnuTypeShowAll.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(2, rows())
                            l.cboSecondList.SelectedItem = "All Users" : Assert.Equal(3, rows())
                            ' This month drops the Track record dated a year back: 1 for the
                            ' admin, 2 for all users.
                            l.mnuTypeThisMonth.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboSecondList.SelectedItem = "All Users" : Assert.Equal(2, rows())
                            l.mnuTypeShowSelMonth.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboThirdList.SelectedItem = "All Users" : Assert.Equal(2, rows())
                            ' For a selected year the counts are again 1 and 2. The year filter is
                            ' applied in the third box here.
                            l.mnuTypeShowSelYear.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboThirdList.SelectedItem = "All Users" : Assert.Equal(2, rows())

                            ' Three records are dated today.
                            l.mmnuAllRecordsToday.PerformClick() : Assert.Equal(3, rows())
                            l.subEnteredDateAll.PerformClick() : l.cboSecondList.Text = lastYear.ToShortDateString() : Assert.Equal(1, rows())
                            ' By date and handler: the admin has 2 today, the level-2 account 1.
                            l.subEnteredDateByHandler.PerformClick() : l.cboSecondList.Text = Date.Today.ToShortDateString() : Assert.Equal(2, rows())
                            l.CboSelList.SelectedItem = "Smith" : Assert.Equal(1, rows())

                            ' The filter chosen last is where the list opens next time, and it goes on working there.
                            l.subByHandlerSelMonth.PerformClick() : l.CboSelList.SelectedItem = "Smith" : Assert.Equal(1, rows())
                            l.btnExit.PerformClick()
                            l = OpenList()
                            ' The list reopens with the same handler and month, and the filter
                            ' still works when the handler is changed.
                            Assert.Equal("Smith|" & thisMonth, l.CboSelList.Text & "|" & l.cboSecondList.Text)
                            Assert.Equal(1, rows())
                            l.CboSelList.SelectedItem = "Administrator" : Assert.Equal(2, rows())
                            ' Opened again on All Users, the list has the agency for its reports.
                            l.CboSelList.SelectedItem = "All Users"
                            l.btnExit.PerformClick()
                            l = OpenList()
                            ' Closed on All Users and opened again, the list has loaded the one
                            ' AgencyInfo row.
                            Assert.Equal(1, l.WELDEFENDataSet.AgencyInfo.Count)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheListReportsShowTheFilteredRecords()
        TestSupport.Run(Sub()
                            Start()
                            Dim id As String = EnterRecord("Track", Date.Today)
                            ' An activity is linked to the entered record so the activity reports
                            ' have a row to show.
                            TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type, UseAct_Wgt, UseAct_WgtUnit, UseAct_WgtLbs) VALUES ('act-1', ?, 'Narcotics', 2, 'LBS', 2)", id)
                            Dim l As Usage = WaitFor(Of Usage)()
                            Dim reports As New List(Of Tuple(Of ToolStripMenuItem, Microsoft.Reporting.WinForms.ReportViewer, String)) From {
                                Tuple.Create(l.mnuUseSummary1, l.ReportViewer1, "WELDEFENDataSet_USEMain"),
                                Tuple.Create(l.mnuUsageSummary2, l.ReportViewer2, "WELDEFENDataSet_USEMain"),
                                Tuple.Create(l.mnuUsageSummaryTimeGraph, l.ReportViewer3, "WELDEFENDataSet_USEMain"),
                                Tuple.Create(l.mnuUseActSummary, l.ReportViewer4, "DsTngReport_UsageActs"),
                                Tuple.Create(l.mnuUseActSummaryGraph, l.ReportViewer5, "DsTngReport_UsageReportData"),
                                Tuple.Create(l.mnuUseActTotalsGraph, l.ReportViewer6, "DsTngReport_UsageReportData"),
                                Tuple.Create(l.mnuUseActAlertEval, l.ReportViewer7, "DsTngReport_UsageActs"),
                                Tuple.Create(l.UsageActivityWeightsValuesToolStripMenuItem, l.ReportViewer8, "DsTngReport_UsageActs"),
                                Tuple.Create(l.UsageByRequestingAgencyToolStripMenuItem, l.ReportViewer9, "WELDEFENDataSet_USEMain"),
                                Tuple.Create(l.UsageCompensationBreakdownToolStripMenuItem, l.ReportViewer10, "WELDEFENDataSet_USEMain")}
                            For Each r In reports
                                TestSupport.Answer(DialogResult.Yes)   ' the finds report asks whether to show weighed finds only
                                r.Item1.PerformClick()
                                Assert.True(r.Item2.Visible, r.Item1.Text)
                                ' While a report shows, the grid is hidden, and Preview swaps them
                                ' back.
                                Assert.False(l.USEMainDataGridView.Visible)
                                ' Every report gets exactly the one filtered record, or the one
                                ' activity, under its named data source.
                                Assert.Equal(1, ReportRows(r.Item2, r.Item3))
                                l.btnPreview.PerformClick()
                                Assert.False(r.Item2.Visible)
                                Assert.True(l.USEMainDataGridView.Visible)
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheListExportsToTheHomeDatabase()
        TestSupport.Run(Sub()
                            Start()
                            Dim home As String = Path.Combine(dataDir, "Home.mdb")
                            ' The home database starts as a copy of the blank database from the
                            ' build folder.
                            File.Copy(Path.Combine(BuildFolder, "BlankWELDEFEN.mdb"), home)
                            ' AgyInfo(11) is set to the path of the home database the export
                            ' writes to.
                            Module1.AgyInfo(11) = home
                            Dim id As String = EnterRecord("Track", Date.Today)
                            ' An activity linked to the record, so the export also has an activity
                            ' row to carry.
                            TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type) VALUES ('a0000000-0000-0000-0000-000000000001', ?, 'Narcotics')", id)
                            Dim l As Usage = WaitFor(Of Usage)()
                            TestSupport.Answer(DialogResult.OK)
                            l.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' The OK answer goes to the export's dialog, and the message reports
                            ' one record.
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("(1) Records exported"))
                            Assert.Equal(1L, CLng(TestSupport.Query(home, "SELECT COUNT(*) FROM USEMain WHERE USE_ID = ?", id)))
                            ' Export and overwrite replaces the home copy with the changed record.
                            TestSupport.Query(Db, "UPDATE USEMain SET USE_Narrative = 'second pass'")
                            TestSupport.Query(Db, "UPDATE usageacts SET UseAct_Type = 'second pass'")
                            TestSupport.Answer(DialogResult.OK)
                            l.ExportToolStripMenuItem.PerformClick()
                            ' The home copy holds the changed narrative and still only one record.
                            Assert.Equal("second pass|1", CStr(TestSupport.Query(home, "SELECT USE_Narrative || '|' || COUNT(*) FROM USEMain")))
                            ' The activity was replaced too, not duplicated.
                            Assert.Equal("second pass|1", CStr(TestSupport.Query(home, "SELECT UseAct_Type || '|' || COUNT(*) FROM usageacts WHERE USE_ID = ?", id)))
                            ' Into an empty home database with the last of two rows selected, each record goes once.
                            Dim id2 As String = EnterRecord("Building", Date.Today)
                            ' The home database is overwritten with a blank copy, so both records
                            ' count as new.
                            File.Copy(Path.Combine(BuildFolder, "BlankWELDEFEN.mdb"), home, True)
                            l = WaitFor(Of Usage)()
                            ' Starting from the second row must still export both records, each
                            ' once.
                            l.USEMainDataGridView.CurrentCell = l.USEMainDataGridView.Rows(1).Cells(1)
                            TestSupport.Answer(DialogResult.OK)
                            l.ExportNewRecordsToolStripMenuItem.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("(2) Records exported"))
                            ' Both IDs are in the home database.
                            Assert.Equal(2L, CLng(TestSupport.Query(home, "SELECT COUNT(*) FROM USEMain WHERE USE_ID IN (?, ?)", id, id2)))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheListExportsToOracle()
        Dim settings As WELDEFEN.My.MySettings = WELDEFEN.My.MySettings.Default
        ' The four settings are saved before the test changes them. The Finally block puts them
        ' back.
        Dim before As Object() = {settings.OrDsource, settings.OrUserId, settings.OrPass, settings.ShowOracleFunc}
        Try
            TestSupport.Run(Sub()
                                Start()
                                Dim oracle As String = Path.Combine(dataDir, "OracleStandIn.db")
                                File.Copy(Path.Combine(BuildFolder, "OracleStandIn.db"), oracle)
                                ' The connection settings point at the copied database file, and
                                ' the Oracle functions are switched on.
                                settings.OrDsource = oracle
                                settings.OrUserId = "k9"
                                settings.OrPass = "k9"
                                settings.ShowOracleFunc = True
                                Dim id As String = EnterRecord("Track", Date.Today)
                                TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type) VALUES ('a0000000-0000-0000-0000-000000000001', ?, 'Narcotics')", id)
                                Dim l As Usage = WaitFor(Of Usage)()
                                l.btnSynchHome.PerformClick()
                                ' Once btnSynchHome is clicked, the Oracle export item is offered.
                                Assert.True(l.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                                ' Run twice: the second run replaces the record and its activity.
                                TestSupport.Answer(DialogResult.OK, DialogResult.OK, DialogResult.OK)
                                l.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                                l.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                                Assert.Equal(2, TestSupport.Shown.Where(Function(m) m.StartsWith("(1) Records exported")).Count())
                                ' After two runs the record is there once, with its type.
                                Assert.Equal("Track", CStr(TestSupport.Query(oracle, "SELECT USE_Type FROM USEMain WHERE USE_ID = ?", id)))
                                ' The second run replaced the record's activity rather than adding
                                ' a second one.
                                Assert.Equal(1, TestSupport.Count(oracle, "SELECT COUNT(*) FROM usageacts WHERE USE_ID = ?", id))
                                ' A record of an old version, with a short ID, gets a new one, and its activity with it.
                                Seed("u-9", "Administrator", Date.Today)
                                TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type) VALUES ('a0000000-0000-0000-0000-000000000009', 'u-9', 'Track')")
                                ' The list is closed and reopened so it loads the record seeded
                                ' after it opened.
                                l.Close()
                                l = OpenList()
                                l.btnSynchHome.PerformClick()
                                ' Started on the last of the two rows, the export still takes both.
                                TestSupport.Query(Db, "UPDATE USEMain SET USE_ReqAgy = 'County'")
                                l.USEMainDataGridView.CurrentCell = l.USEMainDataGridView.Rows(1).Cells(1)
                                TestSupport.Answer(DialogResult.OK, DialogResult.OK)
                                l.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                                ' Two records are exported, even though the export started on the
                                ' second row.
                                Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("(2) Records exported"))
                                Assert.Equal(2, TestSupport.Count(oracle, "SELECT COUNT(*) FROM USEMain WHERE USE_ReqAgy = 'County'"))
                                ' Each exported activity joins to an exported record, so the
                                ' activity followed its record's ID.
                                Assert.Equal(2, TestSupport.Count(oracle, "SELECT COUNT(*) FROM usageacts a JOIN USEMain m ON a.USE_ID = m.USE_ID"))
                            End Sub)
        Finally
            ' My.Settings.Default is one object for the whole process, so it is restored whatever
            ' the test did.
            settings.OrDsource = CStr(before(0))
            settings.OrUserId = CStr(before(1))
            settings.OrPass = CStr(before(2))
            settings.ShowOracleFunc = CBool(before(3))
        End Try
    End Sub

    <Fact>
    Public Sub RecordMaintenanceCleansActivitiesAndBlankRecords()
        TestSupport.Run(Sub()
                            Start()
                            EnterRecord("Track", Date.Today)
                            ' A record with only an ID and a handler counts as blank for the
                            ' deletion below.
                            TestSupport.Query(Db, "INSERT INTO USEMain (USE_ID, USE_Handler) VALUES ('blank-1', 'Administrator')")
                            ' The activity has a weight in ounces and no pounds value. Its USE_ID
                            ' matches no record.
                            TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type, UseAct_Wgt, UseAct_WgtUnit) VALUES ('act-1', 'x', 'Narcotics', 24, 'OZ.')")
                            Dim l As Usage = WaitFor(Of Usage)()
                            ' BeginInvoke queues the clicks on the form's message loop, so they
                            ' run once the maintenance form is showing, not while it is being
                            ' opened.
                            TestSupport.WhenShown(Of UseActList)(Sub(m) m.BeginInvoke(New MethodInvoker(Sub()
                                                                                                                m.btnMaint.PerformClick()
                                                                                                                m.btnExit.PerformClick()
                                                                                                            End Sub)))
                            l.UsageActMaintenanceToolStripMenuItem.PerformClick()
                            ' Maintenance converts 24 ounces to 24 / 16 = 1.5 pounds.
                            Assert.Equal(1.5, CDbl(TestSupport.Query(Db, "SELECT UseAct_WgtLbs FROM usageacts")))
                            ' Maintenance also fills in the missing property number as "N/A".
                            Assert.Equal("N/A", CStr(TestSupport.Query(Db, "SELECT UseAct_PropertyNum FROM usageacts")))

                            TestSupport.Answer(DialogResult.Yes)
                            l.SelectBlankRecordsForDeletionToolStripMenuItem.PerformClick()
                            ' Answered Yes, only the one blank record goes. The entered record
                            ' stays.
                            Assert.Contains(TestSupport.Shown, Function(m) m = "Deleted 1 records.")
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = 'blank-1'"))
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorAddsActivities()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            TestSupport.Answer(DialogResult.Yes)   ' no activities yet: create one now?
                            TestSupport.WhenShown(Of UseAct)(Sub(a) a.BeginInvoke(New MethodInvoker(Sub()
                                                                                                       a.UseAct_TypeTextBox.Text = "Narcotics"
                                                                                                       a.UseAct_LocTypeTextBox.Text = "Vehicle"
                                                                                                       a.btnExit.PerformClick()
                                                                                                   End Sub)))
                            f.TabControl1.SelectedTab = f.TabPage2
                            ' A leftover value is put in myGuid first, so the check below shows
                            ' the activity is linked to this record's ID, not to that value.
                            Module1.myGuid = "id of a record another screen used"
                            f.btnAddAct.PerformClick()
                            ' The activity typed in UseAct was saved under the editor's record.
                            Assert.Equal("Narcotics", CStr(TestSupport.Query(Db, "SELECT UseAct_Type FROM usageacts WHERE USE_ID = ?", f.USE_IDTextBox.Text)))
                            ' The activity as the editor saved it passes Usage Act Maintenance.
                            TestSupport.WhenShown(Of UseActList)(Sub(m) m.BeginInvoke(New MethodInvoker(Sub()
                                                                                                                m.btnMaint.PerformClick()
                                                                                                                m.Close()
                                                                                                            End Sub)))
                            f.btnExit.PerformClick()
                            WaitFor(Of Usage)().UsageActMaintenanceToolStripMenuItem.PerformClick()
                            ' Maintenance raised no error on it.
                            TestSupport.NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorAddsSubjectsAndVehicles()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            Dim id As String = f.USE_IDTextBox.Text
                            f.TabControl1.SelectedTab = f.TabPage7
                            TestSupport.Answer(DialogResult.Yes)   ' no subjects yet: create one now? (NameBase is left, the name typed)
                            f.btnSuspects.PerformClick()
                            Dim s As Suspects = WaitFor(Of Suspects)()
                            ' The program shows a message when there are no subjects yet. The test
                            ' waits for it before typing.
                            WaitMessage("There are currently no Subject records")
                            s.SUS_LastTextBox.Text = "Doe"
                            s.SuspectsBindingNavigatorSaveItem.PerformClick()
                            s.btnExit.PerformClick()
                            ' The saved subject is linked to the usage record.
                            Assert.Equal("Doe", CStr(TestSupport.Query(Db, "SELECT SUS_Last FROM suspects WHERE USE_ID = ?", id)))

                            f.TabControl1.SelectedTab = f.TabPage8
                            TestSupport.Answer(DialogResult.Yes)   ' no vehicles yet: create one now?
                            f.btnEditVehicle.PerformClick()
                            Dim v As Vehicles = WaitFor(Of Vehicles)()
                            ' The vehicle form shows the same kind of message when there are no
                            ' vehicles.
                            WaitMessage("There are currently no Vehicle records")
                            v.VEH_LICnumTextBox.Text = "ABC123"
                            v.VehiclesBindingNavigatorSaveItem.PerformClick()
                            v.btnExit.PerformClick()
                            ' The vehicle is linked to the usage record too.
                            Assert.Equal("ABC123", CStr(TestSupport.Query(Db, "SELECT VEH_LICnum FROM vehicles WHERE USE_ID = ?", id)))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorOpensTheUseOfForceReport()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            f.TabControl1.SelectedTab = f.TabPage7
                            f.btnUOF.PerformClick()
                            Dim u As UOF = WaitFor(Of UOF)()
                            u.btnAddUOF.PerformClick()
                            ' A report added from the editor carries the editor's record ID.
                            Assert.Equal(f.USE_IDTextBox.Text, u.USE_IDTextBox.Text)
                            ' Opening the use-of-force form put the record's narrative on the
                            ' clipboard.
                            Assert.Equal("Track to the river.", Clipboard.GetText())
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorChecksTheNarrativeAndCopiesIt()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            f.btnSpellChecker.PerformClick()
                            f.btnGrammerCheck.PerformClick()
                            ' The two checks each show the completion message and leave the
                            ' narrative unchanged.
                            Assert.Equal(2, TestSupport.Shown.Where(Function(m) m = "The spelling check is complete.").Count())
                            Assert.Equal("Track to the river.", f.USE_NarrativeTextBox.Text)
                            f.btnClipBoard.PerformClick()
                            ' The clipboard button copies the narrative.
                            Assert.Equal("Track to the river.", Clipboard.GetText())
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorAttachesFiles()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            ' A small text file in the data folder serves as the attachment.
                            Dim file As String = Path.Combine(dataDir, "scene.txt")
                            IO.File.WriteAllText(file, "scene notes")
                            ' The viewer's steps are queued with BeginInvoke so they run after the
                            ' viewer has opened.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(iv) iv.BeginInvoke(New MethodInvoker(Sub()
                                                                                                              iv.btnAddFile.PerformClick()
                                                                                                              iv.txtFileName.Text = file
                                                                                                              iv.txtDescription.Text = "Scene"
                                                                                                              iv.btnAccept.PerformClick()
                                                                                                              iv.Close()
                                                                                                          End Sub)))
                            f.btnPictures.PerformClick()
                            ' The attachment is saved as a PicInfo row with the process "usage"
                            ' and the record's ID.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM PicInfo WHERE Pic_Process = 'usage' AND Pic_Misc = ?", f.USE_IDTextBox.Text))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorShowsTheRecordReport()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = SavedRecord()
                            f.btnReport.PerformClick()
                            ' The report button shows the viewer, and a second click hides it.
                            Assert.True(f.ReportViewer1.Visible)
                            ' The report was handed the one record.
                            Assert.Equal(1, ReportRows(f.ReportViewer1, "DsTngReport_UsageReportData"))
                            f.btnReport.PerformClick()
                            Assert.False(f.ReportViewer1.Visible)
                        End Sub)
    End Sub

    ''' <summary>A record seeded with times, one activity, subject and vehicle, opened from the list in the editor.</summary>
    Private Shared Function OpenSeeded(ByVal id As String) As UseForm
        Seed(id, "Administrator", Date.Today)
        ' Departure, arrival and clear are all set to the record's date, so the times are filled.
        TestSupport.Query(Db, "UPDATE USEMain SET USE_DepartTime = USE_Date, USE_ArriveTime = USE_Date, USE_ClearTime = USE_Date WHERE USE_ID = ?", id)
        ' One activity, one subject and one vehicle are linked to the record. Each ID is the
        ' record's ID with a prefix: "a-", "s-" and "v-".
        TestSupport.Query(Db, "INSERT INTO usageacts (UseAct_ID, USE_ID, UseAct_Type) VALUES (?, ?, 'Narcotics')", "a-" & id, id)
        TestSupport.Query(Db, "INSERT INTO suspects (SUS_ID, USE_ID, SUS_Last) VALUES (?, ?, 'Doe')", "s-" & id, id)
        TestSupport.Query(Db, "INSERT INTO vehicles (VEH_ID, USE_ID, VEH_LICnum) VALUES (?, ?, 'ABC123')", "v-" & id, id)
        Dim list As Usage = OpenList()
        ' The list row whose ID column matches is made current. If none matches, the current cell
        ' stays where the list put it.
        For Each r As DataGridViewRow In list.USEMainDataGridView.Rows
            If CStr(r.Cells("DataGridViewTextBoxColumn1").Value) = id Then list.USEMainDataGridView.CurrentCell = r.Cells(1)
        Next
        Raise(list.USEMainDataGridView, "OnDoubleClick")
        Return WaitFor(Of UseForm)()
    End Function

    <Fact>
    Public Sub ASaveThatFailsOnTheActivitiesTabShowsTheFirstTab()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            ' Emptying the clear time makes the save that switching tabs triggers
                            ' fail.
                            f.USE_ClearTimeTextBox.Text = ""
                            f.TabControl1.SelectedTab = f.TabPage2
                            TestSupport.Pump()
                            ' After the failed save, the first tab is selected again.
                            Assert.Same(f.TabPage1, f.TabControl1.SelectedTab)
                            ' Only the first tab page is visible after the switch is undone.
                            Assert.Equal("True|False", f.TabPage1.Visible & "|" & f.TabPage2.Visible)
                        End Sub)
    End Sub

    ''' <summary>Close closes the editor on a record whose number and date boxes are empty (New Record, then back to it).</summary>
    <Fact>
    Public Sub TheEditorClosesOnARecordWithEmptyNumberBoxes()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            ' New Record and then Move Previous land on a record whose number and
                            ' date boxes are empty.
                            f.btnAddUsage.PerformClick()
                            f.BindingNavigatorMovePreviousItem.PerformClick()
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            ' Close still closes the editor.
                            Assert.True(f.IsDisposed)
                        End Sub)
    End Sub

    <Fact>
    Public Sub NewRecordInTheEditorLeavesTheOpenRecord()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            f.btnAddUsage.PerformClick()
                            ' The new record gets its own times before its save.
                            Calendar(f, f.btnAtimeCal, Date.Today, "10:15")
                            Calendar(f, f.btnCtimeCal, Date.Today, "12:45")
                            f.USE_TypeTextBox.Text = "Building"
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            ' Both records exist: the new Building one and the opened Track one.
                            Assert.Equal("Building|Track", Value("SELECT group_concat(USE_Type, '|') FROM (SELECT USE_Type FROM USEMain ORDER BY USE_Type)"))
                            ' The opened record was not overwritten by the new one.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = 'u-1'"))
                        End Sub)
    End Sub

    ''' <summary>The navigator's position box sits beside Move previous, not on it, and a record's number typed there with Enter shows that record.</summary>
    <Fact>
    Public Sub ThePositionBoxShowsTheRecordTyped()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = OpenSeeded("u-1")
                            ' New Record makes two records, so position 1 differs from the current
                            ' one.
                            f.btnAddUsage.PerformClick()
                            Dim box As ToolStripTextBox = f.BindingNavigatorPositionItem
                            ' The position box's bounds must not overlap the Move Previous button.
                            Assert.False(box.Bounds.IntersectsWith(f.BindingNavigatorMovePreviousItem.Bounds), box.Bounds.ToString())
                            box.Control.Focus()
                            box.Text = "1"
                            TestSupport.PressKey(box.Control, Keys.Enter)
                            ' Position 1 is the opened record, and the box shows 1.
                            Assert.Equal("u-1|1", f.USE_IDTextBox.Text & "|" & box.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorShowsTheRecordsActivitiesSubjectsAndVehicles()
        TestSupport.Run(Sub()
                            Start()
                            Seed("u-2", "Administrator", Date.Today)
                            ' Record u-2 has a subject that must not appear in u-1's grids.
                            TestSupport.Query(Db, "INSERT INTO suspects (SUS_ID, USE_ID, SUS_Last) VALUES ('s-u-2', 'u-2', 'Roe')")
                            Dim f As UseForm = OpenSeeded("u-1")
                            ' For each row of the three grids, the first cell whose column's data
                            ' name ends in "_ID", with at least one character before it, other
                            ' than USE_ID, is taken. That is the row's own key, such as "a-u-1"
                            ' for the activity. The keys are joined with "|".
                            Dim rows As Func(Of String) = Function() String.Join("|", {f.UsageactsDataGridView, f.SuspectsDataGridView, f.VehiclesDataGridView}.SelectMany(Function(g) g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) "" & r.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.OwningColumn.DataPropertyName Like "*?_ID" AndAlso c.OwningColumn.DataPropertyName <> "USE_ID").Value)))
                            Assert.Equal("a-u-1|s-u-1|v-u-1", rows())
                            ' Saved with an activity, the record says it has one.
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            ' Saving while the activity is present sets USE_ActPresent to 1.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = 'u-1' AND USE_ActPresent = 1"))
                            ' The Delete key on an activity, answered Yes, deletes it, and the record says it has none.
                            f.UsageactsDataGridView.Focus()
                            f.UsageactsDataGridView.CurrentCell = f.UsageactsDataGridView.Rows(0).Cells(1)
                            TestSupport.Answer(DialogResult.Yes)
                            ' The Delete key on the focused activity grid, answered Yes, removes
                            ' the activity.
                            TestSupport.PressKey(f.UsageactsDataGridView, Keys.Delete)
                            Assert.Equal("s-u-1|v-u-1", rows())
                            ' The record is updated to say it has no activity.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = 'u-1' AND USE_ActPresent = 0"))
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM usageacts WHERE USE_ID = 'u-1'"))
                            ' A new record shows none of them.
                            f.btnAddUsage.PerformClick()
                            ' On a new record all three grids are empty.
                            Assert.Equal("", rows())
                        End Sub)
    End Sub

    <Fact>
    Public Sub ANewRecordFromTheListShowsNoOtherRecordsSubjectsOrVehicles()
        TestSupport.Run(Sub()
                            Start()
                            Seed("u-2", "Administrator", Date.Today)
                            TestSupport.Query(Db, "INSERT INTO suspects (SUS_ID, USE_ID, SUS_Last) VALUES ('s-u-2', 'u-2', 'Roe')")
                            TestSupport.Query(Db, "INSERT INTO vehicles (VEH_ID, USE_ID, VEH_LICnum) VALUES ('v-u-2', 'u-2', 'ABC123')")
                            OpenList().btnAddNewUsage.PerformClick()
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            ' Neither the subject nor the vehicle of u-2 shows on the new record.
                            Assert.Equal(0, f.SuspectsBindingSource.Count + f.VehiclesBindingSource.Count)
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheEditorAndTheListFillTheirWindow()
        TestSupport.Run(Sub()
                            Start()
                            ' The editor keeps its layout when the Subjects form opened from it closes.
                            Dim f As UseForm = OpenSeeded("u-1")
                            f.TabControl1.SelectedTab = f.TabPage7
                            f.btnSuspects.PerformClick()
                            WaitFor(Of Suspects)().btnExit.PerformClick()
                            TestSupport.Pump()
                            ' After the subjects form closes, the navigator still spans the
                            ' editor's full width.
                            Assert.Equal(f.ClientSize.Width, f.UsageBindingNavigator.Width)
                            ' Back in the list, its grid and its reports widen with the window.
                            f.btnExit.PerformClick()
                            Dim l As Usage = WaitFor(Of Usage)()
                            ' The main window is enlarged. The grid's width above 1000 shows the
                            ' list follows it.
                            main.Size = New Drawing.Size(1200, 900)
                            TestSupport.Pump()
                            Assert.True(l.USEMainDataGridView.Width > 1000, l.USEMainDataGridView.Size.ToString())
                            l.UsageCompensationBreakdownToolStripMenuItem.PerformClick()
                            ' The report opened afterwards also fills the larger window.
                            Assert.True(l.ReportViewer10.Width > 1000 AndAlso l.ReportViewer10.Height > 500, l.ReportViewer10.Size.ToString())
                        End Sub)
    End Sub

    ''' <summary>Opened from the main window's button on an empty database, the list and its columns fill the window; Delete finds nothing to delete.</summary>
    <Fact>
    Public Sub TheListOpenedFromTheMainWindowFillsIt()
        TestSupport.Run(Sub()
                            Start()
                            Dim l As Usage = OpenList()
                            ' The list fills its parent's client area.
                            Assert.Equal(l.Parent.ClientSize, l.ClientSize)
                            Dim g As DataGridView = l.USEMainDataGridView
                            ' The visible columns' widths add up to between the grid's width less
                            ' the row headers and 4 pixels of slack, and the full width.
                            Assert.InRange(g.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Sum(Function(c) c.Width), g.ClientSize.Width - g.RowHeadersWidth - 4, g.ClientSize.Width)
                            l.btnDelUsage.PerformClick()
                            ' With no rows, Delete shows only this message.
                            Assert.Equal("There are no records showing!", TestSupport.Shown.Last())
                            TestSupport.NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyKeepsTwentyRecords()
        TestSupport.Run(Sub()
                            Start()
                            ' Twenty records already exist before the list opens.
                            For i As Integer = 1 To 20
                                Seed("demo-" & i, "Administrator", Date.Today)
                            Next
                            Dim list As Usage = OpenList()
                            list.btnAddNewUsage.PerformClick()
                            TestSupport.Pump()
                            Assert.Contains(TestSupport.Shown, Function(s) s.StartsWith("DEMO mode limits the number of entries"))
                            ' The New click is refused, and no editor opens.
                            Assert.Empty(TestSupport.OpenForms().OfType(Of UseForm)())
                            ' Nor does the editor's New Record add a twenty-first.
                            TestSupport.Shown.Clear()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            f.btnAddUsage.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(s) s.StartsWith("DEMO mode limits the number of entries"))
                            ' The editor's New Record is refused too, and it keeps only the one
                            ' record it opened.
                            Assert.Equal(1, f.USEMainBindingSource.Count)
                            ' The database still holds twenty records.
                            Assert.Equal(20, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub APickListOpensOnceEachTimeItsBoxIsEntered()
        TestSupport.Run(Sub()
                            Start()
                            OpenList().btnAddNewUsage.PerformClick()
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            Pick("Radio")
                            ' Entering the box opens LookUp once, and Pick answers it.
                            f.USE_ReqMethodTextBox.Focus()
                            ' Mono activates the form again as the list closes, and the user clicks into the box.
                            f.Activate()
                            f.USE_ReqMethodTextBox.Focus()
                            TestSupport.Pump()
                            ' Focusing the same box again without leaving it opens no second
                            ' LookUp.
                            Assert.DoesNotContain("LookUp", TestSupport.Shown)
                            ' Left and entered again, the box opens its list again.
                            Pick("Track")
                            f.USE_TypeTextBox.Focus()
                            Pick("Phone")
                            f.USE_ReqMethodTextBox.Focus()
                            Calendar(f, f.btnAtimeCal, Date.Today, "10:15")
                            Calendar(f, f.btnCtimeCal, Date.Today, "12:45")
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            ' Both picked values are saved.
                            Assert.Equal("Track|Phone", Value("SELECT USE_Type || '|' || USE_ReqMethod FROM USEMain WHERE USE_ID = ?", f.USE_IDTextBox.Text))
                            ' No LookUp was opened without being answered.
                            Assert.DoesNotContain("LookUp", TestSupport.Shown)
                        End Sub)
    End Sub

End Class
