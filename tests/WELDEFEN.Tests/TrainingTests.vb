Imports System.IO
Imports System.Reflection
Imports WELDEFEN

''' <summary>
''' The training list (K9Main's Training button) with its filters, reports, exports, deletion,
''' activity maintenance and record duplication, and the activity entry (TngActs) of the record editor.
''' </summary>
Public Class TrainingTests

    ''' <summary>
    ''' Folder of the current fresh data copy; Start replaces it on each call, so after a second
    ''' Start in one test every later Db query and Seed goes to the new copy.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' Main window of the current login; OpenList clicks its Training button, and the tests read
    ''' its status label, info bar, panel and menu strip.
    ''' </summary>
    Private Shared main As K9Main

    Private Shared ReadOnly Property Db As String
        Get
            ' Each call rebuilds the path from dataDir, so it follows whichever data folder the
            ' last Start made.
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with the pick lists filled, two more users (Smith, level 2; Clerk, level 1), and the login.</summary>
    Private Shared Sub Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999")
        ' Every Start begins from a new data copy, so records and settings rows from an earlier
        ' Start in the same test do not show up.
        dataDir = TestSupport.FreshData()
        ' These rows fill each pick list that Pick answers later. Smith and Clerk both default to
        ' the dog Ace and the admin to Rex, so in the seeded rule tests the filters by dog split
        ' along the same lines as the filters by handler.
        For Each sql As String In {"INSERT INTO k9info (K9_Name) VALUES ('Rex')", "INSERT INTO k9info (K9_Name) VALUES ('Ace')",
                                   "INSERT INTO sessiontype (sessiontype) VALUES ('Narcotics')", "INSERT INTO sessiontype (sessiontype) VALUES ('Tracking')",
                                   "INSERT INTO districts (districtID) VALUES ('North')", "INSERT INTO weather (weatherID, weathercond) VALUES ('1', 'Clear')",
                                   "INSERT INTO trainingtypes (TngTypes_Type) VALUES ('Narcotic find')", "INSERT INTO Unittable (unittype) VALUES ('Box')",
                                   "INSERT INTO hideloc (hidelocsel) VALUES ('Car trunk')", "INSERT INTO aidtypes (Aidtype_ID, aidtype) VALUES ('1', 'Marijuana')",
                                   "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Smith', 'smith', '1234', '2', 'Ace')",
                                   "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Clerk', 'clerk', '1111', '1', 'Ace')",
                                   "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'"}
            ' Plain statement with no parameters; the values are written into the SQL text itself.
            TestSupport.Query(Db, sql)
        Next
        ' A program start begins with no list filter chosen.
        For i As Integer = 19 To 22
            ' The module array is shared and outlives a form, so clearing these entries keeps a
            ' filter left by an earlier test in the same process out of this one.
            Module1.AgyInfo(i) = Nothing
        Next
        ' With the default arguments this logs in as admin, whose records the lists and messages
        ' name "Administrator".
        main = TestSupport.Login(user, pass)
    End Sub

    ''' <summary>
    ''' Clicks the main window's Training button, lets the form appear, and returns the list form
    ''' that opened.
    ''' </summary>
    Private Shared Function OpenList() As Training
        main.btnTraining.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of Training)()
    End Function

    ''' <summary>Answers the next LookUp with the item, then enters the box that opens it.</summary>
    Private Shared Sub Pick(ByVal box As Control, ByVal item As String)
        ' The answer is registered before the box takes focus, because the LookUp opens from the
        ' focus; the handler selects the item and accepts it.
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
        ' Focus only succeeds on a visible control, so a box on a hidden tab page needs its tab
        ' selected first, as EnterRecord does for the weather boxes.
        box.Focus()
        TestSupport.Pump()
    End Sub

    ''' <summary>
    ''' The button opens the calendar panel for its field; the date is set to today, the time typed
    ''' into the masked box, and OK writes the date and time back into that field.
    ''' </summary>
    Private Shared Sub Calendar(ByVal f As TngForm, ByVal btn As Button, ByVal time As String)
        btn.PerformClick()
        f.MonthCalendar1.SetDate(Date.Today)
        f.MaskedTextBox2.Text = time
        f.BbtnOk.PerformClick()
    End Sub

    ''' <summary>
    ''' Enters today's training record as a user does: the list's New, type, district and weather
    ''' from LookUp, start and finish from the calendar panel (2.25 hours), then Close back to the list.
    ''' </summary>
    Private Shared Function EnterRecord(ByVal type As String, Optional ByVal withActivity As Boolean = False) As String
        ' An open list is reused, and the last one found is taken; only when none is open is the
        ' Training button pressed.
        Dim list As Training = TestSupport.OpenForms().OfType(Of Training)().LastOrDefault()
        If list Is Nothing Then list = OpenList()
        list.btnNewTng.PerformClick()
        Dim f As TngForm = WaitFor(Of TngForm)()
        ' 09:30 to 11:45 is 2 hours 15 minutes, which the record shows as a total time of 2.25;
        ' the list tests check that figure.
        Calendar(f, f.btnAtimeCal, "09:30")
        Calendar(f, f.btnCtimeCal, "11:45")
        Pick(f.TNG_TypeTextBox, type)
        Pick(f.TNG_DistrictTextBox, "North")
        ' The weather boxes sit on this tab, and Pick needs them visible to take focus.
        f.TabControl1.SelectedTab = f.TabPage6
        Pick(f.TNG_Weather1TextBox, "Clear")
        Pick(f.TNG_Weather2TextBox, "Clear")
        If withActivity Then
            AddActivity(f, Sub(a)
                               a.TngAct_TypeTextBox.Text = "Narcotic find"
                               a.TngAct_UnitTextBox.Text = "Box"
                               a.TngAct_HideLocTextBox.Text = "Car trunk"
                           End Sub)
        End If
        ' The ID is read before Exit, since the editor closes and its controls go with it.
        Dim id As String = f.TNG_IDTextBox.Text
        ' Closing the editor brings a list back; opening a record from the list closes the list,
        ' so the Training form waited for here may be a new one.
        f.btnExit.PerformClick()
        TestSupport.Pump()
        WaitFor(Of Training)()
        Return id
    End Function

    ''' <summary>Opens the activities of the record (TngActs), adds one new activity filled by fill, and closes.</summary>
    Private Shared Sub AddActivity(ByVal f As TngForm, ByVal fill As Action(Of TngActs))
        ' The activities tab is shown and messages pumped so that the record's activity binding
        ' source is filled before it is counted.
        f.TabControl1.SelectedTab = f.TabPage2
        TestSupport.Pump()
        ' A record without activities offers a new one; otherwise New is pressed.
        Dim hasActs As Boolean = f.TrainingactsBindingSource.Count > 0
        ' Queued Yes answers the prompt that offers a new activity for a record that has none.
        If Not hasActs Then TestSupport.Answer(DialogResult.Yes)
        ' Inside TngActs: a record that already has activities opens on one of them, so New is
        ' pressed first to keep the fill from overwriting it; the later trainingacts counts show
        ' that Exit keeps the filled activity.
        TestSupport.WhenShown(Of TngActs)(Sub(a)
                                              TestSupport.Pump()
                                              If hasActs Then a.btnNewAct.PerformClick()
                                              fill(a)
                                              a.btnExit.PerformClick()
                                          End Sub)
        ' The editor's New Activity button opens TngActs, which fires the handler set up above.
        f.btnNewAct.PerformClick()
    End Sub

    ''' <summary>A training record put straight into the database (for the rule tests).</summary>
    Private Shared Sub Seed(ByVal id As String, ByVal handler As Object, ByVal k9 As String, ByVal type As String, ByVal day As Date)
        ' Parameters fill the question marks in order: ID, handler, dog, type, date. The handler
        ' is typed Object so that DBNull.Value can seed a record without one. Total time is fixed
        ' at 2 and district and weather at the pick list values, and the date goes in as
        ' year-first text.
        TestSupport.Query(Db, "INSERT INTO training (TNG_ID, TNG_Handler, TNG_K9, TNG_Type, TNG_Date, TNG_TotalTime, TNG_District, TNG_Weather1, TNG_Weather2) VALUES (?, ?, ?, ?, ?, 2, 'North', 'Clear', 'Clear')", id, handler, k9, type, day.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    ''' <summary>
    ''' Moves the grid's current cell, and so the list's position, to the row with that ID. If more
    ''' than one row matches, the last one wins; if none matches, the selection stays where it was.
    ''' </summary>
    Private Shared Sub SelectRow(ByVal t As Training, ByVal id As String)
        For Each r As DataGridViewRow In t.TrainingDataGridView.Rows
            If CStr(r.Cells("TNGIDDataGridViewTextBoxColumn").Value) = id Then t.TrainingDataGridView.CurrentCell = r.Cells(0)
        Next
    End Sub

    ''' <summary>Opens the record by a click on its row, and closes it back to the list.</summary>
    Private Shared Function BackFromRecord(ByVal t As Training, ByVal id As String) As Training
        ' A single click on a row opens that record. Control.OnClick is protected, so it is called
        ' by reflection on the grid.
        SelectRow(t, id)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
        TestSupport.Pump()
        WaitFor(Of TngForm)().btnExit.PerformClick()
        TestSupport.Pump()
        ' The list that comes back is a new form, so callers must go on with this returned
        ' instance and not the old one.
        Return WaitFor(Of Training)()
    End Function

    ''' <summary>
    ''' A record entered through the list is counted, reported in the status line and the month
    ''' total, opens from a double click, and on leaving the list the main window's panel and menu
    ''' return.
    ''' </summary>
    <Fact>
    Public Sub NewRecordIsListedAndOpened()
        TestSupport.Run(Sub()
                            Start()
                            Dim t As Training = OpenList()
                            ' Opening the list selects its entry in the main window's info bar.
                            Assert.Equal("Training report Listing", CStr(main.lstInfoBar.SelectedItem))
                            Dim id As String = EnterRecord("Narcotics")
                            t = WaitFor(Of Training)()
                            Assert.Equal(1, t.TrainingBindingSource.Count)
                            Assert.Equal("Displaying all Training records for Administrator", main.lblStatus.Text)
                            ' The only record is this month's 2.25 hours, so the month total
                            ' equals it.
                            Assert.Equal("This Month- 2.25", t.lblTngMonth.Text)
                            ' A double click on the row opens it in the editor; the list closes.
                            SelectRow(t, id)
                            ' Double click goes through the protected OnDoubleClick, called by
                            ' reflection like OnClick in BackFromRecord.
                            GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            Assert.True(t.IsDisposed)
                            ' The three fields are joined into one string so that a single
                            ' assertion shows all of them on failure.
                            Assert.Equal(id & "|Narcotics|2.25", f.TNG_IDTextBox.Text & "|" & f.TNG_TypeTextBox.Text & "|" & f.TNG_TotalTimeTextBox.Text)
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            WaitFor(Of Training)().btnExit.PerformClick()
                            ' After the list is closed, the main window's side panel is back at
                            ' width 200 and the menu strip shows again.
                            Assert.Equal(200, main.Panel1.Width)
                            Assert.True(main.MnuStripMain.Visible)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Each Show Me… filter lists the matching records and says so in the status line.</summary>
    <Fact>
    Public Sub FiltersListTheMatchingRecords()
        TestSupport.Run(Sub()
                            Start()
                            ' Seeds: the admin (dog Rex) has a1 and a2 today, a3 last month and a4
                            ' last year; Smith (dog Ace) has s1 today and s2 last year. Six
                            ' records in all, three of them today.
                            Dim today As Date = Date.Today
                            Seed("a1", "Administrator", "Rex", "Narcotics", today)
                            Seed("a2", "Administrator", "Rex", "Tracking", today)
                            Seed("a3", "Administrator", "Rex", "Narcotics", today.AddMonths(-1))
                            Seed("a4", "Administrator", "Rex", "Narcotics", today.AddYears(-1))
                            Seed("s1", "Smith", "Ace", "Narcotics", today)
                            Seed("s2", "Smith", "Ace", "Tracking", today.AddYears(-1))
                            Dim t As Training = OpenList()
                            ' 1 when last month is in this year, so a3 falls into "selected year";
                            ' in January last month is December of last year and this is 0. For
                            ' example, in March the admin's selected-year count is 2 + 1 = 3 (a1,
                            ' a2, a3).
                            Dim thisYear As Integer = If(today.AddMonths(-1).Year = today.Year, 1, 0)
                            ' Each pair is a menu item and the count it must list: the "All" items
                            ' cover every user (6 in all, 3 this month), and the handler and dog
                            ' items cover only the admin's four (a1 to a4), because all of them
                            ' are Rex's. The selected month and year items start on the current
                            ' ones.
                            Dim expected As New List(Of KeyValuePair(Of ToolStripMenuItem, Integer)) From {
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuAllShowAll, 6),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuAllAllThisMonth, 3),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuAllSelectedMonth, 3),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuAllSelectedYear, 3 + thisYear),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.ByTodaysDateToolStripMenuItem, 3),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuHandlerAll, 4),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuHandlerThisMonth, 2),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuHandlerSelMonth, 2),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuHandlerSelYear, 2 + thisYear),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuK9All, 4),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuK9ThisMonth, 2),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuK9SelMonth, 2),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.mnuK9SelYear, 2 + thisYear),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.subShowAllEnteredDate, 3),
                                New KeyValuePair(Of ToolStripMenuItem, Integer)(t.SubEnteredDateSelHandler, 2)}
                            ' The items are clicked in list order, and each count is read right
                            ' after its own click.
                            For Each p In expected
                                p.Key.PerformClick()
                                ' Assert.True with a message is used so that a failure names the
                                ' menu item and the count it actually listed.
                                Assert.True(p.Value = t.TrainingBindingSource.Count, p.Key.Text & ": " & t.TrainingBindingSource.Count)
                            Next
                            ' The last filter clicked was the admin's entered date, which the
                            ' status line reports with today's date in the current culture.
                            Assert.Equal("Displaying all Training records for Administrator on " & CStr(today), main.lblStatus.Text)
                            ' The type filters list once a type is picked, for the user or for all users.
                            t.mnuTypeAll.PerformClick()
                            t.CboSelList.SelectedItem = "Narcotics"
                            Assert.Equal(3, t.TrainingBindingSource.Count)
                            t.cboSecondList.SelectedItem = "All Users"
                            Assert.Equal(4, t.TrainingBindingSource.Count)
                            ' Narcotics this month is a1 alone, because s1 is not counted here.
                            t.mnuTypeThisMonth.PerformClick()
                            t.CboSelList.SelectedItem = "Narcotics"
                            Assert.Equal(1, t.TrainingBindingSource.Count)
                            ' Tracking in the selected year is only a2, since s2 is from last
                            ' year.
                            t.mnuTypeSelYear.PerformClick()
                            t.CboSelList.SelectedItem = "Tracking"
                            Assert.Equal(1, t.TrainingBindingSource.Count)
                            ' Another handler, and a date typed in.
                            t.mnuHandlerAll.PerformClick()
                            ' Smith's records are s1 and s2, whatever their dates.
                            t.CboSelList.SelectedItem = "Smith"
                            Assert.Equal(2, t.TrainingBindingSource.Count)
                            t.subShowAllEnteredDate.PerformClick()
                            ' Typing last month's date as text filters too; only a3 carries that
                            ' date.
                            t.cboSecondList.Text = today.AddMonths(-1).ToShortDateString()
                            Assert.Equal(1, t.TrainingBindingSource.Count)
                            NoErrors()
                            ' A level 1 user, whose type filters lock the handler list, still picks a dog's year.
                            Start("clerk", "1111")
                            t = OpenList()
                            t.mnuTypeAll.PerformClick()
                            t.mnuK9SelYear.PerformClick()
                            ' The second list stays enabled for picking the year even after a type
                            ' filter has run.
                            Assert.True(t.cboSecondList.Enabled)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' A chosen month or year is what the open report shows, and the list keeps it when it comes back
    ''' from a record.
    ''' </summary>
    <Fact>
    Public Sub ChosenMonthOrYearIsReportedAndKept()
        TestSupport.Run(Sub()
                            Start()
                            ' One admin record today (entered through the editor) and s1 for Smith
                            ' a year ago give two distinct years and months to switch between.
                            Dim id As String = EnterRecord("Narcotics")
                            Seed("s1", "Smith", "Ace", "Tracking", Date.Today.AddYears(-1))
                            Dim t As Training = WaitFor(Of Training)()
                            ' With the selected year filter on, the activity summary report is
                            ' opened; its table holds only this year's record.
                            t.mnuAllSelectedYear.PerformClick()
                            t.mnuTngActSummary.PerformClick()
                            Assert.Equal(1, t.DsTngReport.DataTable1.Rows.Count)
                            ' Typing last year into the second list refreshes the open report,
                            ' which now shows s1.
                            t.cboSecondList.Text = CStr(Date.Today.Year - 1)
                            Assert.Equal("s1", t.DsTngReport.DataTable1(0).TNG_ID)
                            ' Switching to the selected month filter returns to the current month
                            ' and so to the entered record.
                            t.mnuAllSelectedMonth.PerformClick()
                            Assert.Equal(id, t.DsTngReport.DataTable1(0).TNG_ID)
                            ' A month is typed as month, dash, year; a year ago gives s1 again.
                            t.cboSecondList.Text = Date.Today.AddYears(-1).Month & "-" & (Date.Today.Year - 1)
                            Assert.Equal("s1", t.DsTngReport.DataTable1(0).TNG_ID)
                            ' Preview hides the report and shows the grid again, as the report
                            ' test also checks.
                            t.btnPreview.PerformClick()
                            ' Back from a record, the list shows the chosen month again.
                            SelectRow(t, "s1")
                            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()
                            WaitFor(Of TngForm)().btnExit.PerformClick()
                            TestSupport.Pump()
                            t = WaitFor(Of Training)()
                            ' The list rebuilt after the record closes keeps last year's month, so
                            ' it still lists s1 alone.
                            Assert.Equal(1, t.TrainingBindingSource.Count)
                            Assert.Equal("s1", CStr(t.TrainingDataGridView.Rows(0).Cells("TNGIDDataGridViewTextBoxColumn").Value))
                            ' Back in a handler filter, the handlers are offered again.
                            t.mnuHandlerSelMonth.PerformClick()
                            t = BackFromRecord(t, id)
                            ' Smith is looked for in the handler list, which is filled again when
                            ' a list comes back with a handler filter set.
                            Assert.Contains("Smith", t.CboSelList.Items.Cast(Of Object)().Select(Function(i) CStr(i)))
                            ' Back in All Users, the list has the agency for its reports.
                            t.mnuHandlerAll.PerformClick()
                            t.CboSelList.SelectedItem = "All Users"
                            t = BackFromRecord(t, id)
                            ' Exactly one agency row is loaded for the reports after coming back
                            ' in All Users.
                            Assert.Equal(1, t.WELDEFENDataSet.AgencyInfo.Count)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' Each of the nine report menu items shows its own viewer over the grid, with the listed
    ''' records as data, and Preview brings the grid back.
    ''' </summary>
    <Fact>
    Public Sub NineReportsShowTheListedRecords()
        TestSupport.Run(Sub()
                            Start()
                            ' Two admin records, one with an activity, and s1 for Smith; the list
                            ' shows only the admin's two.
                            EnterRecord("Narcotics", True)
                            EnterRecord("Tracking")
                            Seed("s1", "Smith", "Ace", "Tracking", Date.Today)
                            Dim t As Training = WaitFor(Of Training)()
                            Dim reports As New Dictionary(Of ToolStripMenuItem, Microsoft.Reporting.WinForms.ReportViewer) From {
                                {t.mnuTngSummary, t.ReportViewer1}, {t.mnuTngTimeSummary, t.ReportViewer2}, {t.mnuTngTimeGrph, t.ReportViewer3},
                                {t.mnuTngActSummGrph, t.ReportViewer4}, {t.mnuTngActSummary, t.ReportViewer5}, {t.mnuTngActTotGraph, t.ReportViewer6},
                                {t.mnuTngPerform, t.ReportViewer7}, {t.TrainingOverallSummaryToolStripMenuItem, t.ReportViewer8},
                                {t.TrainingCompensationSummaryToolStripMenuItem, t.ReportViewer9}}
                            For Each r In reports
                                r.Key.PerformClick()
                                Assert.True(r.Value.Visible, r.Key.Text)
                                Assert.False(t.TrainingDataGridView.Visible)
                                ' The listed records, or their activities (a record without any gives one row).
                                Dim source = r.Value.LocalReport.DataSources.First(Function(d) d.Name.EndsWith("_training") Or d.Name.EndsWith("_DataTable1"))
                                ' 2 in both cases: two records, or one activity row for the record
                                ' with an activity plus one row for the record without any.
                                Assert.Equal(2, CType(source.Value, BindingSource).Count)
                                ' Each report is closed before the next is opened, so only one
                                ' viewer is visible at a time.
                                t.btnPreview.PerformClick()
                                Assert.False(r.Value.Visible)
                                Assert.True(t.TrainingDataGridView.Visible)
                            Next
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Only the record's handler or a supervisor (level 3) deletes a record from the list.</summary>
    <Fact>
    Public Sub DeletionNeedsTheHandlerOrASupervisor()
        TestSupport.Run(Sub()
                            ' Smith is level 2: not a supervisor, and the handler of his own
                            ' record only.
                            Start("smith", "1234")
                            Dim own As String = EnterRecord("Tracking")
                            Seed("a1", "Administrator", "Rex", "Narcotics", Date.Today)
                            Dim t As Training = WaitFor(Of Training)()
                            t.mnuAllShowAll.PerformClick()
                            SelectRow(t, "a1")
                            t.btnDelete.PerformClick()
                            ' Shown records the message texts; the last one is the denial for the
                            ' admin's a1.
                            Assert.StartsWith("Deletion denied!", TestSupport.Shown.Last())
                            SelectRow(t, own)
                            ' The answer is queued before the click, because the confirmation
                            ' comes up while Delete runs.
                            TestSupport.Answer(DialogResult.No)
                            t.btnDelete.PerformClick()
                            Assert.Equal("Deletion aborted!", TestSupport.Shown.Last())
                            TestSupport.Answer(DialogResult.Yes)
                            t.btnDelete.PerformClick()
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM training WHERE TNG_ID = ?", own))
                            ' Only a1 is left after Smith's own record goes.
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM training"))
                            ' A record with no handler may be deleted by anyone.
                            Seed("n1", DBNull.Value, "Rex", "Narcotics", Date.Today)
                            t.mnuAllShowAll.PerformClick()
                            SelectRow(t, "n1")
                            TestSupport.Answer(DialogResult.Yes)
                            t.btnDelete.PerformClick()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM training"))

                            ' A new Start logs in as admin on fresh data; Smith's s1 is then
                            ' deleted by someone other than its handler.
                            Start()
                            Seed("s1", "Smith", "Ace", "Tracking", Date.Today)
                            t = OpenList()
                            t.mnuAllShowAll.PerformClick()
                            SelectRow(t, "s1")
                            TestSupport.Answer(DialogResult.Yes)
                            t.btnDelete.PerformClick()
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM training"))
                        End Sub)
    End Sub

    ''' <summary>Export New copies what the Home database lacks; Export and Overwrite replaces it.</summary>
    <Fact>
    Public Sub ExportsToTheHomeDatabase()
        TestSupport.Run(Sub()
                            ' A unique file under the temp folder keeps each run's Home database
                            ' apart; it starts as a copy of the blank database from the build
                            ' folder.
                            Dim home As String = Path.Combine(Path.GetTempPath(), "weldefen-tests", Guid.NewGuid().ToString("N") & ".mdb")
                            Directory.CreateDirectory(Path.GetDirectoryName(home))
                            File.Copy(Path.Combine(BuildFolder, "BlankWELDEFEN.mdb"), home)
                            ' Both settings are set before Start, so the list they are used from
                            ' opens with them in place.
                            WELDEFEN.My.MySettings.Default.K9ExternalDB = home
                            WELDEFEN.My.MySettings.Default.BackupOnExport = True
                            Start()
                            ' The first record has one activity and the second none, so the export
                            ' has one activity to copy.
                            Dim id As String = EnterRecord("Narcotics", True)
                            EnterRecord("Tracking")
                            Dim t As Training = WaitFor(Of Training)()
                            ' The export takes every listed record, whichever row is selected.
                            t.TrainingBindingSource.MoveLast()
                            ' No backup first; then the export goes ahead.
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                            t.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' Both records reach Home, along with the single activity of the first
                            ' one.
                            Assert.Equal("(2) Records exported to " & home, TestSupport.Shown.Last())
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM training"))
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ?", id))
                            ' Changing the local summary lets the next two exports show which of
                            ' them overwrites.
                            TestSupport.Query(Db, "UPDATE training SET TNG_Summary = 'Vehicle search' WHERE TNG_ID = ?", id)
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                            t.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' Export New skips records Home already has, even when they have
                            ' changed.
                            Assert.Equal("(0) Records exported to " & home, TestSupport.Shown.Last())
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                            t.ExportToolStripMenuItem.PerformClick()
                            ' The overwrite sends both records again and carries the new summary,
                            ' and the activity is not doubled: Home still has one.
                            Assert.Equal("(2) Records exported to " & home, TestSupport.Shown.Last())
                            Assert.Equal("Vehicle search", CStr(TestSupport.Query(home, "SELECT TNG_Summary FROM training WHERE TNG_ID = ?", id)))
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM trainingacts"))
                            ' A record with an old short ID is given a new one, in the list too: it is exported once.
                            Seed("a1", "Administrator", "Rex", "Narcotics", Date.Today)
                            t.mnuAllShowAll.PerformClick()
                            ' Expected counts for two runs in a row: the seeded short-ID record
                            ' goes once, then 0.
                            For Each exported As Integer In {1, 0}
                                TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                                t.ExportNewRecordsToolStripMenuItem.PerformClick()
                                Assert.Equal("(" & exported & ") Records exported to " & home, TestSupport.Shown.Last())
                            Next
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' Exporting to the Oracle connection copies every listed record with its activities,
    ''' overwrites on a second run, and on a failed run leaves the copies already there.
    ''' </summary>
    <Fact>
    Public Sub ExportsToOracle()
        TestSupport.Run(Sub()
                            Start()
                            ' The database file is copied into the fresh data folder, and the
                            ' connection settings point at it before the export runs.
                            Dim oracle As String = Path.Combine(dataDir, "OracleStandIn.db")
                            File.Copy(Path.Combine(BuildFolder, "OracleStandIn.db"), oracle)
                            WELDEFEN.My.MySettings.Default.OrDsource = oracle
                            WELDEFEN.My.MySettings.Default.OrUserId = "k9"
                            WELDEFEN.My.MySettings.Default.OrPass = "k9pass"
                            WELDEFEN.My.MySettings.Default.ShowOracleFunc = True
                            WELDEFEN.My.MySettings.Default.BackupOnExport = True
                            Seed("a1", "Administrator", "Rex", "Tracking", Date.Today)
                            Dim id As String = EnterRecord("Narcotics", True)
                            Dim t As Training = WaitFor(Of Training)()
                            ' With ShowOracleFunc set, this button makes the Oracle overwrite item
                            ' available.
                            t.btnSynchHome.PerformClick()
                            Assert.True(t.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                            ' The last row selected: the export still takes every row once.
                            t.TrainingDataGridView.CurrentCell = t.TrainingDataGridView.Rows(t.TrainingDataGridView.RowCount - 1).Cells(0)
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                            t.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            ' The entered record arrives with its type and a start time, and its
                            ' activity with its hide location.
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM training WHERE TNG_ID = ? AND TNG_Type = 'Narcotics' AND TNG_Start IS NOT NULL", id))
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ? AND TngAct_HideLoc = 'Car trunk'", id))
                            ' The seeded a1 is the only Tracking record, so it is matched by type:
                            ' its short ID is replaced on export.
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM training WHERE TNG_Type = 'Tracking'"))
                            ' Exported again from the same list, the record whose short ID was replaced is overwritten too.
                            TestSupport.Query(Db, "UPDATE training SET TNG_Summary = 'Field track' WHERE TNG_Type = 'Tracking'")
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                            t.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Assert.Equal("Field track", CStr(TestSupport.Query(oracle, "SELECT TNG_Summary FROM training WHERE TNG_Type = 'Tracking'")))
                            NoErrors()
                            ' A date text Oracle can't read (year first) fails the overwrite: the copy already there stays.
                            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                            ' The culture is switched only around this click, and Finally puts the
                            ' old one back even if the export throws, so later steps and tests
                            ' keep the previous culture.
                            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sv-SE")
                            Try
                                TestSupport.Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.OK)
                                t.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Finally
                                Threading.Thread.CurrentThread.CurrentCulture = culture
                            End Try
                            ' The failed overwrite keeps the same two records and the one activity
                            ' that were already there.
                            Assert.Equal(2, Count(oracle, "SELECT COUNT(*) FROM training"))
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ?", id))
                        End Sub)
    End Sub

    ''' <summary>Each ticked handler gets a copy of the record and of each of its activities.</summary>
    <Fact>
    Public Sub RecordIsDuplicatedWithItsActivitiesToTickedHandlers()
        TestSupport.Run(Sub()
                            Start()
                            Dim id As String = EnterRecord("Narcotics", True)
                            ' Distinct evaluation values, set by SQL, let each copied activity be
                            ' matched field by field.
                            TestSupport.Query(Db, "UPDATE trainingacts SET TngAct_SearchEval = 3, TngAct_IndicateEval = 4, TngAct_DifficultyEval = 5 WHERE TNG_ID = ?", id)
                            Dim t As Training = WaitFor(Of Training)()
                            SelectRow(t, id)
                            Dim results As String = ""
                            TestSupport.WhenShown(Of TrainingDuplicate)(Sub(d)
                                                                            For Each r As DataGridViewRow In d.HandlerinfoDataGridView.Rows
                                                                                ' Every handler but the admin is ticked, which here
                                                                                ' means Smith and Clerk.
                                                                                r.Cells("SelectHandler").Value = (CStr(r.Cells("DataGridViewTextBoxColumn1").Value) <> "Administrator")
                                                                            Next
                                                                            d.btnDuplicate.PerformClick()
                                                                            ' The result text is read between the two presses of
                                                                            ' the button.
                                                                            results = d.txtDupResults.Text
                                                                            d.btnDuplicate.PerformClick()
                                                                        End Sub)
                            t.DuplicateThisRecordToMultipleHanToolStripMenuItem.PerformClick()
                            Assert.Contains("Record duplication process complete.", results)
                            For Each handler As String In {"Smith", "Clerk"}
                                ' Each copy is found by handler, type and the 2.25 hours total,
                                ' and must have an ID of its own.
                                Dim copy As String = CStr(TestSupport.Query(Db, "SELECT TNG_ID FROM training WHERE TNG_Handler = ? AND TNG_Type = 'Narcotics' AND TNG_TotalTime = 2.25", handler))
                                Assert.NotEqual(id, copy)
                                Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ? AND TngAct_Type = 'Narcotic find' AND TngAct_HideLoc = 'Car trunk' AND TngAct_SearchEval = 3 AND TngAct_IndicateEval = 4 AND TngAct_DifficultyEval = 5", copy))
                            Next
                            ' Original plus two copies; the original still has just its own one
                            ' activity.
                            Assert.Equal(3, Count(Db, "SELECT COUNT(*) FROM training"))
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ?", id))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' Activity maintenance fills in the empty fields of existing activities: pounds from the
    ''' weight and unit, N/A for height and location, and 0 for the evaluation.
    ''' </summary>
    <Fact>
    Public Sub TrainingActMaintenanceFillsTheEmptyFields()
        TestSupport.Run(Sub()
                            Start()
                            Seed("a1", "Administrator", "Rex", "Narcotics", Date.Today)
                            TestSupport.Query(Db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type, TngAct_Wgt, TngAct_WgtUnit) VALUES ('x1', 'a1', 'Narcotic find', 2, 'KILO(S)')")
                            Dim t As Training = OpenList()
                            ' The handler checks that the seeded activity is listed, runs
                            ' maintenance, and closes.
                            TestSupport.WhenShown(Of TngActList)(Sub(l)
                                                                     Assert.Equal(1, l.TrainingactsBindingSource.Count)
                                                                     l.btnMaint.PerformClick()
                                                                     l.btnExit.PerformClick()
                                                                 End Sub)
                            t.TrainingActMaintenanceToolStripMenuItem.PerformClick()
                            ' The fields are joined into one text for a single check: 2 kilograms
                            ' give 4.4092 pounds (2 × 2.2046).
                            Assert.Equal("4.4092|N/A|N/A|0", CStr(TestSupport.Query(Db, "SELECT TngAct_WgtLbs || '|' || TngAct_Hgt || '|' || TngAct_NarcLoc || '|' || TngAct_SearchEval FROM trainingacts")))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' An activity entered from the record: picks by LookUp, the aid's weight in pounds, and an aid
    ''' added in the aid manager on the way.
    ''' </summary>
    <Fact>
    Public Sub ActivityIsEnteredWithItsPicksAndAid()
        TestSupport.Run(Sub()
                            Start()
                            ' A 500 gram aid, which the activity form should show in pounds once
                            ' it is picked.
                            TestSupport.Query(Db, "INSERT INTO trainingaids (TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_WgtUnit) VALUES ('M-1', 'Marijuana', 500, 'GM(S)')")
                            ' The record already has one activity, so AddActivity presses New and
                            ' the count rises to 2.
                            Dim id As String = EnterRecord("Narcotics", True)
                            Dim t As Training = WaitFor(Of Training)()
                            SelectRow(t, id)
                            ' A single click opens the record in the editor.
                            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            AddActivity(f, Sub(a)
                                               Pick(a.TngAct_TypeTextBox, "Narcotic find")
                                               Pick(a.TngAct_UnitTextBox, "Box")
                                               Pick(a.TngAct_HideLocTextBox, "Car trunk")
                                               ' Choosing the aid by ID fills its weight: 500 grams
                                               ' show as 1.1025 pounds.
                                               a.TngAct_PerformanceComboBox.SelectedItem = "M-1"
                                               Assert.Equal("1.1025", a.TngAct_WgtLbsTextBox.Text)
                                               ' The Aids handler is set up inside the activity
                                               ' handler, before the button that opens the aid
                                               ' manager.
                                               TestSupport.WhenShown(Of Aids)(Sub(aid)
                                                                                  aid.btnNewAid.PerformClick()
                                                                                  aid.TngAids_IDTextBox.Text = "M-2"
                                                                                  Pick(aid.TngAids_TypeTextBox, "Marijuana")
                                                                                  aid.btnExit.PerformClick()
                                                                              End Sub)
                                               a.btnManageAids.PerformClick()
                                               ' After the aid manager closes, the aid list offers
                                               ' the new M-2 along with M-1.
                                               Assert.Equal(2, a.TngAct_PerformanceComboBox.Items.Count)
                                           End Sub)
                            Assert.Equal(2, Count(Db, "SELECT COUNT(*) FROM trainingacts WHERE TNG_ID = ?", id))
                            ' The activity found by its aid carries the picks, the weight in
                            ' pounds, and N/A for height.
                            Assert.Equal("Box|Car trunk|M-1|1.1025|N/A", CStr(TestSupport.Query(Db, "SELECT TngAct_Unit || '|' || TngAct_HideLoc || '|' || TngAct_Performance || '|' || TngAct_WgtLbs || '|' || TngAct_Hgt FROM trainingacts WHERE TngAct_Performance = 'M-1'")))
                            Assert.Equal("Marijuana", CStr(TestSupport.Query(Db, "SELECT TngAids_Type FROM trainingaids WHERE TngAids_ID = 'M-2'")))
                            Assert.Equal(2, Count(Db, "SELECT COUNT(*) FROM trainingaids"))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>With the aid manager blocked, a level 1 user does not reach it from an activity.</summary>
    <Fact>
    Public Sub AidManagerIsBlockedForLevelOneUsers()
        TestSupport.Run(Sub()
                            Start("clerk", "1111")
                            Dim t As Training = OpenList()
                            t.btnNewTng.PerformClick()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            ' No start or finish times are entered; the type, district and weather
                            ' picks are enough for the activity steps.
                            Pick(f.TNG_TypeTextBox, "Tracking")
                            Pick(f.TNG_DistrictTextBox, "North")
                            f.TabControl1.SelectedTab = f.TabPage6
                            Pick(f.TNG_Weather1TextBox, "Clear")
                            Pick(f.TNG_Weather2TextBox, "Clear")
                            Dim opened As Boolean
                            ' The unblocked run comes first, so that reaching the manager is shown
                            ' to work before the blocked run expects it not to open.
                            For Each blocked As Boolean In {False, True}
                                WELDEFEN.My.MySettings.Default.blockAidManAccess = blocked
                                TestSupport.WhenShown(Of Aids)(Sub(aid)
                                                                   opened = True
                                                                   aid.btnExit.PerformClick()
                                                               End Sub)
                                ' The flag is reset after the handler is set up and before the
                                ' activity form opens, so each run reports only its own opening.
                                opened = False
                                ' The first run adds the record's first activity through the Yes
                                ' prompt; the second finds one and presses New.
                                AddActivity(f, Sub(a)
                                                   a.TngAct_TypeTextBox.Text = "Narcotic find"
                                                   a.TngAct_UnitTextBox.Text = "Box"
                                                   a.TngAct_HideLocTextBox.Text = "Car trunk"
                                                   a.btnManageAids.PerformClick()
                                               End Sub)
                                Assert.Equal(Not blocked, opened)
                            Next
                            Assert.Contains("Access to the Training Manager has been blocked for all non-supervisory users!", TestSupport.Shown)
                        End Sub)
    End Sub

End Class
