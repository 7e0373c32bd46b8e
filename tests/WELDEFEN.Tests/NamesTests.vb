Imports System.IO
Imports WELDEFEN

''' <summary>
''' The LE NameBase (Names), opened from K9Main's NameBase menu item, with its ID numbers
''' (VariousNumbers), city lookup (CityLookup), report and files count; the insert of a person into
''' the form that opened it; and the import of a suspension file (CsvImport).
''' </summary>
Public Class NamesTests

    ''' <summary>
    ''' Instance fields set by Start; xUnit makes a new instance for each test, so each test sees
    ''' its own folder.
    ''' </summary>
    Private dir As String
    ''' <summary>
    ''' The NameBase database in that folder, queried directly by the tests.
    ''' </summary>
    Private nb As String

    ''' <summary>Fresh data with two people (Smith with an address), the login, and the main window.</summary>
    Private Function Start() As K9Main
        dir = TestSupport.FreshData()
        nb = Path.Combine(dir, "NameBase.mdb")
        ' Two people, and only m1 gets an address (a1); the tests use it to see that addresses
        ' follow the person shown and that other people's addresses stay untouched.
        TestSupport.Query(nb, "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName) VALUES ('m1', 'Smith', 'Ann', 'B')")
        TestSupport.Query(nb, "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName) VALUES ('m2', 'Jones', 'Bob', 'C')")
        TestSupport.Query(nb, "INSERT INTO Address (Address_ID, Main_ID, Address_Address1, Address_City, Address_State) VALUES ('a1', 'm1', '1 Elm St', 'Ames', 'IA')")
        ' Logs in as admin and returns the main window the tests click through.
        Return TestSupport.Login("admin", "9999")
    End Function

    ''' <summary>The NameBase opened from the menu; its offer to add a name (no one is listed yet) is declined.</summary>
    Private Function OpenNameBase(Optional ByVal seed As Action = Nothing) As Names
        Dim main As K9Main = Start()
        ' The seed runs after the fresh data exists but before the form opens, so the form loads
        ' whatever it wrote.
        If seed IsNot Nothing Then seed()
        ' No declines the offer to add a name that the form makes when it opens with no one
        ' listed.
        TestSupport.Answer(DialogResult.No)
        main.mnuNameBase.PerformClick()
        TestSupport.Pump()
        ' The menu leaves the opened form in Module1.frmNameLookup, which is where the tests reach
        ' it.
        Return Module1.frmNameLookup
    End Function

    Private Sub Search(ByVal f As Names, ByVal text As String, Optional ByVal byFirst As Boolean = False)
        ' Both buttons are set, so the search mode never depends on the previous call; byFirst
        ' checks RadioButton2, and the group title becomes "Enter First Name to fill Names list".
        f.RadioButton2.Checked = byFirst
        f.RadioButton1.Checked = Not byFirst
        f.txtNameSelect.Text = text
        f.btnSearch.PerformClick()
        ' Pump lets the form finish filling its boxes before the caller reads them.
        TestSupport.Pump()
    End Sub

    <Fact>
    Public Sub AddsAPersonWithAnAddress()
        TestSupport.Run(Sub()
                            Dim f As Names = OpenNameBase()
                            Assert.Contains("There are currently no Name Entries showing. Would you like to create a new Name Entry now?", TestSupport.Shown)
                            ' Show all is pressed before Add Name; after Add, the name boxes are
                            ' enabled for typing.
                            f.btnViewAll.PerformClick()
                            f.btnAddName.PerformClick()
                            Assert.True(f.Main_LastNameTextBox.Enabled)
                            f.Main_LastNameTextBox.Text = "Doe"
                            f.Main_FirstNameTextBox.Text = "John"
                            ' The DOB is typed as text and stored as a date that reads back as
                            ' 1980-03-04; height 510 and weight 180 are stored as typed.
                            f.Main_DOBTextBox.Text = "3/4/1980"
                            f.Main_HgtTextBox.Text = "510"
                            f.Main_WgtTextBox.Text = "180"
                            ' The person is saved before the address is added.
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            ' The address: state from the pick list, then city, state and ZIP from the city lookup.
                            f.btnAddAddress.PerformClick()
                            f.Address_Address1TextBox.Text = "5 Oak Ave"
                            ' The handler runs when the next LookUp window opens and accepts
                            ' "IA-Iowa" exactly; the state box then gets only "IA".
                            TestSupport.WhenShown(Of LookUp)(Sub(l)
                                                                 l.ListBox1.SelectedIndex = l.ListBox1.FindStringExact("IA-Iowa")
                                                                 l.btnAccept.PerformClick()
                                                             End Sub)
                            f.btnFillStates.PerformClick()
                            Assert.Equal("IA", f.Address_StateComboBox.Text)
                            ' One ZIP row is added; the city lookup, opened with "Omaha" typed,
                            ' lists Omaha's two ZIPs 68102 and 68104, and Show all then lists
                            ' those plus the added one, 3 in all.
                            TestSupport.Query(Path.Combine(dir, "zipbase.mdb"), "INSERT INTO ZIPCODES (ZIP, CITY, STATE, COUNTY) VALUES ('50010', 'AMES', 'IA', 'STORY')")
                            Dim allListed As Integer = 0
                            Dim openedWith As String = ""
                            f.Address_CityComboBox.Text = "Omaha"
                            TestSupport.WhenShown(Of CityLookup)(Sub(c)
                                                                     For Each r As DataGridViewRow In c.ZIPCODESDataGridView.Rows
                                                                         ' Collects the ZIP column of each row as the lookup
                                                                         ' opens, each followed by a space, giving "68102
                                                                         ' 68104 ".
                                                                         openedWith &= r.Cells("DataGridViewTextBoxColumn1").Value & " "
                                                                     Next
                                                                     c.btnViewAll.PerformClick()
                                                                     allListed = c.ZIPCODESBindingSource.Count
                                                                     ' With "oma" typed and the second row (index 1)
                                                                     ' current, Insert writes that row into the address,
                                                                     ' so NE and 68104 replace the IA picked earlier.
                                                                     c.txtCitySelect.Text = "oma"
                                                                     c.ZIPCODESDataGridView.CurrentCell = c.ZIPCODESDataGridView.Rows(1).Cells(0)
                                                                     c.btnInsertZipInfo.PerformClick()
                                                                 End Sub)
                            f.CityLookup.PerformClick()
                            Assert.Equal("68102 68104 ", openedWith)
                            Assert.Equal(3, allListed)
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            Dim id As String = CStr(TestSupport.Query(nb, "SELECT Main_ID FROM tblMain WHERE Main_LastName = 'Doe'"))
                            ' 36 characters is the length of a GUID in its hyphenated text form.
                            Assert.Equal(36, id.Length)
                            ' The stored DOB's first ten characters are its year-month-day.
                            Assert.Equal("John|510|180|1980-03-04", TestSupport.Query(nb, "SELECT Main_FirstName || '|' || Main_Hgt || '|' || Main_Wgt || '|' || substr(Main_DOB, 1, 10) FROM tblMain WHERE Main_ID = ?", id))
                            ' The address type is typed nowhere, yet it is saved as "Primary
                            ' address".
                            Assert.Equal("5 Oak Ave|Omaha|NE|68104|Primary address", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || Address_City || '|' || Address_State || '|' || Address_Zip || '|' || Address_Type FROM Address WHERE Main_ID = ?", id))
                            ' The others are untouched.
                            Assert.Equal(3L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain"))
                            Assert.Equal("1 Elm St", TestSupport.Query(nb, "SELECT Address_Address1 FROM Address WHERE Main_ID = 'm1'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SearchesEditsAndDeletes()
        TestSupport.Run(Sub()
                            Dim f As Names = OpenNameBase()
                            ' "smi" finds m1 although it is typed in lower case; the boxes show
                            ' that person and the address a1.
                            Search(f, "smi")
                            Assert.Equal(1, f.TblMainBindingSource.Count)
                            Assert.Equal("Ann", f.Main_FirstNameTextBox.Text)
                            Assert.Equal("1 Elm St", f.Address_Address1TextBox.Text)
                            Assert.Equal("Enter Last Name to fill Names list", f.GroupBox1.Text)
                            ' "bo" searched by first name finds m2, who has no address, so the
                            ' address box is empty.
                            Search(f, "bo", True)
                            Assert.Equal("Enter First Name to fill Names list", f.GroupBox1.Text)
                            Assert.Equal(1, f.TblMainBindingSource.Count)
                            Assert.Equal("Jones", f.Main_LastNameTextBox.Text)
                            Assert.Equal("", f.Address_Address1TextBox.Text)
                            ' Edit: the fields are locked until Edit Name is pressed.
                            Assert.False(f.Main_SSNTextBox.Enabled)
                            f.btnEditName.PerformClick()
                            Assert.True(f.Main_SSNTextBox.Enabled)
                            ' Edit Name has enabled the SSN box, and Save writes the new SSN to
                            ' m2.
                            f.Main_SSNTextBox.Text = "123-45-6789"
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("123-45-6789", TestSupport.Query(nb, "SELECT Main_SSN FROM tblMain WHERE Main_ID = 'm2'"))
                            ' A search with no match leaves the boxes empty.
                            Search(f, "zzz")
                            Assert.Equal("", f.Main_LastNameTextBox.Text)
                            ' Show all lists both; the address follows the person shown.
                            f.btnViewAll.PerformClick()
                            Assert.Equal(2, f.TblMainBindingSource.Count)
                            ' Find gives m1's index; moving Position there shows m1, and the
                            ' address boxes follow with Ames.
                            f.TblMainBindingSource.Position = f.TblMainBindingSource.Find("Main_ID", "m1")
                            Assert.Equal("Ames", f.Address_CityComboBox.Text)
                            ' The address box in focus keeps what was typed when a navigator button moves the person.
                            f.btnAddAddress.PerformClick()
                            f.Address_ZipTextBox.Focus()
                            f.Address_ZipTextBox.Text = "50010"
                            ' The navigator moves on while the ZIP box still has focus; the typed
                            ' 50010 must already be in a1 for the Save after it to write it.
                            f.BindingNavigatorMoveNextItem.PerformClick()
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("50010", TestSupport.Query(nb, "SELECT Address_Zip FROM Address WHERE Address_ID = 'a1'"))
                            ' So does the box emptied in focus, by Save.
                            f.TblMainBindingSource.Position = f.TblMainBindingSource.Find("Main_ID", "m1")
                            f.btnAddAddress.PerformClick()
                            f.Address_ZipTextBox.Focus()
                            f.Address_ZipTextBox.Text = ""
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            ' ifnull lets an emptied ZIP read back as "" whether it was stored
                            ' empty or as null.
                            Assert.Equal("", TestSupport.Query(nb, "SELECT ifnull(Address_Zip, '') FROM Address WHERE Address_ID = 'a1'"))
                            ' Delete (confirmed) is written at the next save or close.
                            TestSupport.Answer(DialogResult.Yes)
                            ' Confirmed with Yes, the delete takes m1 off the list; Exit then
                            ' writes it, leaving one person.
                            f.btnDeleteName.PerformClick()
                            f.btnExit.PerformClick()
                            Assert.Equal(0L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain WHERE Main_ID = 'm1'"))
                            Assert.Equal(1L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain"))
                            ' Close from the main menu puts the menu back.
                            Assert.True(WELDEFEN.My.MyProject.Forms.K9Main.MnuStripMain.Visible)
                            ' Deleting the only person shown is written at close too.
                            TestSupport.Answer(DialogResult.No)
                            ' No local main window is in scope here, so the menu item is reached
                            ' through My.Forms.
                            WELDEFEN.My.MyProject.Forms.K9Main.mnuNameBase.PerformClick()
                            TestSupport.Pump()
                            ' The form is read again from Module1 after the reopening.
                            f = Module1.frmNameLookup
                            f.btnViewAll.PerformClick()
                            TestSupport.Answer(DialogResult.Yes)
                            ' With one person left, deleting that person and closing leaves
                            ' tblMain empty.
                            f.btnDeleteName.PerformClick()
                            f.btnExit.PerformClick()
                            Assert.Equal(0L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub APersonAddedWhenNoneIsShownGetsTheAddressTypedForIt()
        TestSupport.Run(Sub()
                            Dim f As Names = OpenNameBase()
                            ' m1 is shown first, with an address, so the later check proves the
                            ' new address does not land on the person shown before.
                            Search(f, "smi")
                            ' No one matches "Zzz", so no one is shown when Add Name is pressed.
                            Search(f, "Zzz")
                            Assert.Equal("", f.Address_Address1TextBox.Text)
                            ' The new person takes the searched text as last name, which is how
                            ' the query below finds it.
                            f.btnAddName.PerformClick()
                            f.btnAddAddress.PerformClick()
                            ' Pump lets the form enable the address boxes after Add Address.
                            TestSupport.Pump()
                            Assert.True(f.Address_Address1TextBox.Enabled)
                            f.Address_Address1TextBox.Text = "1 Zedd Street"
                            f.Address_ZipTextBox.Text = "10001"
                            f.TblMainBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("1 Zedd Street|10001", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || Address_Zip FROM Address JOIN tblMain USING (Main_ID) WHERE Main_LastName = 'Zzz'"))
                            ' m1's address row is unchanged and still has no ZIP.
                            Assert.Equal("1 Elm St|", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || ifnull(Address_Zip, '') FROM Address WHERE Main_ID = 'm1'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub KeepsIdNumbers()
        TestSupport.Run(Sub()
                            Dim f As Names = OpenNameBase()
                            ' Shows m2, whose first and last name go into the title of the ID
                            ' numbers window.
                            Search(f, "jones")
                            ' Runs when Button1 opens VariousNumbers: a new number of type "FBI #"
                            ' is typed, and Close writes it to tblVarNums under m2.
                            TestSupport.WhenShown(Of VariousNumbers)(Sub(v)
                                                                         Assert.Equal("Various ID #'s for Bob Jones", v.Text)
                                                                         v.btnNew.PerformClick()
                                                                         v.VarNums_TypeComboBox.Text = "FBI #"
                                                                         v.VarNums_NumberTextBox.Text = "F-778"
                                                                         v.btnClose.PerformClick()
                                                                     End Sub)
                            f.Button1.PerformClick()
                            Assert.Equal("FBI #|F-778", TestSupport.Query(nb, "SELECT VarNums_Type || '|' || VarNums_Number FROM tblVarNums WHERE Main_ID = 'm2'"))
                            ' Reopened, the number is listed and can be deleted.
                            TestSupport.WhenShown(Of VariousNumbers)(Sub(v)
                                                                         Assert.Equal(1, v.TblVarNumsBindingSource.Count)
                                                                         TestSupport.Answer(DialogResult.Yes)
                                                                         v.ToolStripButton1.PerformClick()
                                                                         v.btnClose.PerformClick()
                                                                     End Sub)
                            f.Button1.PerformClick()
                            Assert.Equal(0L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblVarNums"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ShowsAgeReportAndFilesCount()
        TestSupport.Run(Sub()
                            ' Two PicInfo rows carry process People and m1's ID in Pic_Misc, and
                            ' m2's DOB is put one day more than thirty years back.
                            Dim f As Names = OpenNameBase(Sub()
                                                              Dim k9 As String = Path.Combine(dir, "WELDEFEN.mdb")
                                                              TestSupport.Query(k9, "INSERT INTO PicInfo (Pic_ID, Pic_Process, Pic_Misc) VALUES ('p1', 'People', 'm1')")
                                                              TestSupport.Query(k9, "INSERT INTO PicInfo (Pic_ID, Pic_Process, Pic_Misc) VALUES ('p2', 'People', 'm1')")
                                                              TestSupport.Query(nb, "UPDATE tblMain SET Main_DOB = ? WHERE Main_ID = 'm2'", Date.Today.AddYears(-30).AddDays(-1))
                                                          End Sub)
                            f.btnViewAll.PerformClick()
                            f.TblMainBindingSource.Position = f.TblMainBindingSource.Find("Main_ID", "m1")
                            ' The Files button counts the PicInfo rows for the person shown: 2 for
                            ' m1 and 0 for m2.
                            Assert.Equal("Files (2)", f.btnPhotos.Text)
                            f.TblMainBindingSource.Position = f.TblMainBindingSource.Find("Main_ID", "m2")
                            Assert.Equal("Files (0)", f.btnPhotos.Text)
                            ' The thirtieth birthday has passed by a day, so the age shown starts
                            ' with 30.
                            Assert.StartsWith("30", f.txtAge.Text)
                            ' The report shows the person shown.
                            f.btnNameReport.PerformClick()
                            Assert.Equal("Close Report", f.btnNameReport.Text)
                            Assert.True(f.ReportViewer1.Visible)
                            Assert.Equal(1, f.DsTngReport.NameTable.Rows.Count)
                            Assert.Equal("Jones", f.DsTngReport.NameTable.Rows(0)("Main_LastName"))
                            ' A second click closes the report and hides the viewer.
                            f.btnNameReport.PerformClick()
                            Assert.False(f.ReportViewer1.Visible)
                            ' The files button opens the files attached to the person.
                            f.btnPhotos.PerformClick()
                            ' After the click the image viewer was shown, and currForm and myGuid
                            ' hold People and the shown person's ID, the same pair the PicInfo
                            ' rows carry.
                            Assert.Contains("ImageViewer", TestSupport.Shown)
                            Assert.Equal("People|m2", Module1.currForm & "|" & Module1.myGuid)
                        End Sub)
    End Sub

    ''' <summary>Picks a person in the NameBase dialog the next caller opens: search by last name, Insert Subject.</summary>
    Private Sub PickNext(ByVal lastName As String)
        ' Registered before the caller's click: No answers the add-name offer as the NameBase
        ' opens, then the handler searches by last name and Insert Subject hands the person back.
        TestSupport.Answer(DialogResult.No)
        TestSupport.WhenShown(Of Names)(Sub(n)
                                            n.txtNameSelect.Text = lastName
                                            n.btnSearch.PerformClick()
                                            n.btnAccept.PerformClick()
                                        End Sub)
    End Sub

    <Fact>
    Public Sub InsertsThePersonIntoTheFormThatOpenedIt()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            ' Gives m1 long names, a DOB, an SSN and a gender, so the cut to 25
                            ' characters and the Bolo fields can be checked.
                            TestSupport.Query(nb, "UPDATE tblMain SET Main_LastName = 'Montgomery-Smith', Main_FirstName = 'Alexander', Main_MiddleName = 'Fitzgerald', Main_DOB = '1970-05-06 00:00:00', Main_SSN = '111-22-3333', Main_Gender = 'M' WHERE Main_ID = 'm1'")
                            ' Vehicles: owner and operator, each cut to 25 characters.
                            main.mnuAlllVehicles.PerformClick()
                            TestSupport.Pump()
                            PickNext("jones")
                            Module1.frmVehicles.btnNameInsert.PerformClick()
                            ' Last name, comma, first name, a space and the middle initial.
                            Assert.Equal("Jones,Bob C", Module1.frmVehicles.VEH_OwnerTextBox.Text)
                            PickNext("montgomery")
                            Module1.frmVehicles.btnNameInsert2.PerformClick()
                            ' The full last,first middle text would be 16 + 1 + 9 + 1 + 10 = 37
                            ' characters, over 25, so the box holds the last name, a comma and the
                            ' first initial: 19 characters.
                            Assert.Equal("Montgomery-Smith,A.", Module1.frmVehicles.VEH_OtherOperatorTextBox.Text)
                            ' Bolo: a new entry is made and the person picked for it.
                            main.BoloPeople.PerformClick()
                            TestSupport.Pump()
                            PickNext("montgomery")
                            ' Add Bolo opens the NameBase answered by PickNext and fills the new
                            ' entry from the person picked.
                            Module1.frmBolo.btnAddBolo.PerformClick()
                            ' The notes get the address line, city and state joined by spaces.
                            Assert.Equal("Montgomery-Smith,A.|111-22-3333|M|1 Elm St Ames IA", Module1.frmBolo.Bolo_NameTextBox.Text & "|" & Module1.frmBolo.Bolo_SSNTextBox.Text & "|" & Module1.frmBolo.Bolo_GenderTextBox.Text & "|" & Module1.frmBolo.Bolo_NotesTextBox.Text)
                            ' The DOB box is compared as a date, so its text format does not
                            ' matter.
                            Assert.Equal(New Date(1970, 5, 6), CDate(Module1.frmBolo.Bolo_DOBTextBox.Text))
                        End Sub)
    End Sub

    ''' <summary>A suspension file as the import reads it: three header lines, the rows, a trailer.</summary>
    Private Function SuspensionFile(ByVal ParamArray rows As String()) As String
        ' The file name never changes, so each call overwrites the file the last one wrote.
        Dim file As String = Path.Combine(dir, "1.txt")
        ' Two title lines and a quoted header of 19 columns; each row gives the same 19 fields in
        ' that order.
        Dim lines As New List(Of String) From {"IOWA DOT SUSPENSIONS", "RUN 2024-01-05", """LAST"",""FIRST"",""MIDDLE"",""SUR"",""DOB"",""SEX"",""RACE"",""HGT"",""WGT"",""ADDRESS"",""CITY"",""ZIP"",""COUNTY"",""DLNO"",""REASON"",""SUSP"",""AFILE"""}
        lines.AddRange(rows)
        ' The trailer counts the rows, so three rows give "TOTAL RECORDS 3".
        lines.Add("TOTAL RECORDS " & rows.Length)
        System.IO.File.WriteAllLines(file, lines.ToArray())
        Return file
    End Function

    ''' <summary>Runs the import from K9Main's Import item on the file.</summary>
    Private Function Import(ByVal main As K9Main, ByVal file As String) As Integer
        ' Stays -1 if the import window never opened.
        Dim shownRows As Integer = -1
        TestSupport.WhenShown(Of CsvImport)(Sub(c)
                                                c.txtPath.Text = file
                                                c.btnImport.PerformClick()
                                                ' The rows the window shows after the import are the
                                                ' rows read from the file, not the rows added, as
                                                ' the repeat import below shows.
                                                shownRows = CType(c.DataGridView1.DataSource, DataTable).Rows.Count
                                                Assert.Equal("Import Process Complete.", c.Label3.Text)
                                                ' The handler closes the window itself once the
                                                ' result is checked.
                                                c.Close()
                                            End Sub)
        main.ImportNamesFromIADOTSuspCDToolStripMenuItem.PerformClick()
        Return shownRows
    End Function

    <Fact>
    Public Sub ImportsASuspensionFile()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            Dim file As String = SuspensionFile("""DOE"",""JANE"",""A"","""",""19851203"",""F"",""W"",""505"",""130"",""12 MAIN ST"",""DES MOINES"",""50309"",""POLK"",""123ZZ4567"",""OWI"",""20231201"",""A1""")
                            ' The window shows the one row of the file.
                            Assert.Equal(1, Import(main, file))
                            Dim id As String = CStr(TestSupport.Query(nb, "SELECT Main_ID FROM tblMain WHERE Main_LastName = 'DOE'"))
                            ' The fields map to first name, middle, gender, race, height and
                            ' weight; the DLNO value lands in Main_SSN.
                            Assert.Equal("JANE|A|F|W|505|130|123ZZ4567", TestSupport.Query(nb, "SELECT Main_FirstName || '|' || Main_MiddleName || '|' || Main_Gender || '|' || Main_Race || '|' || Main_Hgt || '|' || Main_Wgt || '|' || Main_SSN FROM tblMain WHERE Main_ID = ?", id))
                            Assert.Equal("12 MAIN ST|DES MOINES|50309", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || Address_City || '|' || Address_Zip FROM Address WHERE Main_ID = ?", id))
                            ' The DLNO is also kept as an ID number of type "Drivers License".
                            Assert.Equal("Drivers License|123ZZ4567", TestSupport.Query(nb, "SELECT VarNums_Type || '|' || VarNums_Number FROM tblVarNums WHERE Main_ID = ?", id))
                            ' The imported person is found in the NameBase.
                            TestSupport.Answer(DialogResult.No)
                            main.mnuNameBase.PerformClick()
                            TestSupport.Pump()
                            Search(Module1.frmNameLookup, "doe")
                            Assert.Equal("JANE", Module1.frmNameLookup.Main_FirstNameTextBox.Text)
                            Assert.Equal("12 MAIN ST", Module1.frmNameLookup.Address_Address1TextBox.Text)
                            ' "19851203" is read as year, month, day: 3 December 1985.
                            Assert.Equal(New Date(1985, 12, 3), CDate(Module1.frmNameLookup.Main_DOBTextBox.Text))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ImportKeepsACommaInsideAQuotedAddress()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            ' "12 MAIN ST, APT 4" has a comma inside quotes; it is kept whole, and
                            ' city, ZIP and licence number still land in their own fields, so no
                            ' column shifted.
                            Assert.Equal(1, Import(main, SuspensionFile("""DOE"",""JANE"",""A"","""",""19851203"",""F"",""W"",""505"",""130"",""12 MAIN ST, APT 4"",""DES MOINES"",""50309"",""POLK"",""123ZZ4567"",""OWI"",""20231201"",""A1""")))
                            Assert.Equal("12 MAIN ST, APT 4|DES MOINES|50309", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || Address_City || '|' || Address_Zip FROM Address JOIN tblMain USING (Main_ID) WHERE Main_LastName = 'DOE'"))
                            Assert.Equal("123ZZ4567", TestSupport.Query(nb, "SELECT VarNums_Number FROM tblVarNums JOIN tblMain USING (Main_ID) WHERE Main_LastName = 'DOE'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub ImportReadsTheBirthDateAsYearMonthDayOnADayFirstMachine()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
                            ' The thread culture becomes day-first en-GB and is restored in
                            ' Finally, so it does not carry over to tests that run later on this
                            ' thread.
                            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                            Try
                                ' In "19851225", 25 cannot be a month, so only a year-month-day
                                ' reading gives a valid date: 25 December 1985.
                                Assert.Equal(1, Import(main, SuspensionFile("""DOE"",""JANE"",""A"","""",""19851225"",""F"",""W"",""505"",""130"",""12 MAIN ST"",""DES MOINES"",""50309"",""POLK"",""123ZZ4567"",""OWI"",""20231201"",""A1""")))
                                ' '' || reads the stored DOB as text, which CDate parses under the
                                ' day-first culture still in force.
                                Assert.Equal(New Date(1985, 12, 25), CDate(TestSupport.Query(nb, "SELECT '' || Main_DOB FROM tblMain WHERE Main_LastName = 'DOE'")))
                            Finally
                                Threading.Thread.CurrentThread.CurrentCulture = culture
                            End Try
                        End Sub)
    End Sub

    <Fact>
    Public Sub ImportMapsBlanksAndSkipsNamesAlreadyThere()
        TestSupport.Run(Sub()
                            Dim main As K9Main = Start()
                            ' Blank middle, suffix, sex, race, address, city and ZIP; a DOB of zeros.
                            Dim blank As String = """ROE"",""RAY"","""","""",""00000000"","""","""",""600"",""200"","""","""","""",""POLK"",""999"",""X"",""Y"",""Z"""
                            ' Smith Ann B is there already (another DOB does not matter); Jones Bob with another middle name is not.
                            Dim known As String = """Smith"",""Ann"",""B"","""",""19900101"",""F"",""W"",""500"",""120"",""9 Pine"",""Ames"",""50010"",""STORY"",""555"",""X"",""Y"",""Z"""
                            Dim other As String = """Jones"",""Bob"",""D"","""",""19900101"",""M"",""W"",""500"",""120"",""9 Pine"",""Ames"",""50010"",""STORY"",""556"",""X"",""Y"",""Z"""
                            ' Three rows are read: the blank row's person and the second Jones are
                            ' added to the two already there, 4 in all, while the name already
                            ' held as Smith Ann B is skipped.
                            Assert.Equal(3, Import(main, SuspensionFile(blank, known, other)))
                            Assert.Equal(4L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain"))
                            ' Blanks map like this: the middle name and suffix become a single
                            ' space, sex becomes U and race N/A; the DLNO 999 goes to Main_SSN.
                            Assert.Equal(" | |U|N/A|999", TestSupport.Query(nb, "SELECT Main_MiddleName || '|' || Main_Surname || '|' || Main_Gender || '|' || Main_Race || '|' || Main_SSN FROM tblMain WHERE Main_LastName = 'ROE'"))
                            ' A DOB of eight zeros is stored as 1 January 1900.
                            Assert.Equal(#1/1/1900#, CDate(TestSupport.Query(nb, "SELECT '' || Main_DOB FROM tblMain WHERE Main_LastName = 'ROE'")))
                            ' The blank address becomes N/A, the city stays null and the ZIP is a
                            ' single space.
                            Assert.Equal("N/A|| ", TestSupport.Query(nb, "SELECT Address_Address1 || '|' || ifnull(Address_City, '') || '|' || Address_Zip FROM Address WHERE Main_ID = (SELECT Main_ID FROM tblMain WHERE Main_LastName = 'ROE')"))
                            Assert.Equal(1L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain WHERE Main_LastName = 'Smith'"))
                            ' The middle name D differs from the existing C, so both are kept.
                            Assert.Equal(2L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain WHERE Main_LastName = 'Jones'"))
                            ' The same file again adds no one.
                            Assert.Equal(3, Import(main, SuspensionFile(blank, known, other)))
                            Assert.Equal(4L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblMain"))
                            Assert.Equal(2L, TestSupport.Query(nb, "SELECT COUNT(*) FROM tblVarNums"))
                            ' Name Search's Show All Names lists them, the one with a blank sex too.
                            main.mnuNameBase.PerformClick()
                            TestSupport.Pump()
                            Module1.frmNameLookup.btnViewAll.PerformClick()
                            ' All four are listed, including the one whose sex became U.
                            Assert.Equal(4, Module1.frmNameLookup.TblMainBindingSource.Count)
                            TestSupport.NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AHeightThatIsNoNumberIsToldOnceAndKeepsTheFocus()
        TestSupport.Run(Sub()
                            Dim f As Names = OpenNameBase()
                            f.btnViewAll.PerformClick()
                            f.btnAddName.PerformClick()
                            ' The height box takes focus and a non-numeric value; moving focus to
                            ' the weight box runs its check.
                            f.Main_HgtTextBox.Focus()
                            f.Main_HgtTextBox.Text = "5ft"
                            f.Main_WgtTextBox.Focus()
                            TestSupport.Pump()
                            ' The check fails, so the focus returns to the height box.
                            Assert.True(f.Main_HgtTextBox.Focused)
                            ' Mono activates the form again as the message closes.
                            f.Activate()
                            TestSupport.Pump()
                            ' The height message appears only once, even after the form is
                            ' activated again, and no weight message or error follows.
                            Assert.Equal(1, TestSupport.Shown.Where(Function(m) m.StartsWith("Height field must be numeric")).Count())
                            Assert.DoesNotContain(TestSupport.Shown, Function(m) m.StartsWith("Weight field") OrElse m.Contains("error"))
                        End Sub)
    End Sub

End Class
