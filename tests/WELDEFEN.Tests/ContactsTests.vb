Imports System.IO
Imports WELDEFEN

''' <summary>
''' The contacts list (K9Main's Contacts menu item), kept in K9Expense.mdb.
''' </summary>
Public Class ContactsTests

    ''' <summary>
    ''' Set by Start before each test and read by Db, so every test works on its own fresh data
    ''' folder.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' The logged-in main window that WithContacts opens Contacts from; Start replaces it for each
    ''' test.
    ''' </summary>
    Private Shared main As K9Main

    Private Shared ReadOnly Property Db As String
        Get
            ' Each test counts rows in this file after the form has closed, so the counts show
            ' what the form really stored rather than what it still holds in memory.
            Return Path.Combine(dataDir, "K9Expense.mdb")
        End Get
    End Property

    Private Shared Sub Start()
        dataDir = TestSupport.FreshData()
        ' The contacts tests log in as admin only. The level checks are tested with the daily log.
        main = TestSupport.Login("admin", "9999")
        ' What the login showed is not this screen's.
        TestSupport.Shown.Clear()
    End Sub

    ''' <summary>Opens Contacts from the main menu and runs action on it while it is shown.</summary>
    Private Shared Sub WithContacts(ByVal action As Action(Of Contacts))
        ' The handler is registered before the menu click because the click shows the form and the
        ' action must run while it is up. The action runs first, then the form is closed unless
        ' the action already closed it.
        TestSupport.WhenShown(Of Contacts)(Sub(c)
                                              action(c)
                                              ' Closing with btnClose is what stores unsaved
                                              ' edits: the first and email tests change fields
                                              ' without the Save item and still find them in the
                                              ' database afterwards.
                                              If c.Visible Then c.btnClose.PerformClick()
                                          End Sub)
        main.ContactsToolStripMenuItem.PerformClick()
        ' Pump lets the queued window messages run, so the form has shown and closed before the
        ' caller checks the database.
        TestSupport.Pump()
    End Sub

    ''' <summary>Adds a contact with the Add button and saves it.</summary>
    Private Shared Sub Add(ByVal c As Contacts, ByVal name As String, ByVal type As String)
        ' Add relies on the new row becoming current, so the field edits that follow land in it
        ' and the Save item stores it with the fixed phone 555-0100.
        c.btnAdd.PerformClick()
        c.NAME_PersonsNameTextBox.Text = name
        c.NAME_TypeComboBox.Text = type
        c.NAME_PhoneNumTextBox.Text = "555-0100"
        c.TblNameListBindingNavigatorSaveItem.PerformClick()
    End Sub

    Private Shared Function Count(ByVal sql As String, ByVal ParamArray args As Object()) As Integer
        ' Query returns the first value of the result as an Object. CInt converts the COUNT(*)
        ' value for the asserts.
        Return CInt(TestSupport.Query(Db, sql, args))
    End Function

    Private Shared Function Listed(ByVal c As Contacts) As String
        ' Deleted rows are left out and the names are sorted, so the order of adding does not
        ' matter. For example, Vet Clinic then Pet Store gives "Pet Store|Vet Clinic".
        Return String.Join("|", c.K9ExpenseDataSet.tblNameList.Cast(Of K9ExpenseDataSet.tblNameListRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) CStr(r.NAME_PersonsName)).OrderBy(Function(s) s).ToArray())
    End Function

    <Fact>
    Public Sub ContactIsAddedSavedAndShownAgain()
        TestSupport.Run(Sub()
                            Start()
                            ' The Yes is set up before the form opens so that it answers the offer
                            ' to add a contact when the list is empty. That is why the new form
                            ' already holds one row, dated today.
                            TestSupport.Answer(DialogResult.Yes)
                            WithContacts(Sub(c)
                                             Assert.Equal(1, c.TblNameListBindingSource.Count)
                                             Assert.Equal(Date.Today, CDate(c.NAME_DateCreatedTextBox.Text).Date)
                                             c.NAME_PersonsNameTextBox.Text = "Pet Store"
                                             c.NAME_ContactNameTextBox.Text = "Ann"
                                             c.NAME_Address1TextBox.Text = "1 Main St"
                                         End Sub)
                            ' NAME_Type is never set by the test, so 'N/A' must come from the
                            ' form's default for a new contact. The match on NAME_DateCreated
                            ' confirms that the creation date was stored with it.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM tblNameList WHERE NAME_PersonsName = 'Pet Store' AND NAME_ContactName = 'Ann' AND NAME_Type = 'N/A' AND NAME_DateCreated IS NOT NULL"))
                            WithContacts(Sub(c)
                                             ' Reopening reloads from the database, so seeing the
                                             ' saved name here shows that the close stored it.
                                             Assert.Equal("Pet Store", Listed(c))
                                             Add(c, "Vet Clinic", "Vet")
                                         End Sub)
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM tblNameList WHERE NAME_PersonsName = 'Vet Clinic' AND NAME_Type = 'Vet' AND NAME_PhoneNum = '555-0100'"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContactIsDeleted()
        TestSupport.Run(Sub()
                            Start()
                            WithContacts(Sub(c)
                                             Add(c, "Pet Store", "Store")
                                             Add(c, "Vet Clinic", "Vet")
                                         End Sub)
                            WithContacts(Sub(c)
                                             ' Find returns the row index of Pet Store. Moving
                                             ' Position there makes Delete act on that row instead
                                             ' of on the last one added.
                                             c.TblNameListBindingSource.Position = c.TblNameListBindingSource.Find("NAME_PersonsName", "Pet Store")
                                             TestSupport.Answer(DialogResult.Yes)
                                             c.btnDelete.PerformClick()
                                             ' Delete only marks the row. The Save item is what
                                             ' removes it from the database, which the counts
                                             ' below confirm.
                                             c.TblNameListBindingNavigatorSaveItem.PerformClick()
                                             Assert.Equal("Vet Clinic", Listed(c))
                                         End Sub)
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM tblNameList WHERE NAME_PersonsName = 'Pet Store'"))
                            ' Of the two contacts added, only Vet Clinic should be left, so the
                            ' table holds exactly one row.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM tblNameList"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ContactAddedIsChangedInItsOwnRow()
        TestSupport.Run(Sub()
                            Start()
                            WithContacts(Sub(c)
                                             Add(c, "Valley Vet Clinic", "Vet")
                                             Add(c, "Paws Pet Supply", "Store")
                                             Add(c, "County Animal Control", "Agency")
                                             ' After three Adds the current row is the third
                                             ' contact. The phone edit must change only that row
                                             ' and not overwrite the two saved before it.
                                             c.NAME_PhoneNumTextBox.Text = "555-0334"
                                             c.TblNameListBindingNavigatorSaveItem.PerformClick()
                                         End Sub)
                            ' The two earlier contacts keep 555-0100 and only County Animal
                            ' Control gets 555-0334. Any other pairing means the edit went to the
                            ' wrong row.
                            Assert.Equal("Valley Vet Clinic 555-0100, Paws Pet Supply 555-0100, County Animal Control 555-0334", TestSupport.Query(Db, "SELECT group_concat(NAME_PersonsName || ' ' || NAME_PhoneNum, ', ') FROM tblNameList"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportAndTypeFilterShowTheChosenContacts()
        TestSupport.Run(Sub()
                            Start()
                            WithContacts(Sub(c)
                                             Add(c, "Pet Store", "Store")
                                             Add(c, "Feed Store", "Store")
                                             Add(c, "Vet Clinic", "Vet")
                                             ' The type list offers the types entered so far.
                                             c.NAME_TypeComboBox.GetType().GetMethod("OnDropDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c.NAME_TypeComboBox, {EventArgs.Empty})
                                             ' Three contacts were entered with two "Store" among
                                             ' them, yet each type appears once, giving two items.
                                             Assert.Equal({"Store", "Vet"}, c.NAME_TypeComboBox.Items.Cast(Of Object)().Select(Function(o) CStr(o)).ToArray())
                                             c.subByEntryType.PerformClick()
                                             ' With the by-type filter on, picking Store keeps the
                                             ' two Store contacts and hides Vet Clinic.
                                             c.CboSelList.SelectedItem = "Store"
                                             Assert.Equal("Feed Store|Pet Store", Listed(c))
                                             c.ViewReportToolStripMenuItem.PerformClick()
                                             Assert.True(c.ReportViewer1.Visible)
                                             ' The report's data source gets the filtered binding
                                             ' source, so it holds the two Store rows, not all
                                             ' three contacts.
                                             Assert.Equal(2, CType(c.ReportViewer1.LocalReport.DataSources.First(Function(d) d.Name = "K9ExpenseDataSet_tblNameList").Value, BindingSource).Count)
                                             ' The same menu item toggles the report, so a second
                                             ' click hides the viewer.
                                             c.ViewReportToolStripMenuItem.PerformClick()
                                             Assert.False(c.ReportViewer1.Visible)
                                             c.subShowAll.PerformClick()
                                             Assert.Equal("Feed Store|Pet Store|Vet Clinic", Listed(c))
                                         End Sub)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub EmailIsStoredAndShownAgain()
        TestSupport.Run(Sub()
                            Start()
                            WithContacts(Sub(c)
                                             c.btnAdd.PerformClick()
                                             c.NAME_PersonsNameTextBox.Text = "Vet Clinic"
                                             ' No Save is clicked, so the assert below checks that
                                             ' closing the form stores the new e-mail.
                                             c.NAME_E_mailTextBox.Text = "vet@example.org"
                                         End Sub)
                            ' The column name contains a hyphen, so it must be bracketed in the
                            ' SQL.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM tblNameList WHERE [NAME_E-mail] = 'vet@example.org'"))
                            WithContacts(Sub(c)
                                             Assert.Equal("vet@example.org", c.NAME_E_mailTextBox.Text)
                                             c.NAME_E_mailTextBox.Text = "clinic@example.org"
                                         End Sub)
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM tblNameList WHERE [NAME_E-mail] = 'clinic@example.org'"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportFillsTheWindow()
        TestSupport.Run(Sub()
                            Start()
                            WithContacts(Sub(c)
                                             Add(c, "Vet Clinic", "Vet")
                                             c.ViewReportToolStripMenuItem.PerformClick()
                                             ' Pump lets the layout run after the viewer is shown;
                                             ' without it the width may not be set yet.
                                             TestSupport.Pump()
                                             Assert.Equal(c.ClientSize.Width, c.ReportViewer1.Width)
                                         End Sub)
                        End Sub)
    End Sub

    <Fact>
    Public Sub DemoCopyStopsAtAThousandContacts()
        TestSupport.Run(Sub()
                            Start()
                            ' The recursive query inserts exactly 1000 rows, named from "Name 1"
                            ' to "Name 1000", straight into the file, so the form opens already at
                            ' the limit.
                            TestSupport.Query(Db, "WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 1000) INSERT INTO tblNameList (NAME_PersonsName) SELECT 'Name ' || i FROM n")
                            WithContacts(Sub(c)
                                             c.btnAdd.PerformClick()
                                             ' The refused Add leaves the binding source at 1000
                                             ' rows, with no new row added to it.
                                             Assert.Equal(1000, c.TblNameListBindingSource.Count)
                                         End Sub)
                            ' The message is checked after the form has closed because Shown keeps
                            ' what was displayed while the form was up.
                            Assert.Contains("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", TestSupport.Shown)
                            Assert.Equal(1000, Count("SELECT COUNT(*) FROM tblNameList"))
                        End Sub)
    End Sub

End Class
