Imports System.IO
Imports WELDEFEN

''' <summary>
''' User Profiles (Handlers), opened from K9Main's Tools > Settings > User setup.
''' </summary>
Public Class HandlersTests

    ''' <summary>
    ''' Path of the main database copy. OpenUserSetup sets it, and every test here calls that first,
    ''' so the later queries read the same file the form writes.
    ''' </summary>
    Private db As String

    ''' <summary>Fresh data, one K-9 and one district to pick, the login, and User setup opened.</summary>
    Private Function OpenUserSetup(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999") As Handlers
        db = Path.Combine(TestSupport.FreshData(), "WELDEFEN.mdb")
        ' Adds one K-9 and one district for the pick lists and a level 1 profile, Pat Low. With
        ' the fresh data's Administrator, the user list starts with two profiles, and later counts
        ' build on that.
        TestSupport.Query(db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        TestSupport.Query(db, "INSERT INTO districts (districtID) VALUES ('North')")
        TestSupport.Query(db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9, Handler_District) VALUES ('Pat Low', 'plow', '1111', '1', 'Rex', 'North')")
        Return OpenFromMenu(user, pass)
    End Function

    ''' <summary>
    ''' The form is taken from Module1.frmHandler, not from the click. Pump runs between the menu
    ''' click and that read, so the field is read only after the click's work has been processed.
    ''' </summary>
    Private Function OpenFromMenu(ByVal user As String, ByVal pass As String) As Handlers
        TestSupport.Login(user, pass).UserSetupToolStripMenuItem.PerformClick()
        TestSupport.Pump()
        Return Module1.frmHandler
    End Function

    ''' <summary>Adds a user through the form, as a user fills it in, and saves.</summary>
    Private Sub AddUser(ByVal f As Handlers, ByVal name As String, ByVal userName As String)
        ' Only the name, user name, K-9 and district are filled in. The password and level boxes
        ' are left as the new row sets them, which AddsAUserWithTheDefaults reads back as 9999 and
        ' 2.
        f.btnAddHandler.PerformClick()
        f.Handler_InfoTextBox.Text = name
        f.Acct_UsernameTextBox.Text = userName
        f.Handler_DefaultK9TextBox.Text = "Rex"
        f.Handler_DistrictTextBox.Text = "North"
        f.HandlerinfoBindingNavigatorSaveItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ListsProfilesAndSavesAnEdit()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' Two rows: Administrator and Pat Low. Row 1 is Pat Low, which the
                            ' next asserts confirm after the grid's current cell is moved there.
                            Assert.Equal(2, f.HandlerinfoDataGridView.Rows.Count)
                            ' Opens on the logged-in user's own profile; a row picked in the list is shown.
                            Assert.Equal("Administrator", f.Handler_InfoTextBox.Text)
                            f.HandlerinfoDataGridView.CurrentCell = f.HandlerinfoDataGridView.Rows(1).Cells(0)
                            Assert.Equal("Pat Low", f.Handler_InfoTextBox.Text)
                            Assert.Equal("plow", f.Acct_UsernameTextBox.Text)
                            f.TabControl1.SelectedTab = f.TabPage1
                            f.Handler_BadgeTextBox.Text = "B-17"
                            f.Handler_WorkCityTextBox.Text = "Ames"
                            f.HandlerinfoBindingNavigatorSaveItem.PerformClick()
                            ' ifnull turns an unset work city into an empty string. Without it,
                            ' SQLite's || would make the whole result null instead of "B-17|Ames".
                            Assert.Equal("B-17|Ames", TestSupport.Query(db, "SELECT Handler_Badge || '|' || ifnull(Handler_WorkCity, '') FROM handlerinfo WHERE Handler_Info = 'Pat Low'"))
                            ' The work city is each profile's own.
                            f.HandlerinfoDataGridView.CurrentCell = f.HandlerinfoDataGridView.Rows(0).Cells(0)
                            ' Moving back to the Administrator's row shows an empty work city, so
                            ' the value typed for Pat Low stayed with that row.
                            Assert.Equal("", f.Handler_WorkCityTextBox.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub FilesCountFollowsTheSelectedUser()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' The PicInfo row is inserted after the form opened. Its Pic_Process
                            ' Handler and Pic_Misc Pat Low tie it to that profile. The button
                            ' caption is refreshed on each row change: Files (1) for Pat Low, then
                            ' Files (0) for Administrator.
                            TestSupport.Query(db, "INSERT INTO PicInfo (Pic_ID, Pic_Process, Pic_Misc) VALUES ('P1', 'Handler', 'Pat Low')")
                            f.HandlerinfoDataGridView.CurrentCell = f.HandlerinfoDataGridView.Rows(1).Cells(0)
                            Assert.Equal("Files (1)", f.btnPhotos.Text)
                            f.HandlerinfoDataGridView.CurrentCell = f.HandlerinfoDataGridView.Rows(0).Cells(0)
                            Assert.Equal("Files (0)", f.btnPhotos.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub AddsAUserWithTheDefaults()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' Only the name, user name, K-9 and district are filled in; password and level are the defaults.
                            AddUser(f, "Jane Doe", "jdoe")
                            ' 3 = the two seeded profiles plus the one just added.
                            Assert.Equal(3, f.HandlerinfoBindingSource.Count)
                            ' The stored row reads "9999|2|Rex|North": the default password and
                            ' level, plus the K-9 and district typed in AddUser.
                            Assert.Equal("9999|2|Rex|North", TestSupport.Query(db, "SELECT Acct_Pass || '|' || Acct_Level || '|' || Handler_DefaultK9 || '|' || Handler_District FROM handlerinfo WHERE Acct_Username = 'jdoe'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub SaveChecksTheRequiredFields()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            f.btnAddHandler.PerformClick()
                            ' Saving a blank new row puts an ErrorProvider message on each of the
                            ' four required boxes checked in the loop.
                            f.HandlerinfoBindingNavigatorSaveItem.PerformClick()
                            For Each box As Control In New Control() {f.Handler_InfoTextBox, f.Acct_UsernameTextBox, f.Handler_DefaultK9TextBox, f.Handler_DistrictTextBox}
                                Assert.NotEqual("", f.ErrorProvider1.GetError(box))
                            Next
                            ' Nothing is written, and Close keeps the form open with the marked fields.
                            f.btnExit.PerformClick()
                            Assert.False(f.IsDisposed)
                            ' Still only the two seeded profiles, so the failed save and the
                            ' refused Close wrote nothing.
                            Assert.Equal(2L, TestSupport.Query(db, "SELECT COUNT(*) FROM handlerinfo"))
                            ' A user name another profile holds is refused when the box is left.
                            f.Handler_InfoTextBox.Text = "Jane Doe"
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.Acct_UsernameTextBox.Focus()
                            ' "PLOW" matches the stored "plow" only when case is ignored, so this
                            ' checks the duplicate test is case-insensitive. The check runs when
                            ' focus leaves the box for the password box, and Pump lets that run
                            ' before the box is read back as cleared.
                            f.Acct_UsernameTextBox.Text = "PLOW"
                            f.Acct_PassTextBox.Focus()
                            TestSupport.Pump()
                            Assert.Equal("", f.Acct_UsernameTextBox.Text)
                            Assert.Contains(TestSupport.Shown, Function(s) s.Contains("already in use by Pat Low"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub DeletesAUserAfterConfirmation()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' Find returns Pat Low's index in the binding source. Setting Position
                            ' to it makes that row the one btnDeleteHandler acts on.
                            f.HandlerinfoBindingSource.Position = f.HandlerinfoBindingSource.Find("Handler_Info", "Pat Low")
                            ' The queued answer goes to the delete confirmation: No leaves both
                            ' rows, then Yes removes Pat Low from the table and the grid.
                            TestSupport.Answer(DialogResult.No)
                            f.btnDeleteHandler.PerformClick()
                            Assert.Equal(2L, TestSupport.Query(db, "SELECT COUNT(*) FROM handlerinfo"))
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDeleteHandler.PerformClick()
                            Assert.Equal(0L, TestSupport.Query(db, "SELECT COUNT(*) FROM handlerinfo WHERE Handler_Info = 'Pat Low'"))
                            Assert.Equal(1, f.HandlerinfoDataGridView.Rows.Count)
                        End Sub)
    End Sub

    <Fact>
    Public Sub PicksTheK9AndDistrictThroughLookUp()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            f.TabControl1.SelectedTab = f.TabPage1
                            ' Each LookUp handler is registered before the focus that opens that
                            ' pick list. Focusing the K-9 box brings up a list where Rex is chosen
                            ' and accepted, and the district box does the same with North.
                            TestSupport.WhenShown(Of LookUp)(Sub(l)
                                                                 l.ListBox1.SelectedItem = "Rex"
                                                                 l.btnAccept.PerformClick()
                                                             End Sub)
                            f.Handler_DefaultK9TextBox.Focus()
                            TestSupport.WhenShown(Of LookUp)(Sub(l)
                                                                 l.ListBox1.SelectedItem = "North"
                                                                 l.btnAccept.PerformClick()
                                                             End Sub)
                            f.Handler_DistrictTextBox.Focus()
                            Assert.Equal("Rex", f.Handler_DefaultK9TextBox.Text)
                            Assert.Equal("North", f.Handler_DistrictTextBox.Text)
                            f.HandlerinfoBindingNavigatorSaveItem.PerformClick()
                            ' The picks are saved to the Administrator's row, because the form
                            ' opened on the logged-in user's own profile.
                            Assert.Equal("Rex|North", TestSupport.Query(db, "SELECT Handler_DefaultK9 || '|' || Handler_District FROM handlerinfo WHERE Handler_Info = 'Administrator'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub OpensTheUsersFiles()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' The form is closed and reopened after the PicInfo insert, so this
                            ' checks the count read as the form opens rather than on a row change.
                            f.Close()
                            TestSupport.Query(db, "INSERT INTO PicInfo (Pic_ID, Pic_Process, Pic_Misc) VALUES ('p1', 'Handler', 'Administrator')")
                            f = OpenFromMenu("admin", "9999")
                            Assert.Equal("Files (1)", f.btnPhotos.Text)
                            ' The image viewer is closed as soon as it shows. The click first sets
                            ' Module1.currForm and Module1.myGuid, which match the Pic_Process and
                            ' Pic_Misc of the inserted row.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(v) v.Close())
                            f.btnPhotos.PerformClick()
                            Assert.Equal("Handler", Module1.currForm)
                            Assert.Equal("Administrator", Module1.myGuid)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ShowsTheUsersReport()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            ' The first click shows the report in place of the grid, and the
                            ' second click brings the grid back.
                            f.btnReport.PerformClick()
                            Assert.True(f.ReportViewer1.Visible)
                            Assert.False(f.HandlerinfoDataGridView.Visible)
                            ' The report viewer's first child is a TabControl. Its first page,
                            ' titled with the dataset table's name, holds a grid with both
                            ' profiles.
                            Dim pages As TabControl = CType(f.ReportViewer1.Controls(0), TabControl)
                            Dim users As DataGridView = CType(pages.TabPages(0).Controls(0), DataGridView)
                            Assert.Equal("WELDEFENDataSet_handlerinfo", pages.TabPages(0).Text)
                            Assert.Equal(2, users.Rows.Count)
                            f.btnReport.PerformClick()
                            Assert.True(f.HandlerinfoDataGridView.Visible)
                        End Sub)
    End Sub

    <Fact>
    Public Sub ExitSavesAndGivesK9MainItsMenuBack()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            Dim main As K9Main = WELDEFEN.My.MyProject.Forms.K9Main
                            ' While User setup is open, K9Main's Panel1 is collapsed to 0 width.
                            ' Exit restores it to 200, shows the main menu strip again and clears
                            ' Module1.frmHandler.
                            Assert.Equal(0, main.Panel1.Width)
                            f.TabControl1.SelectedTab = f.TabPage1
                            f.Handler_RankTextBox.Text = "Sgt."
                            ' The K-9 and district are set so the save that Exit performs passes
                            ' the required-field check. Otherwise the form would stay open, as
                            ' SaveChecksTheRequiredFields shows.
                            f.Handler_DefaultK9TextBox.Text = "Rex"
                            f.Handler_DistrictTextBox.Text = "North"
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Assert.True(f.IsDisposed)
                            Assert.Null(Module1.frmHandler)
                            Assert.Equal(200, main.Panel1.Width)
                            Assert.True(main.MnuStripMain.Visible)
                            Assert.Equal("Sgt.", TestSupport.Query(db, "SELECT Handler_Rank FROM handlerinfo WHERE Handler_Info = 'Administrator'"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub AUserAddedHereCanLogIn()
        TestSupport.Run(Sub()
                            Dim f As Handlers = OpenUserSetup()
                            AddUser(f, "Jane Doe", "jdoe")
                            f.btnExit.PerformClick()
                            ' Logging off and then logging in as jdoe with the default password
                            ' shows the added profile is usable for login.
                            WELDEFEN.My.MyProject.Forms.K9Main.LogOffToolStripMenuItem.PerformClick()
                            TestSupport.Pump()
                            Dim main As K9Main = TestSupport.Login("jdoe", "9999")
                            Assert.True(main.Visible)
                            ' After login, AgyInfo slots 3, 4 and 5 hold the profile's name, level
                            ' and default K-9, as the form stored them.
                            Assert.Equal("Jane Doe", Module1.AgyInfo(3))
                            Assert.Equal("2", Module1.AgyInfo(4))
                            Assert.Equal("Rex", Module1.AgyInfo(5))
                        End Sub)
    End Sub

    <Fact>
    Public Sub AccessLevelsLimitWhatAUserMayDo()
        TestSupport.Run(Sub()
                            ' Level 1 sees only the own profile and may not add, delete or set levels.
                            Dim f As Handlers = OpenUserSetup("plow", "1111")
                            ' The binding source holds only the user's own row, against two rows
                            ' in the table.
                            Assert.Equal(1, f.HandlerinfoBindingSource.Count)
                            Assert.Equal("Pat Low", f.Handler_InfoTextBox.Text)
                            f.btnAddHandler.PerformClick()
                            f.btnDeleteHandler.PerformClick()
                            Assert.Equal(1, f.HandlerinfoBindingSource.Count)
                            Assert.Equal(2L, TestSupport.Query(db, "SELECT COUNT(*) FROM handlerinfo"))
                            ' Two "Level 2 user permissions" messages, one refusing the add and
                            ' one refusing the delete, with nothing added or removed.
                            Assert.Equal(2, TestSupport.Shown.FindAll(Function(s) s.StartsWith("Level 2 user permissions")).Count)
                            f.TabControl1.SelectedTab = f.TabPage3
                            ' Entering the level box as a level 1 user brings up the level 3
                            ' permissions message.
                            f.Acct_LevelComboBox.Focus()
                            TestSupport.Pump()
                            Assert.Contains(TestSupport.Shown, Function(s) s.StartsWith("Level 3 user permissions"))
                            ' The supervisor (level 3) sets levels without a message.
                            f.btnExit.PerformClick()
                            WELDEFEN.My.MyProject.Forms.K9Main.LogOffToolStripMenuItem.PerformClick()
                            TestSupport.Pump()
                            ' Messages from the level 1 session are cleared, so the next assert
                            ' sees only what the admin session shows.
                            TestSupport.Shown.Clear()
                            f = OpenFromMenu("admin", "9999")
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.Acct_LevelComboBox.Focus()
                            TestSupport.Pump()
                            Assert.DoesNotContain(TestSupport.Shown, Function(s) s.Contains("permissions"))
                            ' For the admin, entering the level box shows no permissions message,
                            ' and Label8 is visible.
                            Assert.True(f.Label8.Visible)
                        End Sub)
    End Sub

End Class
