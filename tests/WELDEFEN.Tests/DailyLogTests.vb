Imports System.IO
Imports WELDEFEN

''' <summary>
''' The daily log (K9Main's Daily Log button) and the citations it opens.
''' </summary>
Public Class DailyLogTests

    ''' <summary>
    ''' Set by Start for each test. Db and the other paths below are built from it.
    ''' </summary>
    Private Shared dataDir As String
    Private Shared main As K9Main

    Private Shared ReadOnly Property Db As String
        Get
            ' DailyLog.mdb in the data folder is the working log. The copy under Home is only the
            ' export target.
            Return Path.Combine(dataDir, "DailyLog.mdb")
        End Get
    End Property

    ''' <summary>Fresh data, a Home database to export to, and admin (level 3) logged in.</summary>
    Private Shared Sub Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999")
        dataDir = TestSupport.FreshData()
        ' Home gets its own copy of the log database, and LogExternalDB points to it, so the home
        ' export writes there and not into the working file.
        Directory.CreateDirectory(Path.Combine(dataDir, "Home"))
        File.Copy(Path.Combine(BuildFolder, "DailyLog.mdb"), Path.Combine(dataDir, "Home", "DailyLog.mdb"))
        WELDEFEN.My.MySettings.Default.LogExternalDB = Path.Combine(dataDir, "Home", "DailyLog.mdb")
        ' A second account, Smith at level 1, gives the tests another user for the per-user
        ' filters and the permission check. The admin's entries are stored under "Administrator".
        TestSupport.Query(Path.Combine(dataDir, "WELDEFEN.mdb"), "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Smith', 'smith', '1234', '1')")
        main = TestSupport.Login(user, pass)
        ' What the login showed is not this screen's.
        TestSupport.Shown.Clear()
    End Sub

    ''' <summary>Opens the log from the main menu, answering its offer to add an entry when the list is empty.</summary>
    Private Shared Function OpenLog(Optional ByVal addNew As Boolean = False) As DailyLog
        ' The Yes must be set up before the click, because the offer appears while the log opens
        ' with an empty list.
        If addNew Then TestSupport.Answer(DialogResult.Yes)
        main.btnDailyLog.PerformClick()
        TestSupport.Pump()
        ' WaitFor returns the DailyLog window once it is up, so the tests drive it directly
        ' instead of through WhenShown.
        Return WaitFor(Of DailyLog)()
    End Function

    ''' <summary>Starts an entry with New and fills it as a user types it; returns its ID.</summary>
    Private Shared Function Enter(ByVal f As DailyLog, ByVal type As String, ByVal ref As String, ByVal text As String, Optional ByVal start As String = Nothing) As String
        f.btnLogNew.PerformClick()
        ' The start time is set before the other fields, so an entry can be dated outside today,
        ' as the month filter test needs.
        If start IsNot Nothing Then f.Log_StartTextBox.Text = start
        f.Log_EntryTypeComboBox.Text = type
        f.Log_ReferenceComboBox.Text = ref
        f.Log_LocationTextBox.Text = "1 Main St"
        f.Log_EntryTextBox.Text = text
        f.LogBindingNavigatorSaveItem.PerformClick()
        TestSupport.Pump()
        ' The new entry's ID is looked up by its text, so each entry within one test must have a
        ' distinct text or the lookup may return another row's ID.
        Return CStr(TestSupport.Query(Db, "SELECT Log_ID FROM Log WHERE Log_Entry = ?", text))
    End Function

    ''' <summary>Raises a protected On* event method of a control, as the user's click would.</summary>
    Private Shared Sub Raise(ByVal c As Object, ByVal onMethod As String, ByVal args As EventArgs)
        ' The method is looked up by the runtime type of args, so the overload taking exactly that
        ' event argument type is chosen. Pump then lets the handler's effects show before the
        ' caller asserts.
        c.GetType().GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(c, {args})
        TestSupport.Pump()
    End Sub

    Private Shared Sub ClickLink(ByVal l As LinkLabel)
        ' The event arguments carry no link, so this works only while the click handler does not
        ' read one.
        Raise(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
    End Sub

    ''' <summary>The entries the list shows, as their texts.</summary>
    Private Shared Function Listed(ByVal f As DailyLog) As String
        ' Every row the dataset holds is listed, sorted by text. After a filter this is just what
        ' the filter loaded, so the filter tests compare against it.
        Return String.Join("|", f.DsDailyLog.Log.Cast(Of DsDailyLog.LogRow)().Select(Function(r) CStr(r.Log_Entry)).OrderBy(Function(s) s).ToArray())
    End Function

    <Fact>
    Public Sub EntryIsAddedEditedAndSaved()
        TestSupport.Run(Sub()
                            Start()
                            ' The empty log offers a new entry and the Yes accepts it, so the form
                            ' opens on a new row already given an ID and a user.
                            Dim f As DailyLog = OpenLog(True)
                            Dim id As String = f.Log_IDTextBox.Text
                            Assert.Equal("Administrator", f.Log_UserTextBox.Text)
                            f.Log_EntryTypeComboBox.Text = "Building check"
                            f.Log_ReferenceComboBox.Text = "CASE 1"
                            f.Log_EntryTextBox.Text = "Checked the school"
                            f.LogBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM Log WHERE Log_ID = ? AND Log_EntryType = 'Building check' AND Log_User = 'Administrator' AND Log_Entry = 'Checked the school' AND Log_Start IS NOT NULL", id))
                            f.Log_EntryTextBox.Text = "Checked the school and the gym"
                            ' Exit is clicked with the text edit unsaved. The next count shows
                            ' that leaving the form stores it.
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM Log WHERE Log_ID = ? AND Log_Entry = 'Checked the school and the gym'", id))
                            ' Reopening reloads from the file, so the listed text is what was
                            ' stored, not what the old form held.
                            f = OpenLog()
                            Assert.Equal("Checked the school and the gym", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub EntryIsDeleted()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Break", "LUNCH", "Lunch break")
                            Enter(f, "Call response", "CASE 2", "Alarm call")
                            ' The citation is written straight into the file and tied to the entry
                            ' to be deleted. This lets the test check that deleting the entry also
                            ' removes its citations.
                            TestSupport.Query(Db, "INSERT INTO Cite (Cite_ID, Log_ID, Cite_Type) VALUES ('c1', ?, 'Warning')", id)
                            ' Find returns the row index of that ID. Setting Position there makes
                            ' Delete act on Lunch break and not on Alarm call, which Enter left
                            ' current.
                            f.LogBindingSource.Position = f.LogBindingSource.Find("Log_ID", id)
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDeleteLog.PerformClick()
                            f.LogBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM Log WHERE Log_ID = ?", id))
                            ' Its citations go with it.
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM Cite"))
                            Assert.Equal("Alarm call", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub FiltersShowTheChosenEntries()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            ' The third entry starts a month back, so the opening filter, which
                            ' shows only today's entries, hides it while the month filter can find
                            ' it.
                            Dim lastMonth As Date = Date.Today.AddMonths(-1)
                            Enter(f, "Break", "LUNCH", "Lunch break")
                            Enter(f, "Call response", "CASE 2", "Alarm call")
                            ' ToShortDateString uses the current culture's date format, so the
                            ' text is typed the way the form will parse it.
                            Enter(f, "Call response", "CASE 3", "Old call", lastMonth.ToShortDateString() & " 10:00")
                            ' Today's entries of the user (the opening filter).
                            Assert.Equal("Alarm call|Lunch break", Listed(f))
                            f.ShowAllRecordsToolStripMenuItem.PerformClick()
                            Assert.Equal("Alarm call|Lunch break|Old call", Listed(f))
                            ' By type: the user's entries of the type picked.
                            f.BySelectedTypeToolStripMenuItem.PerformClick()
                            ' The type filter is not limited to today: both Call response entries
                            ' come back, including last month's Old call.
                            f.cboLogSelect.SelectedItem = "Call response"
                            Assert.Equal("Alarm call|Old call", Listed(f))
                            ' By reference.
                            f.BySelectedReferenceToolStripMenuItem.PerformClick()
                            f.cboLogSelect.SelectedItem = "CASE 3"
                            Assert.Equal("Old call", Listed(f))
                            ' By month: this month, then last month.
                            f.BySelectedMonthToolStripMenuItem1.PerformClick()
                            ' The month text is the month number without a leading zero, a dash,
                            ' then the year. Month 3 gives "3-" followed by the year.
                            f.cboDate.Text = Date.Today.Month & "-" & Date.Today.Year
                            Assert.Equal("Alarm call|Lunch break", Listed(f))
                            f.cboDate.Text = lastMonth.Month & "-" & lastMonth.Year
                            Assert.Equal("Old call", Listed(f))
                            ' From the full list, by entered date: every user's entries of the day, then the user's own.
                            TestSupport.Query(Db, "INSERT INTO Log (Log_ID, Log_Start, Log_User, Log_EntryType, Log_Entry) VALUES ('x1', ?, 'Smith', 'Break', 'Smith break')", Date.Today.ToString("yyyy-MM-dd 08:00:00"))
                            f.ShowAllRecordsToolStripMenuItem.PerformClick()
                            ' subAllByEnteredDate lists every user's entries for the day, so
                            ' Smith's appears. subByHandlerByDate keeps only the logged-in user's.
                            f.subAllByEnteredDate.PerformClick()
                            Assert.Equal("Alarm call|Lunch break|Smith break", Listed(f))
                            f.subByHandlerByDate.PerformClick()
                            Assert.Equal("Alarm call|Lunch break", Listed(f))
                            f.subAllByEnteredDate.PerformClick()
                            Assert.Equal("Alarm call|Lunch break|Smith break", Listed(f))
                            f.subByHandlerByDate.PerformClick()
                            ' Choosing All Users in the user filter brings Smith's entry back. The
                            ' status bar then names the date shown in cboDate.
                            f.cboLogSelect.SelectedItem = "All Users"
                            Assert.Equal("Alarm call|Lunch break|Smith break", Listed(f))
                            Assert.Equal("Displaying all Daily Log entries for all users for " & f.cboDate.Text, main.lblStatus.Text)
                            ' Start new shift while the type filter lists the users, then pick another user: that user's shifts.
                            TestSupport.Query(Db, "INSERT INTO Log (Log_ID, Log_Start, Log_End, Log_User, Log_EntryType, Log_Entry) VALUES ('x2', ?, ?, 'Smith', 'Shift times', 'Smith shift')", Date.Today.ToString("yyyy-MM-dd 08:00:00"), Date.Today.ToString("yyyy-MM-dd 16:00:00"))
                            f.BySelectedTypeToolStripMenuItem.PerformClick()
                            ClickLink(f.lnkNewShift)
                            ' Here cboDate holds user names, not months, so choosing Smith lists
                            ' that user's shifts.
                            f.cboDate.SelectedItem = "Smith"
                            Assert.Equal("Smith shift", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub LevelOneUserSeesOnlyOwnEntries()
        TestSupport.Run(Sub()
                            ' Smith is the level 1 account added by Start.
                            Start("smith", "1234")
                            Dim f As DailyLog = OpenLog()
                            ' The other user's entry is dated today, so only the per-user filter,
                            ' not the date, keeps it out of Smith's list.
                            TestSupport.Query(Db, "INSERT INTO Log (Log_ID, Log_Start, Log_User, Log_EntryType, Log_Entry) VALUES ('x1', ?, 'Administrator', 'Break', 'Not mine')", Date.Today.ToString("yyyy-MM-dd 08:00:00"))
                            Enter(f, "Break", "LUNCH", "Mine")
                            f.ShowAllRecordsToolStripMenuItem.PerformClick()
                            ' The refusal leaves the list as it was: Smith still sees only his own
                            ' entry.
                            Assert.Contains("Level 2 user permissions are required for this function.", TestSupport.Shown)
                            Assert.Equal("Mine", Listed(f))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportsShowTheListedEntries()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            Enter(f, "Break", "LUNCH", "Lunch break")
                            Enter(f, "Call response", "CASE 2", "Alarm call")
                            ' Each pair joins a report menu item with its viewer, so both reports
                            ' go through the same show and close checks.
                            For Each pair In {Tuple.Create(f.DailyLogReport1ToolStripMenuItem, f.ReportViewer1), Tuple.Create(f.DailyLogReport2ToolStripMenuItem, f.ReportViewer2)}
                                pair.Item1.PerformClick()
                                Assert.True(pair.Item2.Visible)
                                ' btnPreview shows "Close Report" while a report is up and "View
                                ' Report" once it is closed, and it does the closing.
                                Assert.Equal("Close Report", f.btnPreview.Text)
                                ' The two entries entered are the two the list holds, so the
                                ' report gets two rows.
                                Assert.Equal(2, ReportRows(pair.Item2, "DsDailyLog_Log"))
                                ' The report header's agency row.
                                Assert.Equal(1, ReportRows(pair.Item2, "WELDEFENDataSet_AgencyInfo"))
                                f.btnPreview.PerformClick()
                                Assert.False(pair.Item2.Visible)
                                Assert.Equal("View Report", f.btnPreview.Text)
                            Next
                            ' The case report is offered for the entries of one reference.
                            f.BySelectedReferenceToolStripMenuItem.PerformClick()
                            f.cboLogSelect.SelectedItem = "CASE 2"
                            ' With the list filtered to one reference, btnPreview makes the case
                            ' report item available. It is asserted before the click.
                            f.btnPreview.PerformClick()
                            Assert.True(f.CaseRelatedReportToolStripMenuItem.Available)
                            f.CaseRelatedReportToolStripMenuItem.PerformClick()
                            Assert.True(f.ReportViewer3.Visible)
                            ' Only Alarm call has CASE 2, so the case report gets one row.
                            Assert.Equal(1, ReportRows(f.ReportViewer3, "DsDailyLog_Log"))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>The rows a report viewer was handed in one of its data sources.</summary>
    Private Shared Function ReportRows(ByVal viewer As Microsoft.Reporting.WinForms.ReportViewer, ByVal source As String) As Integer
        ' First throws when no data source has that name, so a renamed source fails the test
        ' instead of counting zero.
        Return CType(viewer.LocalReport.DataSources.First(Function(d) d.Name = source).Value, BindingSource).Count
    End Function

    <Fact>
    Public Sub NotesLinkShowsTheCaseNotes()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            ' Only the entry of type ***Note*** should be left after the Notes
                            ' link. The Break entry checks that other types are hidden.
                            Enter(f, "***Note***", "CASE 7", "Suspect drives a red van")
                            Enter(f, "Break", "LUNCH", "Lunch break")
                            ClickLink(f.lnkNotes)
                            Assert.Equal("Suspect drives a red van", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ExportsToTheHomeDatabase()
        TestSupport.Run(Sub()
                            Start()
                            Dim home As String = WELDEFEN.My.MySettings.Default.LogExternalDB
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Break", "LUNCH", "Lunch break")
                            Enter(f, "Call response", "CASE 2", "Alarm call")
                            ' The citation is tied to Lunch break, so the home copy should end up
                            ' with exactly one citation for that ID.
                            TestSupport.Query(Db, "INSERT INTO Cite (Cite_ID, Log_ID, Cite_Type, Cite_Charge, Cite_Name) VALUES ('c1', ?, 'Warning', 'Speeding', 'Doe,John ')", id)
                            ' Started on the last entry, the export still takes every entry listed.
                            f.LogBindingSource.MoveLast()
                            ' Two replies, Cancel then OK, are set up in order for the dialogs the
                            ' export raises.
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' Both listed entries are counted, not just the current last one, so
                            ' the message reports 2.
                            Assert.Contains("(2) Records exported to " & home, TestSupport.Shown)
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM Log"))
                            ' The entry's citation is copied along with it.
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM Cite WHERE Log_ID = ?", id))
                            ' Export New skips what is there; Export and Overwrite replaces it.
                            f.LogBindingSource.Position = f.LogBindingSource.Find("Log_ID", id)
                            ' The edit makes the home copy stale, so the two exports below can be
                            ' told apart by its text.
                            f.Log_EntryTextBox.Text = "Long lunch break"
                            f.LogBindingNavigatorSaveItem.PerformClick()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' Both IDs are already in the home file, so Export New copies nothing
                            ' even though one entry has changed.
                            Assert.Contains("(0) Records exported to " & home, TestSupport.Shown)
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportToolStripMenuItem.PerformClick()
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM Log"))
                            ' Overwrite replaced the row instead of adding one: there are still
                            ' two rows, and the edited text is there.
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM Log WHERE Log_Entry = 'Long lunch break'"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ExportsToOracle()
        TestSupport.Run(Sub()
                            Start()
                            Dim oracle As String = Path.Combine(dataDir, "OracleStandIn.db")
                            ' The export target is a copied file, and the four settings below
                            ' point the export at it and turn the export on.
                            File.Copy(Path.Combine(BuildFolder, "OracleStandIn.db"), oracle)
                            WELDEFEN.My.MySettings.Default.OrDsource = oracle
                            WELDEFEN.My.MySettings.Default.OrUserId = "k9"
                            WELDEFEN.My.MySettings.Default.OrPass = "k9pass"
                            WELDEFEN.My.MySettings.Default.ShowOracleFunc = True
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Break", "LUNCH", "Lunch break")
                            Enter(f, "Call response", "CASE 2", "Alarm call")
                            TestSupport.Query(Db, "INSERT INTO Cite (Cite_ID, Log_ID, Cite_Type) VALUES ('c1', ?, 'Warning')", id)
                            ' btnSynchHome is what makes the export item available while
                            ' ShowOracleFunc is set. This is asserted before the item is used.
                            f.btnSynchHome.PerformClick()
                            Assert.True(f.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                            ' Overwritten a second time, an entry's old citations go with it.
                            For i As Integer = 1 To 2
                                ' Started on the last entry, the export still takes every entry listed.
                                f.LogBindingSource.MoveLast()
                                TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                                ' Each round overwrites every listed entry. After the second round
                                ' the entry still has one citation, not two.
                                f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Next
                            Assert.Equal(2, Count(oracle, "SELECT COUNT(*) FROM Log"))
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM Cite WHERE Log_ID = ?", id))
                            ' Log_Start must be carried over with the entry, not left empty.
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM Log WHERE Log_ID = ? AND Log_Entry = 'Lunch break' AND Log_Start IS NOT NULL", id))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub FileIsAttachedToAnEntry()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Break", "LUNCH", "Lunch break")
                            Dim doc As String = Path.Combine(dataDir, "note.txt")
                            File.WriteAllText(doc, "hello")
                            ' The viewer handler is registered before btnPhotos so that it can add
                            ' the file, accept it and close the viewer while the viewer is shown.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(v)
                                                                     v.btnAddFile.PerformClick()
                                                                     v.txtFileName.Text = doc
                                                                     v.txtDescription.Text = "Scene note"
                                                                     v.btnAccept.PerformClick()
                                                                     v.btnExit.PerformClick()
                                                                 End Sub)
                            f.btnPhotos.PerformClick()
                            ' The attachment is stored in WELDEFEN.mdb, not in the log file.
                            ' Pic_Process marks it as a log file and Pic_Misc holds the entry's
                            ' ID.
                            Assert.Equal(1, Count(Path.Combine(dataDir, "WELDEFEN.mdb"), "SELECT COUNT(*) FROM PicInfo WHERE Pic_Process = 'Log' AND Pic_Misc = ?", id))
                            f.btnExit.PerformClick()
                            ' The button text counts the attachments of the entry shown on
                            ' reopening; one file gives "Files (1)".
                            Assert.Equal("Files (1)", OpenLog().btnPhotos.Text)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub CitationIsAddedWithANameFromTheNameBase()
        TestSupport.Run(Sub()
                            Start()
                            ' The name goes into NameBase.mdb so that the name search in Names can
                            ' find it.
                            TestSupport.Query(Path.Combine(dataDir, "NameBase.mdb"), "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName) VALUES ('n1', 'Doe', 'John', 'Q')")
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Call response", "CASE 2", "Traffic stop")
                            TestSupport.WhenShown(Of Cites)(Sub(c)
                                                               c.btnAddCite.PerformClick()
                                                               c.Cite_TypeComboBox.Text = "Warning"
                                                               c.Cite_ChargeComboBox.Text = "Speeding"
                                                               c.Cite_NumberTextBox.Text = "W123"
                                                               ' This handler is registered inside the Cites
                                                               ' handler because Names opens from btnCiteName while
                                                               ' Cites is still shown.
                                                               TestSupport.WhenShown(Of Names)(Sub(n)
                                                                                                  n.txtNameSelect.Text = "Doe"
                                                                                                  n.btnSearch.PerformClick()
                                                                                                  n.btnAccept.PerformClick()
                                                                                              End Sub)
                                                               c.btnCiteName.PerformClick()
                                                               ' The chosen name is written as last name, comma,
                                                               ' first name, space, middle name: Doe, John and Q
                                                               ' give "Doe,John Q".
                                                               Assert.Equal("Doe,John Q", c.Cite_NameTextBox.Text)
                                                               c.btnExit.PerformClick()
                                                           End Sub)
                            ' The click opens Cites for the current entry. Its handler above runs
                            ' the citation steps and then exits.
                            f.btnAddCite.PerformClick()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM Cite WHERE Log_ID = ? AND Cite_Type = 'Warning' AND Cite_Charge = 'Speeding' AND Cite_Name = 'Doe,John Q' AND Cite_Number = 'W123'", id))
                            ' An entry the save refuses (its text left blank) is not stored, and opens no citations.
                            f.btnLogNew.PerformClick()
                            ' The new entry has no text, so the save is refused and Cites never
                            ' opens; Shown holds no "Cites".
                            f.btnAddCite.PerformClick()
                            Assert.DoesNotContain("Cites", TestSupport.Shown)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>The Delete key in the citations asks first: No keeps the citation, Yes deletes it in the database.</summary>
    <Fact>
    Public Sub TheDeleteKeyInTheCitationsAsksFirst()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As DailyLog = OpenLog()
                            Dim id As String = Enter(f, "Call response", "CASE 2", "Traffic stop")
                            TestSupport.Query(Db, "INSERT INTO Cite (Cite_ID, Log_ID, Cite_Type, Cite_Charge, Cite_Name) VALUES ('c1', ?, 'Warning', 'Speeding', 'Doe'), ('c2', ?, 'Arrest', 'Theft', 'Roe')", id, id)
                            TestSupport.WhenShown(Of Cites)(Sub(c)
                                                               Dim grid As DataGridView = c.CiteDataGridView
                                                               ' The second row is the Roe citation, the one both
                                                               ' key presses try to delete.
                                                               grid.CurrentCell = grid.Rows(1).Cells(0)
                                                               TestSupport.Answer(DialogResult.No)
                                                               TestSupport.PressKey(grid, Keys.Delete)
                                                               Assert.Equal("Are you sure you want to delete the selected record?", TestSupport.Shown.LastOrDefault())
                                                               ' After No, both citations are still in the grid.
                                                               Assert.Equal(2, grid.Rows.Count)
                                                               grid.CurrentCell = grid.Rows(1).Cells(0)
                                                               TestSupport.Answer(DialogResult.Yes)
                                                               TestSupport.PressKey(grid, Keys.Delete)
                                                               ' Yes deletes the citation from the file straight
                                                               ' away; no Save is clicked.
                                                               Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM Cite WHERE Log_ID = ?", id))
                                                               c.btnExit.PerformClick()
                                                           End Sub)
                            f.btnAddCite.PerformClick()
                            ' Doe is the citation left, so the Delete key removed the selected row
                            ' and not the first.
                            Assert.Equal("Doe", CStr(TestSupport.Query(Db, "SELECT Cite_Name FROM Cite WHERE Log_ID = ?", id)))
                        End Sub)
    End Sub

    <Fact>
    Public Sub DemoCopyStopsNewEntriesPastTwenty()
        TestSupport.Run(Sub()
                            Start()
                            For i As Integer = 1 To 20
                                ' The twenty old entries are dated well before today, so the
                                ' opening filter hides them while the demo limit still counts
                                ' them.
                                TestSupport.Query(Db, "INSERT INTO Log (Log_ID, Log_Start, Log_User, Log_EntryType, Log_Entry) VALUES (?, ?, 'Administrator', 'Break', 'old')", "id" & i, "2020-01-01 08:00:00")
                            Next
                            Dim f As DailyLog = OpenLog()
                            ' The twenty-first is still let in, the twenty-second is not.
                            Enter(f, "Break", "LUNCH", "Twenty-one")
                            f.btnLogNew.PerformClick()
                            Assert.Contains("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", TestSupport.Shown)
                            ' The refused New adds nothing: the file keeps twenty old entries plus
                            ' Twenty-one.
                            Assert.Equal(21, Count(Db, "SELECT COUNT(*) FROM Log"))
                            ' Only Twenty-one is dated today, so the opening filter lists one
                            ' entry.
                            Assert.Equal(1, f.LogBindingSource.Count)
                        End Sub)
    End Sub

End Class
