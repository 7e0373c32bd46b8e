Imports System.IO
Imports WELDEFEN

''' <summary>
''' The expense ledger (K9Main's Expenses button), with its payees from Contacts.
''' </summary>
Public Class ExpensesTests

    ''' <summary>
    ''' Set by Start at the beginning of every test, so each test works against its own fresh data
    ''' folder; Db builds its path from this.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' The main window from Start's login; OpenLedger opens the ledger through its Expenses button,
    ''' and the filter test reads its status label.
    ''' </summary>
    Private Shared main As K9Main

    ''' <summary>
    ''' The ledger database the tests seed and count in, which is the one in the data folder itself
    ''' and not the copy under Home that the export targets.
    ''' </summary>
    Private Shared ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "K9Expense.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with two categories and their subcategories, a Home database, and admin logged in.</summary>
    Private Shared Sub Start()
        dataDir = TestSupport.FreshData()
        ' The Home copy is taken from the build folder's database before any rows are seeded, so
        ' it holds none of the categories inserted below. ExpExternalDB points the ledger's Home
        ' export at it.
        Directory.CreateDirectory(Path.Combine(dataDir, "Home"))
        File.Copy(Path.Combine(BuildFolder, "K9Expense.mdb"), Path.Combine(dataDir, "Home", "K9Expense.mdb"))
        WELDEFEN.My.MySettings.Default.ExpExternalDB = Path.Combine(dataDir, "Home", "K9Expense.mdb")
        ' Category IDs 1 and 2 are the values the tests pass to Fill, Enter and the category combo
        ' boxes as SelectedValue.
        TestSupport.Query(Db, "INSERT INTO tblTypes (TYPE_ID, TYPE_Type) VALUES (1, 'Food')")
        TestSupport.Query(Db, "INSERT INTO tblTypes (TYPE_ID, TYPE_Type) VALUES (2, 'Vet')")
        ' Each subcategory is tied to its category through SUBTYPE_ParentID. The LookUp lists only
        ' the chosen category's subcategories, which is why "Shots" is picked after switching to
        ' category 2.
        TestSupport.Query(Db, "INSERT INTO tblSubTypes (SUBTYPE_Type, SUBTYPE_ParentID) VALUES ('Dry food', 1)")
        TestSupport.Query(Db, "INSERT INTO tblSubTypes (SUBTYPE_Type, SUBTYPE_ParentID) VALUES ('Shots', 2)")
        ' Rex becomes admin's default dog. A new entry's assignee is filled with Rex, and the
        ' assignee filter offers it.
        TestSupport.Query(Path.Combine(dataDir, "WELDEFEN.mdb"), "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        TestSupport.Query(Path.Combine(dataDir, "WELDEFEN.mdb"), "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
        main = TestSupport.Login("admin", "9999")
        ' What the login showed is not this screen's.
        TestSupport.Shown.Clear()
    End Sub

    ''' <summary>
    ''' With addNew True, Yes is queued before the click so that it answers the first prompt the
    ''' opening shows. The tests that pass True then find a blank new entry already in place. The
    ''' Pump lets the form's load events run before WaitFor returns the Expenses form.
    ''' </summary>
    Private Shared Function OpenLedger(Optional ByVal addNew As Boolean = False) As Expenses
        If addNew Then TestSupport.Answer(DialogResult.Yes)
        main.btnExpenses.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of Expenses)()
    End Function

    ''' <summary>Answers the next LookUp with the given item.</summary>
    Private Shared Sub Pick(ByVal item As String)
        ' This only registers a handler. It must be called before the action that brings up the
        ' LookUp, such as focusing the subcategory box followed by a Pump. The item is selected by
        ' its text, so it must match a seeded subcategory exactly.
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
    End Sub

    ''' <summary>Adds an entry with the Add button and fills it in; the payee is typed in.</summary>
    Private Shared Sub Fill(ByVal f As Expenses, ByVal category As Integer, ByVal subcategory As String, ByVal payee As String)
        ' Add creates the new row and puts its ID in LOG_IDTextBox, which Enter reads before
        ' saving.
        f.btnAddExpense.PerformClick()
        f.TYPE_IDComboBox.SelectedValue = category
        ' The subcategory is typed in directly, so no LookUp is shown.
        f.LOG_SubTypeTextBox.Text = subcategory
        f.LOG_PayeeTextBox.Text = payee
    End Sub

    ''' <summary>Types an amount into the Amount box and leaves it, as a user does.</summary>
    Private Shared Sub TypeAmount(ByVal f As Expenses, ByVal amount As String)
        ' Entering the Amount box and then moving focus to another box makes the form's leave
        ' handling run on the typed text. In AmountsShownAsCurrencyAreSaved that handling turns
        ' "125.00" on a Debit entry into the currency text for -125.
        f.LOG_CostTextBox.Focus()
        f.LOG_CostTextBox.Text = amount
        f.LOG_PoTicketNumTextBox.Focus()
        TestSupport.Pump()
    End Sub

    ''' <summary>Adds an entry with the Add button and saves it; the payee is typed in. Returns its ID.</summary>
    Private Shared Function Enter(ByVal f As Expenses, ByVal category As Integer, ByVal subcategory As String, ByVal payee As String, ByVal cost As String, Optional ByVal day As Date = Nothing) As String
        Fill(f, category, subcategory, payee)
        ' An omitted day stays at the default Date value, which equals Nothing. The date the form
        ' filled in for the new entry is then kept.
        If day <> Nothing Then f.LOG_DateTextBox.Text = day.ToShortDateString()
        ' The cost is set without focusing the box, so no leave handling changes its sign. Callers
        ' pass debits already negative, such as "-40".
        f.LOG_CostTextBox.Text = cost
        ' The ID is read before Save, while the new row is still current, so the caller can find
        ' that row in the database afterwards.
        Dim id As String = f.LOG_IDTextBox.Text
        f.TblMaintLogBindingNavigatorSaveItem.PerformClick()
        TestSupport.Pump()
        Return id
    End Function

    ''' <summary>The entries the list shows, as their payees.</summary>
    Private Shared Function Listed(ByVal f As Expenses) As String
        ' This reads the dataset table, not the grid. It skips rows marked Deleted and sorts the
        ' payees before joining them with "|", so display order doesn't matter. The filter
        ' assertions therefore hold only when the table itself contains just the entries the
        ' filter selects.
        Return String.Join("|", f.K9ExpenseDataSet.tblMaintLog.Cast(Of K9ExpenseDataSet.tblMaintLogRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) CStr(r.LOG_Payee)).OrderBy(Function(s) s).ToArray())
    End Function

    <Fact>
    Public Sub EntryIsAddedWithCategoryAndPayeeFromContacts()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger(True)
                            ' A new entry defaults to Debit, and its assignee is the default dog
                            ' set in Start.
                            Assert.Equal("Debit", f.LOG_TransTypeComboBox.Text)
                            Assert.Equal("Rex", f.LOG_AssigneeTextBox.Text)
                            Dim id As String = f.LOG_IDTextBox.Text
                            f.TYPE_IDComboBox.SelectedValue = 1
                            ' The handler is registered first; focusing the subcategory box and
                            ' pumping is what brings up the LookUp it answers.
                            Pick("Dry food")
                            f.LOG_SubTypeTextBox.Focus()
                            TestSupport.Pump()
                            Assert.Equal("Dry food", f.LOG_SubTypeTextBox.Text)
                            ' The payee comes from Contacts: a new contact, inserted into the entry.
                            TestSupport.WhenShown(Of Contacts)(Sub(c)
                                                                  c.btnAdd.PerformClick()
                                                                  c.NAME_PersonsNameTextBox.Text = "Pet Store"
                                                                  c.NAME_PhoneNumTextBox.Text = "555-0100"
                                                                  c.btnInsert.PerformClick()
                                                              End Sub)
                            f.LOG_PayeeTextBox.Focus()
                            TestSupport.Pump()
                            Assert.Equal("Pet Store", f.LOG_PayeeTextBox.Text)
                            ' The amount is set directly without leaving the box. Close must still
                            ' save the entry, which the query below checks as -42.5.
                            f.LOG_CostTextBox.Text = "-42.50"
                            f.btnClose.PerformClick()
                            TestSupport.Pump()
                            ' The ? in the query is bound to the ID captured before the entry was
                            ' filled in.
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ? AND TYPE_ID = 1 AND LOG_SubType = 'Dry food' AND LOG_Payee = 'Pet Store' AND LOG_Cost = -42.5 AND LOG_TransType = 'Debit' AND LOG_Assignee = 'Rex' AND LOG_Date IS NOT NULL", id))
                            ' The contact made from the ledger is saved to tblNameList in the same
                            ' database.
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM tblNameList WHERE NAME_PersonsName = 'Pet Store' AND NAME_PhoneNum = '555-0100'"))
                            ' Reopening the ledger loads the saved entry back from the database.
                            Assert.Equal("Pet Store", Listed(OpenLedger()))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ChangingTheCategoryClearsTheSubcategory()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger(True)
                            f.TYPE_IDComboBox.SelectedValue = 1
                            f.LOG_SubTypeTextBox.Text = "Dry food"
                            f.TYPE_IDComboBox.SelectedValue = 2
                            ' WinForms raises SelectionChangeCommitted only for a user's choice,
                            ' not for setting SelectedValue in code. The protected
                            ' OnSelectionChangeCommitted is called through reflection to raise it
                            ' as a user's pick would, and the subcategory is expected to be
                            ' cleared on that event.
                            f.TYPE_IDComboBox.GetType().GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TYPE_IDComboBox, {EventArgs.Empty})
                            Assert.Equal("", f.LOG_SubTypeTextBox.Text)
                            ' The subcategories offered are those of the category chosen.
                            Pick("Shots")
                            f.LOG_SubTypeTextBox.Focus()
                            TestSupport.Pump()
                            Assert.Equal("Shots", f.LOG_SubTypeTextBox.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub CategoryShownIsTheOneHeld()
        TestSupport.Run(Sub()
                            Start()
                            ' A new entry holds no category and shows none; the list names an entry's category.
                            Dim f As Expenses = OpenLedger(True)
                            ' A blank new entry has no TYPE_ID, so the category combo shows empty
                            ' text rather than the first category.
                            Assert.Equal("", f.TYPE_IDComboBox.Text)
                            f.TYPE_IDComboBox.SelectedValue = 2
                            f.LOG_SubTypeTextBox.Text = "Shots"
                            f.LOG_PayeeTextBox.Text = "Vet Clinic"
                            f.TblMaintLogBindingNavigatorSaveItem.PerformClick()
                            ' The grid's Category column shows the name for TYPE_ID 2, "Vet". Row
                            ' 0 is the only entry.
                            Assert.Equal("Vet", f.TblMaintLogDataGridView.Rows(0).Cells("Category").FormattedValue)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub EntryIsDeleted()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger()
                            Dim id As String = Enter(f, 1, "Dry food", "Pet Store", "-40")
                            Enter(f, 2, "Shots", "Vet Clinic", "-80")
                            ' Find returns the index of the row with that LOG_ID. Setting Position
                            ' to it makes Delete act on the first entry rather than the second,
                            ' which is current after Enter.
                            f.TblMaintLogBindingSource.Position = f.TblMaintLogBindingSource.Find("LOG_ID", id)
                            ' This answers Yes to the delete confirmation that the button shows.
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDeleteExpense.PerformClick()
                            ' Delete only marks the row; Save writes the deletion, and Listed
                            ' leaves out the row while it is marked Deleted.
                            f.TblMaintLogBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ?", id))
                            Assert.Equal("Vet Clinic", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub TotalsAndFiltersFollowTheListedEntries()
        TestSupport.Run(Sub()
                            Start()
                            ' A date one month back always falls in a different month, so the
                            ' month filter below leaves out the Vet Clinic entry.
                            Dim lastMonth As Date = Date.Today.AddMonths(-1)
                            Dim f As Expenses = OpenLedger()
                            Enter(f, 1, "Dry food", "Pet Store", "-40")
                            Enter(f, 2, "Shots", "Vet Clinic", "-80", lastMonth)
                            ' A positive cost is a credit; Enter sets the text directly, so 100
                            ' stays positive.
                            Dim id As String = Enter(f, 1, "Dry food", "County", "100")
                            ' The totals are worked from the three entries: -40 + -80 + 100 = -20
                            ' in all, the debits -40 + -80 = -120, and the credits 100.
                            Assert.Equal("Total amount showing " & Format(-20.0, "$##.00"), f.Label4.Text)
                            Assert.Equal("Debits showing " & Format(-120.0, "$##.00"), f.Label2.Text)
                            Assert.Equal("Credits showing " & Format(100.0, "$##.00"), f.Label3.Text)
                            ' By category.
                            f.subExpTypeAllRecords.PerformClick()
                            ' With category 2 chosen, only the -80 entry remains, so the total
                            ' becomes -80.
                            f.cboTypeSel.SelectedValue = 2
                            Assert.Equal("Vet Clinic", Listed(f))
                            Assert.Equal("Total amount showing " & Format(-80.0, "$##.00"), f.Label4.Text)
                            ' By month.
                            f.subExpAllSelMonth.PerformClick()
                            ' The month is given as month/year with no leading zero. It matches
                            ' Pet Store and County, both entered with the form's date for today.
                            f.cboSecondList.Text = Date.Today.Month & "/" & Date.Today.Year
                            Assert.Equal("County|Pet Store", Listed(f))
                            ' By payee.
                            f.subExpPaidtoAll.PerformClick()
                            f.cboSelList.SelectedItem = "County"
                            Assert.Equal("County", Listed(f))
                            ' By assignee and by subcategory: the status names the one chosen.
                            f.subExpAllFor.PerformClick()
                            ' The assignee and subcategory filters are checked only by the status
                            ' text on the main window.
                            f.cboSelList.SelectedItem = "Rex"
                            Assert.Equal("Displaying all Expense records for Rex", main.lblStatus.Text)
                            f.subExpSubcatAll.PerformClick()
                            f.cboSelList.SelectedItem = "Shots"
                            Assert.Equal("Displaying all Expense records of Subcategory Shots", main.lblStatus.Text)
                            ' All Records brings back every entry after the filters.
                            f.subExpAllRecs.PerformClick()
                            Assert.Equal("County|Pet Store|Vet Clinic", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsTheListedEntries()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger()
                            Enter(f, 1, "Dry food", "Pet Store", "-40")
                            Enter(f, 2, "Shots", "Vet Clinic", "-80")
                            ' Preview toggles the report viewer. The report's tblMaintLog data
                            ' source is a BindingSource holding the two entries, and a second
                            ' click hides the viewer.
                            f.btnPreview.PerformClick()
                            Assert.True(f.ReportViewer1.Visible)
                            Assert.Equal(2, CType(f.ReportViewer1.LocalReport.DataSources.First(Function(d) d.Name = "K9ExpenseDataSet_tblMaintLog").Value, BindingSource).Count)
                            f.btnPreview.PerformClick()
                            Assert.False(f.ReportViewer1.Visible)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ExportsToTheHomeDatabaseAndOracle()
        TestSupport.Run(Sub()
                            Start()
                            Dim home As String = WELDEFEN.My.MySettings.Default.ExpExternalDB
                            Dim oracle As String = Path.Combine(dataDir, "OracleStandIn.db")
                            File.Copy(Path.Combine(BuildFolder, "OracleStandIn.db"), oracle)
                            ' The Oracle export's data source points at a local file copied from
                            ' the build folder, which this test then counts in directly.
                            WELDEFEN.My.MySettings.Default.OrDsource = oracle
                            WELDEFEN.My.MySettings.Default.OrUserId = "k9"
                            WELDEFEN.My.MySettings.Default.OrPass = "k9pass"
                            ' With this setting on, the Oracle overwrite item is expected to be
                            ' available after the Home sync button is clicked.
                            WELDEFEN.My.MySettings.Default.ShowOracleFunc = True
                            Dim f As Expenses = OpenLedger()
                            Dim id As String = Enter(f, 1, "Dry food", "Pet Store", "-40")
                            Enter(f, 2, "Shots", "Vet Clinic", "-80")
                            ' The export takes every listed entry, whichever is selected.
                            f.TblMaintLogBindingSource.MoveLast()
                            ' Two answers are queued, Cancel and then OK, for the two dialogs the
                            ' export shows, in that order.
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM tblMaintLog"))
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ? AND LOG_Payee = 'Pet Store'", id))
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportToolStripMenuItem.PerformClick()
                            ' Exporting again leaves two rows in Home, so entries already there
                            ' aren't copied a second time.
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM tblMaintLog"))
                            f.btnSynchHome.PerformClick()
                            Assert.True(f.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                            f.TblMaintLogBindingSource.MoveLast()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Assert.Equal(2, Count(oracle, "SELECT COUNT(*) FROM tblMaintLog"))
                            ' The row must carry the cost and a date, not just the payee.
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ? AND LOG_Payee = 'Pet Store' AND LOG_Cost = -40 AND Log_Date IS NOT NULL", id))
                            ' Not deductible goes to Oracle's NUMBER column as 0, not as the text False.
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ? AND typeof(LOG_Deductable) = 'integer' AND LOG_Deductable = 0", id))
                            NoErrors()
                            ' A date text Oracle can't read (year first) fails the overwrite: the copy already there stays.
                            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("sv-SE")
                            Try
                                TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                                f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Finally
                                Threading.Thread.CurrentThread.CurrentCulture = culture
                            End Try
                            ' After the failed overwrite, the two rows from the earlier export are
                            ' still there.
                            Assert.Equal(2, Count(oracle, "SELECT COUNT(*) FROM tblMaintLog"))
                        End Sub)
    End Sub

    ''' <summary>An entry added, then the older entry above it in the list clicked before Save: no error, and the entry added is saved.</summary>
    <Fact>
    Public Sub EntryAddedIsKeptWhenAnotherIsClicked()
        TestSupport.Run(Sub()
                            Start()
                            ' The older entry is seeded straight into the database before the
                            ' ledger opens, with a date and category of its own.
                            TestSupport.Query(Db, "INSERT INTO tblMaintLog (LOG_ID, LOG_Date, TYPE_ID, LOG_SubType, LOG_Payee, LOG_Cost, LOG_TransType) VALUES ('e1', '2020-01-01 00:00:00', 1, 'Dry food', 'Pet Store', -40, 'Debit')")
                            Dim f As Expenses = OpenLedger()
                            Fill(f, 2, "Shots", "Vet Clinic")
                            Dim id As String = f.LOG_IDTextBox.Text
                            ' Row 0 is the seeded older entry. Clicking it moves the position away
                            ' from the unsaved new row before Save.
                            TestSupport.ClickCell(f.TblMaintLogDataGridView, 0, 1)
                            f.TblMaintLogBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_ID = ? AND LOG_Payee = 'Vet Clinic' AND LOG_Date IS NOT NULL", id))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AmountsShownAsCurrencyAreSaved()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger()
                            Fill(f, 1, "Dry food", "Pet Store")
                            ' Moving out of the box makes the Debit amount negative and formats it
                            ' as currency.
                            TypeAmount(f, "125.00")
                            ' Leaving the box makes a debit negative and shows it as currency.
                            Assert.Equal(Format(-125.0, "c"), f.LOG_CostTextBox.Text)
                            ' The next entry is added before the first is saved.
                            Fill(f, 2, "Shots", "County")
                            ' Credit keeps the typed amount positive when the box is left.
                            f.LOG_TransTypeComboBox.Text = "Credit"
                            TypeAmount(f, "500.00")
                            ' Close has to save both pending entries, including the first one,
                            ' which was never saved on its own.
                            f.btnClose.PerformClick()
                            TestSupport.Pump()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_Payee = 'Pet Store' AND LOG_Cost = -125"))
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM tblMaintLog WHERE LOG_Payee = 'County' AND LOG_Cost = 500"))
                            ' The main window opens the ledger again.
                            Assert.Equal("County|Pet Store", Listed(OpenLedger()))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub NonNumericAmountIsReportedAndNotSaved()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger()
                            Fill(f, 1, "Dry food", "Pet Store")
                            ' Moving out of the box with text that isn't a number leaves it as
                            ' typed. Save then refuses it, sets the error below on the cost box,
                            ' and writes no row.
                            TypeAmount(f, "CHK-1001")
                            f.TblMaintLogBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Cost field entry must be numeric!", f.ErrorProvider1.GetError(f.LOG_CostTextBox))
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM tblMaintLog"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub CloseSavesNoBlankRecord()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Expenses = OpenLedger(True)
                            ' Asked whether to delete the blank record, the user does not say Yes.
                            f.btnClose.PerformClick()
                            TestSupport.Pump()
                            ' No answer is queued for this prompt, so it isn't Yes. The blank
                            ' entry isn't saved and the ledger stays open.
                            Assert.Contains("The system indicates that some key fields are blank. Do you want to delete this record?", TestSupport.Shown)
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM tblMaintLog"))
                            Assert.True(f.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub DemoCopyStopsAtFifteenEntries()
        TestSupport.Run(Sub()
                            Start()
                            ' Fourteen seeded entries plus the one Enter adds make fifteen, so the
                            ' next Add reaches the limit.
                            For i As Integer = 1 To 14
                                TestSupport.Query(Db, "INSERT INTO tblMaintLog (LOG_ID, TYPE_ID, LOG_Payee, LOG_Cost) VALUES (?, 1, 'Old', -1)", "e" & i)
                            Next
                            Dim f As Expenses = OpenLedger()
                            Enter(f, 1, "Dry food", "Fifteenth", "-1")
                            f.btnAddExpense.PerformClick()
                            Assert.Contains("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", TestSupport.Shown)
                            ' The refused Add leaves no extra row, either in the database or in
                            ' the binding source.
                            Assert.Equal(15, Count(Db, "SELECT COUNT(*) FROM tblMaintLog"))
                            Assert.Equal(15, f.TblMaintLogBindingSource.Count)
                        End Sub)
    End Sub

End Class
