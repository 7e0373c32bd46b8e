Imports System.Reflection
Imports WELDEFEN

''' <summary>
''' The training record editor (TngForm), reached from K9Main's Training button and the training list.
''' </summary>
Public Class TngFormTests

    ''' <summary>
    ''' Path of the fresh copy of WELDEFEN.mdb. NewRecord sets it, or the twenty-record test sets it
    ''' itself. Saved and the direct queries read and write this file, so it must be set before any
    ''' test queries the database.
    ''' </summary>
    Private db As String

    ''' <summary>Fresh data with one entry in each pick list; logs in and presses the list's New button.</summary>
    Private Function NewRecord(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999") As TngForm
        db = IO.Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
        ' Each pick list gets exactly one row, so the LookUp list that Pick opens has the item it
        ' selects by text. Query also runs these INSERTs: ExecuteScalar executes them, and its
        ' return value is ignored.
        TestSupport.Query(db, "INSERT INTO sessiontype (sessiontype) VALUES ('Tracking')")
        TestSupport.Query(db, "INSERT INTO districts (districtID) VALUES ('North')")
        TestSupport.Query(db, "INSERT INTO weather (weatherID, weathercond) VALUES ('1', 'Clear')")
        TestSupport.Query(db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        ' A second login account, with its own handler name and default K-9.
        ' SaveChecksFieldsAndRights logs in with it, so that saves and deletes are made by a user
        ' other than the admin account.
        TestSupport.Query(db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Bob Smith', 'bob', '1234', '1', 'Rex')")
        ' Follows the user's path: the main window's Training button opens the list form, and its
        ' New button opens the editor. Pump after each click lets the new form be created and
        ' shown before it is looked up.
        TestSupport.Login(user, pass).btnTraining.PerformClick()
        TestSupport.Pump()
        ' Single fails the test if the Training list did not open, or opened twice.
        TestSupport.OpenForms().OfType(Of Training)().Single().btnNewTng.PerformClick()
        TestSupport.Pump()
        Return TestSupport.OpenForms().OfType(Of TngForm)().Single()
    End Function

    ''' <summary>
    ''' The LookUp action is registered before the double-click that opens the dialog. AnswerDialogs
    ''' acts only on modal forms it finds on a later timer tick, so the action must already be
    ''' queued by then.
    ''' </summary>
    Private Sub Pick(ByVal box As TextBox, ByVal item As String)
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                             ' Pump lets LookUp finish loading its list first. The
                                             ' selection only takes when the item text equals an
                                             ' entry of the list.
                                             TestSupport.Pump()
                                             l.ListBox1.SelectedItem = item
                                             l.btnAccept.PerformClick()
                                         End Sub)
        ' OnDoubleClick is protected, so reflection raises the text box's DoubleClick event the
        ' way a real double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Opens the calendar panel with the given date button, sets the date and the time mask, then
    ''' confirms with OK.
    ''' </summary>
    Private Sub Calendar(ByVal f As TngForm, ByVal button As Button, ByVal time As String)
        button.PerformClick()
        ' Start and finish get the same day, so the total time depends only on the two clock
        ' times.
        f.MonthCalendar1.SetDate(New Date(2024, 3, 4))
        f.MaskedTextBox2.Text = time
        f.BbtnOk.PerformClick()
    End Sub

    ''' <summary>Start 09:30 and finish 11:45 on 3/4/2024 by the calendar panel, picks by LookUp, miles 100 to 130.</summary>
    Private Sub Fill(ByVal f As TngForm)
        ' Worked example: 09:30 to 11:45 is 2 h 15 min, which is 2.25 h, the total time the tests
        ' expect.
        Calendar(f, f.btnAtimeCal, "09:30")
        Calendar(f, f.btnCtimeCal, "11:45")
        Pick(f.TNG_TypeTextBox, "Tracking")
        Pick(f.TNG_K9TextBox, "Rex")
        Pick(f.TNG_DistrictTextBox, "North")
        Pick(f.TNG_Weather1TextBox, "Clear")
        ' Both weather fields take 'Clear', the only weather row seeded.
        Pick(f.TNG_Weather2TextBox, "Clear")
        f.TNG_StartMilesTextBox.Text = "100"
        ' 130 − 100 gives 30, the expected total miles.
        f.TNG_EndMilesTextBox.Text = "130"
    End Sub

    ''' <summary>
    ''' The column argument is pasted into the SQL, so callers pass fixed expressions such as the
    ''' '||' joins. ifnull turns NULL into the text 'null' so CStr always gets a string. There is no
    ''' WHERE, so the tests call this only while training holds a single record.
    ''' </summary>
    Private Function Saved(ByVal column As String) As String
        Return CStr(TestSupport.Query(db, "SELECT ifnull(" & column & ", 'null') FROM training"))
    End Function

    ''' <summary>Opens the activities from the record's tab and enters one in TngActs.</summary>
    Private Sub AddActivity(ByVal f As TngForm)
        f.TabControl1.SelectedTab = f.TabPage2
        ' Pump lets the tab change finish before the activity button is pressed.
        TestSupport.Pump()
        TestSupport.Answer(DialogResult.Yes) ' create a first activity record
        ' The asserts after AddActivity rely on the button click returning only once TngActs has
        ' been filled and closed by this action.
        TestSupport.WhenShown(Of TngActs)(Sub(a)
                                              TestSupport.Pump()
                                              a.TngAct_TypeTextBox.Text = "Find"
                                              a.TngAct_UnitTextBox.Text = "Box"
                                              a.TngAct_HideLocTextBox.Text = "Car"
                                              a.btnExit.PerformClick()
                                          End Sub)
        ' The queued Yes and the TngActs action must both be in place before this click, because
        ' the dialogs it opens are answered from that queue.
        f.btnNewAct.PerformClick()
    End Sub

    ''' <summary>Puts activities of the saved record into the database, then opens and closes TngActs so the grid shows them.</summary>
    Private Sub ShowActivities(ByVal f As TngForm, ByVal ParamArray ids As String())
        For Each id As String In ids
            ' The two '?' parameters are positional: the activity ID first, then the open record's
            ' ID from TNG_IDTextBox. Callers pass distinct IDs such as "a-1" and "a-2".
            TestSupport.Query(db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type, TngAct_Unit, TngAct_HideLoc) VALUES (?, ?, 'Find', 'Box', 'Car')", id, f.TNG_IDTextBox.Text)
        Next
        f.TabControl1.SelectedTab = f.TabPage2
        TestSupport.Pump()
        ' No answer is queued here, so any message box the button shows gets its default OK.
        TestSupport.WhenShown(Of TngActs)(Sub(a)
                                              TestSupport.Pump()
                                              a.btnExit.PerformClick()
                                          End Sub)
        f.btnNewAct.PerformClick()
    End Sub

    <Fact>
    Public Sub NewRecordIsEnteredAndSaved()
        ' Run executes the body on the shared UI thread. A failure inside a LookUp or TngActs
        ' action is rethrown as this test's failure.
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            ' Both totals are computed on the form before any save, from the
                            ' values Fill entered.
                            Assert.Equal("2.25", f.TNG_TotalTimeTextBox.Text)
                            Assert.Equal("30", f.TNG_TotalMilesTextBox.Text)
                            ' This choice produces the TNG_DutyStat value of 3 checked after the
                            ' save.
                            f.RbOffNonComp.Checked = True
                            ' Handler training only: no K-9 took part.
                            f.TNG_HandlerTrainingCheckBox.Checked = True
                            ' Ticking handler training replaces the picked K-9 with 'N/A' in the
                            ' box itself.
                            Assert.Equal("N/A", f.TNG_K9TextBox.Text)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()

                            ' Eleven columns are joined into one string so a single query checks
                            ' them all. TNG_Date holds the day at midnight, while start and finish
                            ' carry the clock times. TNG_HandlerTraining is 1 for the ticked box.
                            Assert.Equal("2024-03-04 00:00:00|2024-03-04 09:30:00|2024-03-04 11:45:00|2.25|30|Administrator|N/A|1|Tracking|North|Clear",
                                         Saved("TNG_Date || '|' || TNG_Start || '|' || TNG_Finish || '|' || TNG_TotalTime || '|' || TNG_TotalMiles || '|' || TNG_Handler || '|' || TNG_K9 || '|' || TNG_HandlerTraining || '|' || TNG_Type || '|' || TNG_District || '|' || TNG_Weather2"))
                            ' Off duty uncompensated: the whole time is uncompensated.
                            Assert.Equal("3|0|2.25", Saved("TNG_DutyStat || '|' || TNG_CompTime || '|' || TNG_NonComp"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ActivitiesAreEnteredThroughTngActs()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            ' The record is not saved before the activity is added. The asserts
                            ' below show the record is in training afterwards, with TNG_ActPresent
                            ' set.
                            AddActivity(f)

                            Assert.Equal(f.TNG_IDTextBox.Text, CStr(TestSupport.Query(db, "SELECT TNG_ID FROM trainingacts WHERE TngAct_Type = 'Find'")))
                            Assert.Equal("1", Saved("TNG_ActPresent"))
                            ' The editor's activity binding source holds the one new activity once
                            ' TngActs has closed.
                            Assert.Equal(1, f.TrainingactsBindingSource.Count)
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordIsReopenedFromTheListAndEdited()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            ' The editor is left without pressing Save. The reopened values
                            ' checked below show that the record was stored anyway.
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Dim list = TestSupport.OpenForms().OfType(Of Training)().Single()
                            list.TrainingDataGridView.CurrentCell = list.TrainingDataGridView.Rows(0).Cells(0)
                            ' OnClick is protected, so it is raised by reflection on the grid
                            ' after its current cell is set to the first row. This opens that
                            ' row's record in a new editor.
                            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()

                            ' Single also checks that the first editor closed on Exit.
                            Dim f2 = TestSupport.OpenForms().OfType(Of TngForm)().Single()
                            ' Four fields are joined so that a failure shows all of them at once.
                            Assert.Equal("Tracking|2.25|Clear|30", f2.TNG_TypeTextBox.Text & "|" & f2.TNG_TotalTimeTextBox.Text & "|" & f2.TNG_Weather1TextBox.Text & "|" & f2.TNG_TotalMilesTextBox.Text)
                            f2.TNG_SummaryTextBox.Text = "Tracked a box"
                            f2.TrainingBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Tracked a box", Saved("TNG_Summary"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsTheRecord()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            ' The report button toggles. The first press shows the report viewer
                            ' filled for the open record, and the second press brings the activity
                            ' grid back.
                            f.btnTngReport.PerformClick()

                            Assert.True(f.ReportViewer1.Visible)
                            ' The report data holds exactly one row: the open record, matched by
                            ' its TNG_ID.
                            Assert.Equal(1, f.DsTngReport.DataTable1.Rows.Count)
                            Assert.Equal(f.TNG_IDTextBox.Text, f.DsTngReport.DataTable1(0).TNG_ID)
                            f.btnTngReport.PerformClick()
                            Assert.True(f.TrainingactsDataGridView.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordIsDeletedWithItsActivities()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            AddActivity(f)
                            TestSupport.Answer(DialogResult.No)
                            f.btnDeleteTng.PerformClick()
                            ' The "Deletion aborted!" box that follows the No answer takes the
                            ' default OK.
                            Assert.Equal("Deletion aborted!", TestSupport.Shown.Last())
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDeleteTng.PerformClick()

                            ' COUNT(*) comes back from SQLite as a 64-bit integer, so the expected
                            ' value is written as 0L to compare equal as objects.
                            Assert.Equal(0L, TestSupport.Query(db, "SELECT COUNT(*) FROM training"))
                            Assert.Equal(0L, TestSupport.Query(db, "SELECT COUNT(*) FROM trainingacts"))
                        End Sub)
    End Sub

    ''' <summary>
    ''' Required fields, and another handler's record: only its handler or a supervisor saves or deletes
    ''' it (the first save of a new record excepted).
    ''' </summary>
    <Fact>
    Public Sub SaveChecksFieldsAndRights()
        TestSupport.Run(Sub()
                            ' Logs in as the second account, so the rights checks apply to a user
                            ' other than the admin.
                            Dim f = NewRecord("bob", "1234")
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(0L, TestSupport.Query(db, "SELECT COUNT(*) FROM training"))
                            ' The empty record is refused: no row is written, and the type box
                            ' carries the error text.
                            Assert.Equal("Training Type field cannot be blank!", f.ErrorProvider1.GetError(f.TNG_TypeTextBox))

                            Fill(f)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ' The first save stores the logged-in user's own handler name.
                            Assert.Equal("Bob Smith", Saved("TNG_Handler"))
                            ' Changing the handler to another name makes the next save cancel, and
                            ' leaves the stored handler unchanged.
                            Pick(f.TNG_HandlerTextBox, "Administrator")
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            Assert.StartsWith("The save action was cancelled.", TestSupport.Shown.Last())
                            Assert.Equal("Bob Smith", Saved("TNG_Handler"))
                            ' Delete is refused too, for the same reason, and the record stays.
                            f.btnDeleteTng.PerformClick()
                            Assert.Equal("Deletion aborted! User not authorized.", TestSupport.Shown.Last())
                            Assert.Equal(1L, TestSupport.Query(db, "SELECT COUNT(*) FROM training"))
                        End Sub)
    End Sub

    ''' <summary>The open record keeps its ID, and its two activities once a new record's are shown.</summary>
    <Fact>
    Public Sub NewRecordInTheEditorKeepsTheOpenOne()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ' The first record's ID is kept so it can be found after more records
                            ' are added.
                            Dim first As String = f.TNG_IDTextBox.Text
                            ShowActivities(f, "a-1", "a-2")
                            ' Clicked twice: the record added first keeps the ID it was given.
                            f.btnAddTng.PerformClick()
                            f.btnAddTng.PerformClick()
                            ' The count of 3 checked below includes the first record and one row
                            ' for each New click.
                            Fill(f)
                            ' The compensated choice applies only to the new record. The first
                            ' record's TNG_DutyStat must still read 1; Count is used because the
                            ' value is a number.
                            f.RbOffComp.Checked = True
                            f.TrainingBindingNavigatorSaveItem.PerformClick()

                            TestSupport.NoErrors()
                            Assert.Equal(3, TestSupport.Count(db, "SELECT COUNT(*) FROM training"))
                            Assert.Equal(1, TestSupport.Count(db, "SELECT TNG_DutyStat FROM training WHERE TNG_ID = ?", first))
                            AddActivity(f)
                            ' Moving back to the first record must bring its own ID and its two
                            ' activities into view, not the activity just added to the new record.
                            f.BindingNavigatorMoveFirstItem.PerformClick()
                            Assert.Equal(first & "|2", f.TNG_IDTextBox.Text & "|" & f.TrainingactsDataGridView.Rows.Count)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ' Saving again while on the first record must keep its TNG_ActPresent
                            ' at 1.
                            Assert.Equal(1, TestSupport.Count(db, "SELECT COUNT(*) FROM training WHERE TNG_ID = ? AND TNG_ActPresent = 1", first))
                        End Sub)
    End Sub

    ''' <summary>A record with an activity, then New Record filled and saved: the first keeps its activities flag.</summary>
    <Fact>
    Public Sub NewRecordLeavesTheActivitiesFlagOfTheOpenOne()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            AddActivity(f)
                            Dim first As String = f.TNG_IDTextBox.Text
                            f.btnAddTng.PerformClick()
                            Fill(f)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ' CBool accepts the stored flag in whatever type SQLite hands back.
                            Assert.True(CBool(TestSupport.Query(db, "SELECT TNG_ActPresent FROM training WHERE TNG_ID = ?", first)))
                        End Sub)
    End Sub

    ''' <summary>The grid shows the record's activities; Delete asks, its right-click delete removes the selected one.</summary>
    <Fact>
    Public Sub ActivityGridShowsAndDeletesTheRecordsActivities()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ' With no activity yet, the saved flag is 0.
                            Assert.Equal("0", Saved("TNG_ActPresent"))
                            AddActivity(f)
                            Dim grid = f.TrainingactsDataGridView
                            ' "DataGridViewTextBoxColumn3" is the grid column that holds the
                            ' activity type.
                            Assert.Equal("Find", grid.Rows(0).Cells("DataGridViewTextBoxColumn3").Value)

                            ' The Delete key asks first; No keeps the activity and the record.
                            grid.CurrentCell = grid.Rows(0).Cells("DataGridViewTextBoxColumn3")
                            TestSupport.Answer(DialogResult.No)
                            ' PressKey posts a real key-down message, so the grid's own Delete
                            ' handling shows the question; the queued No answers it.
                            TestSupport.PressKey(grid, Keys.Delete)
                            Assert.Equal("Are you sure you want to delete the selected record?", TestSupport.Shown.Last())
                            Assert.Equal(1, f.TrainingactsBindingSource.Count)
                            grid.CurrentCell = grid.Rows(0).Cells("DataGridViewTextBoxColumn3")
                            TestSupport.Answer(DialogResult.Yes)
                            ' The menu item asks the same question, and Yes confirms. Afterwards
                            ' the activity row is gone, the flag is back to 0, and the record
                            ' itself remains.
                            f.mnuDeleteAct.PerformClick()
                            Assert.Equal(0, TestSupport.Count(db, "SELECT COUNT(*) FROM trainingacts"))
                            Assert.Equal("0", Saved("TNG_ActPresent"))
                            Assert.Equal(1, TestSupport.Count(db, "SELECT COUNT(*) FROM training"))
                        End Sub)
    End Sub

    ''' <summary>The form fills the main window, so its activity grid shows every activity.</summary>
    <Fact>
    Public Sub ActivityGridShowsEveryActivity()
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            f.TrainingBindingNavigatorSaveItem.PerformClick()
                            ShowActivities(f, "a-1", "a-2", "a-3")
                            ' DisplayedRowCount(False) counts only fully visible rows, so all
                            ' three must fit in the grid's height.
                            Assert.Equal(3, f.TrainingactsDataGridView.DisplayedRowCount(False))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TwoActivitiesAreAddedOneAfterTheOther()
        ' Declared outside both lambdas so that the TngActs action can set it and the test body
        ' can read it, both on the UI thread.
        Dim closed As Boolean
        TestSupport.Run(Sub()
                            Dim f = NewRecord()
                            Fill(f)
                            f.TabControl1.SelectedTab = f.TabPage2
                            TestSupport.Pump()
                            TestSupport.Answer(DialogResult.Yes)
                            TestSupport.WhenShown(Of TngActs)(Sub(a)
                                                                  TestSupport.Pump()
                                                                  For Each type As String In {"Find", "Track"}
                                                                      ' The first pass fills the activity already open. On
                                                                      ' the second pass the dialog's own New button starts
                                                                      ' another one, so two activity rows are stored.
                                                                      If type = "Track" Then a.btnNewAct.PerformClick()
                                                                      a.TngAct_TypeTextBox.Text = type
                                                                      a.TngAct_UnitTextBox.Text = "Box"
                                                                      a.TngAct_HideLocTextBox.Text = "Car"
                                                                  Next
                                                                  ' An empty number box visited does not keep Close from closing.
                                                                  a.TngAct_DepthTextBox.Focus()
                                                                  a.TngAct_HgtTextBox.Focus()
                                                                  TestSupport.Pump()
                                                                  a.btnExit.PerformClick()
                                                                  ' Visible being false right after Exit means Exit
                                                                  ' closed the dialog. Setting DialogResult afterwards
                                                                  ' ends the modal dialog even if Exit left it open,
                                                                  ' so the click at the end of the body returns.
                                                                  closed = Not a.Visible
                                                                  a.DialogResult = DialogResult.Cancel
                                                              End Sub)
                            f.btnNewAct.PerformClick()
                            Assert.True(closed)

                            TestSupport.NoErrors()
                            ' Sorting inside the subquery gives group_concat a fixed order to
                            ' compare against.
                            Assert.Equal("Find|Track", CStr(TestSupport.Query(db, "SELECT group_concat(TngAct_Type, '|') FROM (SELECT TngAct_Type FROM trainingacts WHERE TNG_ID = ? ORDER BY TngAct_Type)", f.TNG_IDTextBox.Text)))
                        End Sub)
    End Sub

    <Fact>
    Public Sub UnregisteredCopyAddsNoMoreThanTwentyRecords()
        TestSupport.Run(Sub()
                            db = IO.Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
                            For i As Integer = 1 To 20
                                ' Twenty rows, each with only an ID and the admin's handler name,
                                ' fill the table up to the limit before the editor is opened.
                                TestSupport.Query(db, "INSERT INTO training (TNG_ID, TNG_Handler) VALUES (?, 'Administrator')", "T" & i)
                            Next
                            TestSupport.Login("admin", "9999").btnTraining.PerformClick()
                            TestSupport.Pump()
                            TestSupport.OpenForms().OfType(Of Training)().Single().btnNewTng.PerformClick()
                            TestSupport.Pump()

                            Assert.Contains(TestSupport.Shown, Function(s) s.StartsWith("DEMO mode limits the number of entries"))
                            ' The editor still opens after the demo message, but with an empty
                            ' binding source, and the table keeps its twenty rows.
                            Assert.Equal(0, TestSupport.OpenForms().OfType(Of TngForm)().Single().TrainingBindingSource.Count)
                            Assert.Equal(20L, TestSupport.Query(db, "SELECT COUNT(*) FROM training"))
                        End Sub)
    End Sub

End Class
