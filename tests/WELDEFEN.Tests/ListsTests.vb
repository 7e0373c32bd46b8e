Imports System.IO
Imports WELDEFEN

''' <summary>
''' The pick lists (LookUp) every caller opens, and Selection List Maintenance (listMaint) from
''' K9Main's Tools menu with its user-level and DEMO locks.
''' </summary>
Public Class ListsTests

    ''' <summary>
    ''' Path of the main database copy, set by Start or OpenEmptyLists before any query in a test.
    ''' </summary>
    Private db As String

    ''' <summary>Fresh data with one item in each list, the login (admin unless given), and the main window.</summary>
    Private Function Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999", Optional ByVal uses As Integer = 0) As K9Main
        db = Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
        ' Each statement fills one selection list with a single item, so every pick list has
        ' something to accept. The level 1 profile Pat Low is what the lock tests log in as.
        For Each sql As String In {"INSERT INTO k9info (K9_Name) VALUES ('Rex')", "INSERT INTO districts (districtID) VALUES ('North')",
                                   "INSERT INTO groundcond (Ground_ID, Ground_Condition) VALUES ('g1', 'Dry')", "INSERT INTO weather (weatherID, weathercond) VALUES ('w1', 'Rain')",
                                   "INSERT INTO usagetypes (UseType_Type) VALUES ('Track')", "INSERT INTO sessiontype (sessiontype) VALUES ('Patrol')",
                                   "INSERT INTO trainingtypes (TngTypes_Type) VALUES ('Bite')", "INSERT INTO Unittable (unittype) VALUES ('Feet')",
                                   "INSERT INTO aggressacts (aggressionaction) VALUES ('Good')", "INSERT INTO hideloc (hidelocsel) VALUES ('Vehicle')",
                                   "INSERT INTO activitycodes (ACT_Type) VALUES ('Search')", "INSERT INTO usagefindtypes (findtype) VALUES ('Drugs')",
                                   "INSERT INTO aidtypes (Aidtype_ID, aidtype) VALUES ('a1', 'Cocaine')", "INSERT INTO teamtypes (Teamtype) VALUES ('Narcotics')",
                                   "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Pat Low', 'plow', '1111', '1')"}
            TestSupport.Query(db, sql)
        Next
        ' The start count is written before the login, so the login sees the value given. Tests
        ' pass 49 to reach the registration lock.
        TestSupport.Query(db, "UPDATE AgencyInfo SET AGY_Uses = ?", uses)
        Return TestSupport.Login(user, pass)
    End Function

    ''' <summary>Opens the pick list for key as its caller does and takes the preselected (first) item.</summary>
    Private Sub Pick(ByVal key As String)
        ' Module1.Gpass names the caller's key. LookUp uses it to choose both the list it shows
        ' and the control it writes back to. The handler accepts whatever is selected, and
        ' ShowDialog returns once the form closes.
        Module1.Gpass = key
        TestSupport.WhenShown(Of LookUp)(Sub(l) l.btnAccept.PerformClick())
        Dim lookUpForm As New LookUp
        lookUpForm.ShowDialog()
    End Sub

    <Fact>
    Public Sub PickListsWriteBackForEveryCallerKey()
        TestSupport.Run(Sub()
                            Start()
                            ' The callers' forms, as each sets its Module1 variable when it opens.
                            Module1.frmNameLookup = New Names : Module1.frmVehicles = New Vehicles : Module1.frmUsage = New UseForm
                            Module1.frmTngForm = New TngForm : Module1.frmTngActs = New TngActs : Module1.frmUseActs = New UseAct
                            Module1.frmUOF = New UOF : Module1.frmHandler = New Handlers : Module1.frmMedical = New Medical
                            Module1.frmResume = New ResumeForm : Module1.frmDailyLog = New DailyLog : Module1.frmTngAids = New Aids
                            Module1.frmK9 = New K9info : Module1.frmCerts = New CertForm : Module1.frmExpense = New Expenses
                            ' Each case holds a key, the value expected after accepting the first
                            ' item, and a function that fetches the target control. The function
                            ' runs after the pick, so it reads the control's text as the pick left
                            ' it.
                            Dim cases As New List(Of Tuple(Of String, String, Func(Of Control))) From {
                                Tuple.Create("NamebaseAddressState", "AL", CType(Function() Module1.frmNameLookup.Address_StateComboBox, Func(Of Control))),
                                Tuple.Create("VehState", "AL", CType(Function() Module1.frmVehicles.VEH_LICstateComboBox, Func(Of Control))),
                                Tuple.Create("UseType", "Track", CType(Function() Module1.frmUsage.USE_TypeTextBox, Func(Of Control))),
                                Tuple.Create("UseHandler", "Administrator", CType(Function() Module1.frmUsage.USE_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("UseK9", "Rex", CType(Function() Module1.frmUsage.USE_K9TextBox, Func(Of Control))),
                                Tuple.Create("UseDistrict", "North", CType(Function() Module1.frmUsage.USE_DistrictTextBox, Func(Of Control))),
                                Tuple.Create("UseGroundCond", "Dry", CType(Function() Module1.frmUsage.USE_GroundCondTextBox, Func(Of Control))),
                                Tuple.Create("UseWeather1", "Rain", CType(Function() Module1.frmUsage.USE_Weather1TextBox, Func(Of Control))),
                                Tuple.Create("UseWeather2", "Rain", CType(Function() Module1.frmUsage.USE_Weather2TextBox, Func(Of Control))),
                                Tuple.Create("UseReqMethod", "Radio", CType(Function() Module1.frmUsage.USE_ReqMethodTextBox, Func(Of Control))),
                                Tuple.Create("TNG_Type", "Patrol", CType(Function() Module1.frmTngForm.TNG_TypeTextBox, Func(Of Control))),
                                Tuple.Create("TNG_Handler", "Administrator", CType(Function() Module1.frmTngForm.TNG_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("TNG_K9", "Rex", CType(Function() Module1.frmTngForm.TNG_K9TextBox, Func(Of Control))),
                                Tuple.Create("TNG_District", "North", CType(Function() Module1.frmTngForm.TNG_DistrictTextBox, Func(Of Control))),
                                Tuple.Create("TNG_GroundCond", "Dry", CType(Function() Module1.frmTngForm.TNG_GroundCondTextBox, Func(Of Control))),
                                Tuple.Create("TNG_Weather1", "Rain", CType(Function() Module1.frmTngForm.TNG_Weather1TextBox, Func(Of Control))),
                                Tuple.Create("TNG_Weather2", "Rain", CType(Function() Module1.frmTngForm.TNG_Weather2TextBox, Func(Of Control))),
                                Tuple.Create("TngAct_Type", "Bite", CType(Function() Module1.frmTngActs.TngAct_TypeTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_Unit", "Feet", CType(Function() Module1.frmTngActs.TngAct_UnitTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_EngProperly", "Good", CType(Function() Module1.frmTngActs.TngAct_EngProperlyTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_HideLoc", "Vehicle", CType(Function() Module1.frmTngActs.TngAct_HideLocTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_DifficultyEvalTextBox", "1", CType(Function() Module1.frmTngActs.TngAct_DifficultyEvalTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_SearchEvalTextBox", "1", CType(Function() Module1.frmTngActs.TngAct_SearchEvalTextBox, Func(Of Control))),
                                Tuple.Create("TngAct_IndicateEvalTextBox", "1", CType(Function() Module1.frmTngActs.TngAct_IndicateEvalTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_Type", "Search", CType(Function() Module1.frmUseActs.UseAct_TypeTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_FindType", "Drugs", CType(Function() Module1.frmUseActs.UseAct_FindTypeTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_LocType", "Vehicle", CType(Function() Module1.frmUseActs.UseAct_LocTypeTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_DifficultyEvalTextBox", "1", CType(Function() Module1.frmUseActs.UseAct_DifficultyEvalTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_SearchEvalTextBox", "1", CType(Function() Module1.frmUseActs.UseAct_SearchEvalTextBox, Func(Of Control))),
                                Tuple.Create("UseAct_IndicateEvalTextBox", "1", CType(Function() Module1.frmUseActs.UseAct_IndicateEvalTextBox, Func(Of Control))),
                                Tuple.Create("UOF_Handler", "Administrator", CType(Function() Module1.frmUOF.UOF_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("UOF_K9", "Rex", CType(Function() Module1.frmUOF.UOF_K9TextBox, Func(Of Control))),
                                Tuple.Create("UOF_ReviewBy", "Administrator", CType(Function() Module1.frmUOF.UOF_ReviewByTextBox, Func(Of Control))),
                                Tuple.Create("Handler_DefaultK9", "Rex", CType(Function() Module1.frmHandler.Handler_DefaultK9TextBox, Func(Of Control))),
                                Tuple.Create("Handler_District", "North", CType(Function() Module1.frmHandler.Handler_DistrictTextBox, Func(Of Control))),
                                Tuple.Create("VetRecord_K9", "Rex", CType(Function() Module1.frmMedical.VetRecord_K9TextBox, Func(Of Control))),
                                Tuple.Create("VetRecord_Handler", "Administrator", CType(Function() Module1.frmMedical.VetRecord_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("Resume_Handler", "Administrator", CType(Function() Module1.frmResume.Resume_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("Resume_K9", "Rex", CType(Function() Module1.frmResume.Resume_K9TextBox, Func(Of Control))),
                                Tuple.Create("Log_UserTextBox", "admin", CType(Function() Module1.frmDailyLog.Log_UserTextBox, Func(Of Control))),
                                Tuple.Create("TngAids_TypeTextBox", "Cocaine", CType(Function() Module1.frmTngAids.TngAids_TypeTextBox, Func(Of Control))),
                                Tuple.Create("TngAids_AssnToTextBox", "Administrator", CType(Function() Module1.frmTngAids.TngAids_AssnToTextBox, Func(Of Control))),
                                Tuple.Create("K9Info_TypeTrainingTextBox", "Narcotics", CType(Function() Module1.frmK9.K9Info_TypeTrainingTextBox, Func(Of Control))),
                                Tuple.Create("Cert_K9nameTextBox", "Rex", CType(Function() Module1.frmCerts.Cert_K9nameTextBox, Func(Of Control))),
                                Tuple.Create("Cert_HandlerTextBox", "Administrator", CType(Function() Module1.frmCerts.Cert_HandlerTextBox, Func(Of Control))),
                                Tuple.Create("LOG_AssigneeTextBox", "Rex", CType(Function() Module1.frmExpense.LOG_AssigneeTextBox, Func(Of Control))),
                                Tuple.Create("LOG_UserIDTextBox", "Administrator", CType(Function() Module1.frmExpense.LOG_UserIDTextBox, Func(Of Control)))}
                            ' The key is added to both sides of Assert.Equal, so a failing case
                            ' names its key. Handler-type keys give the profile name
                            ' Administrator, while Log_UserTextBox gives the user name admin.
                            For Each c In cases
                                Pick(c.Item1)
                                Assert.Equal(c.Item1 & "=" & c.Item2, c.Item1 & "=" & c.Item3.Invoke().Text)
                            Next
                            ' Picking a reviewer for UOF_ReviewBy also fills the review date box
                            ' with text IsDate accepts.
                            Assert.True(IsDate(Module1.frmUOF.UOF_RevDateTextBox.Text))
                            ' No message containing "error" was shown across all the picks.
                            Assert.Empty(TestSupport.Shown.FindAll(Function(t) t.Contains("error")))
                        End Sub)
    End Sub

    ''' <summary>Expense category 1 with one subcategory; returns the expense database.</summary>
    Private Function ExpenseCategory(ByVal category As String, ByVal subcategory As String) As String
        ' K9Expense.mdb sits in the same folder as the main database. The category takes TYPE_ID 1
        ' with TYPE_IncOrExp 2, and the subcategory links to it through SUBTYPE_ParentID 1.
        Dim expDb As String = Path.Combine(Path.GetDirectoryName(db), "K9Expense.mdb")
        TestSupport.Query(expDb, "INSERT INTO tblTypes (TYPE_ID, TYPE_Type, TYPE_IncOrExp) VALUES (1, ?, 2)", category)
        TestSupport.Query(expDb, "INSERT INTO tblSubTypes (SUBTYPE_Type, SUBTYPE_ParentID) VALUES (?, 1)", subcategory)
        Return expDb
    End Function

    <Fact>
    Public Sub PickListsForBuildingChecksAndExpenseSubtypes()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            Dim logDb As String = Path.Combine(Path.GetDirectoryName(db), "DailyLog.mdb")
                            ' One earlier building check at City Hall by Administrator gives the
                            ' building pick list its item. After the pick, a second matching row
                            ' exists.
                            TestSupport.Query(logDb, "INSERT INTO Log (Log_ID, Log_User, Log_EntryType, Log_Location) VALUES ('l1', 'Administrator', 'Building check', 'City Hall')")
                            ExpenseCategory("Fuel", "Gas")
                            ' Daily Log: a building picked from the earlier checks makes and saves a new check entry.
                            main.btnDailyLog.PerformClick()
                            TestSupport.Pump()
                            TestSupport.WhenShown(Of LookUp)(Sub(l) l.btnAccept.PerformClick())
                            ' The LookUp handler is registered before the button that opens the
                            ' building list.
                            Module1.frmDailyLog.btnBuildingChk.PerformClick()
                            Assert.Equal(2L, TestSupport.Query(logDb, "SELECT COUNT(*) FROM Log WHERE Log_EntryType = 'Building check' AND Log_Location = 'City Hall'"))
                            Module1.frmDailyLog.Close()
                            ' Expense Ledger: the subtypes of the category chosen.
                            main.btnExpenses.PerformClick()
                            TestSupport.Pump()
                            ' Selecting category 1 (Fuel) in the ledger makes the
                            ' LOG_SubTypeTextBox pick list offer only that category's subtypes, so
                            ' accepting the first item writes Gas.
                            Module1.frmExpense.TYPE_IDComboBox.SelectedValue = 1
                            TestSupport.WhenShown(Of LookUp)(Sub(l) l.btnAccept.PerformClick())
                            Module1.Gpass = "LOG_SubTypeTextBox"
                            Dim lookUpForm As New LookUp
                            lookUpForm.ShowDialog()
                            Assert.Equal("Gas", Module1.frmExpense.LOG_SubTypeTextBox.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub MaintainsTheSelectionLists()
        TestSupport.Run(Sub()
                            Start()
                            Dim expDb As String = Path.Combine(Path.GetDirectoryName(db), "K9Expense.mdb")
                            ' A category with an explanation that MaintainsTheSelectionLists later
                            ' reads back unchanged as "Fuel|Gas and oil|2".
                            TestSupport.Query(expDb, "INSERT INTO tblTypes (TYPE_ID, TYPE_Type, TYPE_Expl, TYPE_IncOrExp) VALUES (1, 'Fuel', 'Gas and oil', 2)")
                            ' From the weather pick list's Edit List Items: the list maintenance opens on the weather tab.
                            Module1.frmUsage = New UseForm
                            ' The weather key makes LookUp show the weather list. Its Edit List
                            ' Items button opens the list maintenance with the weather tab,
                            ' TabPage15, already selected.
                            Module1.Gpass = "UseWeather1"
                            TestSupport.WhenShown(Of LookUp)(Sub(l)
                                                                 TestSupport.WhenShown(Of listMaint)(Sub(f)
                                                                                                         Assert.Same(f.TabPage15, f.TabControl1.SelectedTab)
                                                                                                         ' A new item in a list keyed by a GUID (the grid's own new row, added as the grid adds it).
                                                                                                         f.WeatherBindingSource.Position = f.WeatherBindingSource.IndexOf(f.WeatherBindingSource.AddNew())
                                                                                                         f.WeatherDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn38").Value = "Snow"
                                                                                                         ' New expense and income categories.
                                                                                                         f.TabControl1.SelectedTab = f.TabPage4
                                                                                                         ' Each button adds a placeholder category, "Enter
                                                                                                         ' Category" / "Enter Explanation". The expense one
                                                                                                         ' is stored with 2 and the income one with 1, in
                                                                                                         ' that order, hence "2;1".
                                                                                                         f.btnNewExp.PerformClick()
                                                                                                         f.btnNewIncome.PerformClick()
                                                                                                         f.btnExit.PerformClick()
                                                                                                     End Sub)
                                                                 l.btnListMaint.PerformClick()
                                                                 ' The pick list is read again and shows the new item.
                                                                 Assert.Equal(New Object() {"Rain", "Snow"}, l.ListBox1.Items.Cast(Of Object)().ToArray())
                                                                 l.ListBox1.SelectedItem = "Snow"
                                                                 l.btnAccept.PerformClick()
                                                             End Sub)
                            Dim lookUpForm As New LookUp
                            lookUpForm.ShowDialog()
                            Assert.Equal("Snow", Module1.frmUsage.USE_Weather1TextBox.Text)
                            ' 36 characters is the length of a GUID in its hyphenated text form,
                            ' so the new weather row got a generated key.
                            Assert.Equal(36L, TestSupport.Query(db, "SELECT length(weatherID) FROM weather WHERE weathercond = 'Snow'"))
                            Assert.Empty(TestSupport.Shown.FindAll(Function(t) t.Contains("error")))
                            Assert.Equal("Fuel|Gas and oil|2", TestSupport.Query(expDb, "SELECT TYPE_Type || '|' || TYPE_Expl || '|' || TYPE_IncOrExp FROM tblTypes WHERE TYPE_ID = 1"))
                            Assert.Equal("2;1", TestSupport.Query(expDb, "SELECT group_concat(TYPE_IncOrExp, ';') FROM tblTypes WHERE TYPE_Type = 'Enter Category' AND TYPE_Expl = 'Enter Explanation'"))
                        End Sub)
    End Sub

    ''' <summary>Selection List Maintenance opened from K9Main's Tools menu on a fresh database (every list empty).</summary>
    Private Function OpenEmptyLists() As listMaint
        ' Nothing is seeded, so every selection list starts empty. WaitFor returns the maintenance
        ' form once the menu click has shown it.
        db = Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
        TestSupport.Login("admin", "9999").mnuSelList.PerformClick()
        Return TestSupport.WaitFor(Of listMaint)()
    End Function

    ''' <summary>The items the pick list for key offers.</summary>
    Private Function Offered(ByVal key As String) As String
        ' Stays Nothing if the LookUp handler never runs. Cancel closes the pick list without
        ' writing to the caller, and the items are joined with commas.
        Dim items As String = Nothing
        Module1.Gpass = key
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                             items = String.Join(",", l.ListBox1.Items.Cast(Of Object)())
                                             l.btnCancel.PerformClick()
                                         End Sub)
        Dim lookUpForm As New LookUp
        lookUpForm.ShowDialog()
        Return items
    End Function

    <Fact>
    Public Sub NewUserTypesItemsIntoEmptyLists()
        TestSupport.Run(Sub()
                            Dim f As listMaint = OpenEmptyLists()
                            ' A list keyed by its own text and one keyed by a GUID; the second item is
                            ' still being edited when Save and Close is pressed.
                            For Each entry In {Tuple.Create(f.DistrictsDataGridView, "North", "South"), Tuple.Create(f.WeatherDataGridView, "Rain", "Snow")}
                                f.TabControl1.SelectedTab = CType(entry.Item1.Parent, TabPage)
                                TestSupport.Pump()
                                TestSupport.TypeInLastRow(entry.Item1, entry.Item2)
                                TestSupport.TypeInLastRow(entry.Item1, entry.Item3)
                            Next
                            f.btnExit.PerformClick()
                            ' Neither list's save showed an error.
                            TestSupport.NoErrors()
                            ' ifnull shows a null key as "(empty)", so a blank row saved from the
                            ' grid's new-row line would show up in the result.
                            Assert.Equal("North,South", TestSupport.Query(db, "SELECT group_concat(ifnull(districtID, '(empty)'), ',') FROM districts"))
                            Assert.Equal("Rain,Snow", TestSupport.Query(db, "SELECT group_concat(ifnull(weathercond, '(empty)'), ',') FROM weather"))
                            Module1.frmUsage = New UseForm
                            ' The caller form is set so both pick lists can open, and each lists
                            ' the two items typed into the empty tables.
                            Assert.Equal("North,South|Rain,Snow", Offered("UseDistrict") & "|" & Offered("UseWeather1"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub AListThatFailsToSaveKeepsTheScreenOpen()
        TestSupport.Run(Sub()
                            Dim f As listMaint = OpenEmptyLists()
                            ' Another user stores the district North after this screen opened; the items typed here
                            ' are the district North and, in a list saved after the districts, the aggression act Good.
                            TestSupport.Query(db, "INSERT INTO districts (districtID) VALUES ('North')")
                            For Each entry In {Tuple.Create(f.DistrictsDataGridView, "North"), Tuple.Create(f.AggressactsDataGridView, "Good")}
                                f.TabControl1.SelectedTab = CType(entry.Item1.Parent, TabPage)
                                TestSupport.Pump()
                                TestSupport.TypeInLastRow(entry.Item1, entry.Item2)
                            Next
                            ' The failed save leaves the screen open and shows a message
                            ' containing "error", instead of closing and losing the typed items.
                            f.btnExit.PerformClick()
                            Assert.False(f.IsDisposed)
                            Assert.Contains(TestSupport.Shown, Function(s) s.Contains("error"))
                            ' The district typed again as South, the screen saves both and closes.
                            f.TabControl1.SelectedTab = f.TabPage5
                            TestSupport.Pump()
                            ' Row 0 is the North typed here. Its edit to South removes the clash,
                            ' so the second Exit saves and closes.
                            f.DistrictsDataGridView.CurrentCell = f.DistrictsDataGridView.Rows(0).Cells(0)
                            f.DistrictsDataGridView.BeginEdit(True)
                            f.DistrictsDataGridView.EditingControl.Text = "South"
                            f.btnExit.PerformClick()
                            Assert.True(f.IsDisposed)
                            ' The result holds both districts, the other user's North and the
                            ' South typed here, along with the aggression act Good from the later
                            ' list.
                            Assert.Equal("North,South|Good", TestSupport.Query(db, "SELECT (SELECT group_concat(districtID, ',') FROM districts) || '|' || (SELECT group_concat(aggressionaction, ',') FROM aggressacts)"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub CategoriesAreAddedToAnEmptyList()
        TestSupport.Run(Sub()
                            Dim f As listMaint = OpenEmptyLists()
                            Dim expDb As String = Path.Combine(Path.GetDirectoryName(db), "K9Expense.mdb")
                            f.TabControl1.SelectedTab = f.TabPage4
                            TestSupport.Pump()
                            f.btnNewExp.PerformClick()
                            f.btnNewIncome.PerformClick()
                            ' A category typed into the grid's last row, and a subcategory typed under its link.
                            Dim g As DataGridView = f.TblTypesDataGridView
                            ' Vet is typed into the categories grid's last row. Column 4 holds the
                            ' subcategories link that the click below follows.
                            TestSupport.TypeInLastRow(g, "Vet")
                            g.CurrentCell = g.CurrentRow.Cells(4)
                            Dim title As String = Nothing
                            ' The Subtypes handler records the window title and types Checkup. It
                            ' moves the active control to btnExit before clicking it, so the
                            ' grid's edit is ended first.
                            TestSupport.WhenShown(Of Subtypes)(Sub(s)
                                                                   title = s.Text
                                                                   TestSupport.TypeInLastRow(s.TblSubTypesDataGridView, "Checkup")
                                                                   s.ActiveControl = s.btnExit
                                                                   s.btnExit.PerformClick()
                                                               End Sub)
                            ' Control.OnClick is protected, so it is called through reflection to
                            ' raise the grid's Click on the current cell, the subcategories link.
                            ' That opens Subtypes for Vet.
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {EventArgs.Empty})
                            f.btnExit.PerformClick()
                            Assert.Equal("Vet Subcategories (Expense)", title)
                            ' The only message shown in the whole run is DEMOInfo, so no save
                            ' error came up.
                            Assert.Equal(New String() {"DEMOInfo"}, TestSupport.Shown.ToArray())
                            ' Vet first: the click on its subcategories link saved it.
                            Assert.Equal("Vet|;Enter Category|2;Enter Category|1", TestSupport.Query(expDb, "SELECT group_concat(ifnull(TYPE_Type, '(empty)') || '|' || ifnull(TYPE_IncOrExp, ''), ';') FROM tblTypes"))
                            ' The subquery turns SUBTYPE_ParentID into its category's name. ifnull
                            ' falls back to the raw parent ID, so a subcategory with no matching
                            ' category would still show.
                            Assert.Equal("Checkup under Vet", TestSupport.Query(expDb, "SELECT SUBTYPE_Type || ' under ' || ifnull((SELECT TYPE_Type FROM tblTypes WHERE TYPE_ID = SUBTYPE_ParentID), SUBTYPE_ParentID) FROM tblSubTypes"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SubcategoriesAreShownAndTypedIn()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            Dim expDb As String = ExpenseCategory("Food", "Dry food")
                            main.mnuSelList.PerformClick()
                            Dim f As listMaint = TestSupport.WaitFor(Of listMaint)()
                            f.TabControl1.SelectedTab = f.TabPage4
                            TestSupport.Pump()
                            ' Row 0 is the seeded category Food, and cell 4 is its subcategories
                            ' link.
                            f.TblTypesDataGridView.CurrentCell = f.TblTypesDataGridView.Rows(0).Cells(4)
                            Dim listed As Object = Nothing
                            ' The stored subcategory shows; one is typed into the empty row and Save and Close clicked.
                            TestSupport.WhenShown(Of Subtypes)(Sub(s)
                                                                   ' The first row shows the stored subcategory Dry
                                                                   ' food before anything is typed.
                                                                   listed = s.TblSubTypesDataGridView.Rows(0).Cells(0).Value
                                                                   TestSupport.TypeInLastRow(s.TblSubTypesDataGridView, "Kibble")
                                                                   s.ActiveControl = s.btnExit
                                                                   s.btnExit.PerformClick()
                                                               End Sub)
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TblTypesDataGridView, {EventArgs.Empty})
                            Assert.Equal("Dry food", listed)
                            ' Both subcategories are stored under parent ID 1: the seeded Dry food
                            ' and the typed Kibble.
                            Assert.Equal("Dry food,Kibble", TestSupport.Query(expDb, "SELECT group_concat(SUBTYPE_Type, ',') FROM tblSubTypes WHERE SUBTYPE_ParentID = 1"))
                            TestSupport.NoErrors()
                        End Sub)
    End Sub

    ''' <summary>The lock shown by Selection List Maintenance opened from a pick list's Edit List Items button.</summary>
    Private Function ListLock() As String
        ' Four values joined by "|": the lock label text, whether the usage types grid is read
        ' only, whether the weather grid may add rows, and whether the districts grid may delete
        ' rows.
        Dim result As String = ""
        Module1.frmUsage = New UseForm
        Module1.Gpass = "UseType"
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                             TestSupport.WhenShown(Of listMaint)(Sub(m)
                                                                                     result = m.Label2.Text & "|" & m.UsagetypesDataGridView.ReadOnly & "|" & m.WeatherDataGridView.AllowUserToAddRows & "|" & m.DistrictsDataGridView.AllowUserToDeleteRows
                                                                                     m.btnExit.PerformClick()
                                                                                 End Sub)
                                             ' The maintenance screen opens from the pick list and
                                             ' closes from its own handler. Cancel then closes the
                                             ' pick list without writing anything back.
                                             l.btnListMaint.PerformClick()
                                             l.btnCancel.PerformClick()
                                         End Sub)
        Dim lookUpForm As New LookUp
        lookUpForm.ShowDialog()
        Return result
    End Function

    <Fact>
    Public Sub ListChangesNeedSupervisorRightsAndRegistration()
        TestSupport.Run(Sub()
                            Start()
                            ' Admin on a copy with no recorded starts: the label reports
                            ' supervisory rights, and the grids can be edited, added to and
                            ' deleted from.
                            Assert.Equal("SUPERVISORY RIGHTS ENABLED|False|True|True", ListLock())
                            ' A level 1 user: the lists are read only.
                            Start("plow", "1111")
                            Assert.Equal("LIST CHANGES DISABLED-SUPERVISORY RIGHTS REQUIRED|True|False|False", ListLock())
                            ' An unregistered copy started 50 times or more: read only for supervisors too.
                            Start(uses:=49)
                            Assert.Equal("LIST CHANGES DISABLED-PLEASE REGISTER TO ENABLE CHANGES|True|False|False", ListLock())
                        End Sub)
    End Sub

    ''' <summary>The Delete key in a list asks first: No keeps the item, Yes takes it out, written on Exit.</summary>
    <Fact>
    Public Sub TheDeleteKeyInAListAsksFirst()
        TestSupport.Run(Sub()
                            ' Start seeds the single district North, and TabPage5 is the districts
                            ' tab.
                            Start().mnuSelList.PerformClick()
                            Dim f = TestSupport.WaitFor(Of listMaint)()
                            f.TabControl1.SelectedTab = f.TabPage5
                            Dim grid = f.DistrictsDataGridView
                            grid.CurrentCell = grid.Rows(0).Cells(0)
                            TestSupport.Answer(DialogResult.No)
                            ' With No queued, the Delete key shows the confirmation and the
                            ' district stays in the binding source.
                            TestSupport.PressKey(grid, Keys.Delete)
                            Assert.Equal("Are you sure you want to delete the selected record?", TestSupport.Shown.LastOrDefault())
                            Assert.Equal(1, f.DistrictsBindingSource.Count)
                            ' The current cell is set again, so the second key press acts on the
                            ' same row.
                            grid.CurrentCell = grid.Rows(0).Cells(0)
                            TestSupport.Answer(DialogResult.Yes)
                            TestSupport.PressKey(grid, Keys.Delete)
                            f.btnExit.PerformClick()
                            ' Yes removes the row from the grid, and after Exit the districts
                            ' table is empty.
                            Assert.Equal(0, TestSupport.Count(db, "SELECT COUNT(*) FROM districts"))
                        End Sub)
    End Sub

End Class
