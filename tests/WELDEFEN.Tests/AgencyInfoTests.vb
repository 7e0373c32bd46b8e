Imports System.IO

''' <summary>
''' Tools > Agency Information (and the login's "Select Database" link): agency details, database
''' paths, compaction, backup, restore, export paths, Oracle settings, trainee databases, registration.
''' </summary>
Public Class AgencyInfoTests

    ''' <summary>
    ''' Every test reads this shared default settings object after calling Reload, so it sees what
    ''' the form wrote out rather than an earlier in-memory copy. RunAndReset puts it back to
    ''' defaults, so one test's paths do not carry into the next.
    ''' </summary>
    Private Shared ReadOnly Settings As WELDEFEN.My.MySettings = WELDEFEN.My.MySettings.Default

    ''' <summary>Opens Tools > Agency Information on the named tab.</summary>
    Private Shared Function OpenAgencyInfo(ByVal main As K9Main, ByVal tabName As String) As AgencyInfo
        ' The screen is opened through its menu item, the way a user opens it. Pump then gives the
        ' new form a chance to appear before the test looks for it.
        main.AgencyInformationToolStripMenuItem.PerformClick()
        Pump()
        ' Last picks the newest instance. When a test opens the screen a second time, this is the
        ' one the click just made.
        Dim form As AgencyInfo = OpenForms().OfType(Of AgencyInfo)().Last()
        ' The tab is found by its page name, such as "TabPage3", not by its caption.
        form.TabControl1.SelectedTab = form.TabControl1.TabPages(tabName)
        ' The extra pumping lets the newly selected tab run its own handlers before the test
        ' touches the controls on it.
        Pump(5)
        Return form
    End Function

    ''' <summary>The next file dialog opens path: typed into its file name box, then Open.</summary>
    Private Shared Sub PickFile(ByVal path As String)
        ' Only the next form shown gets this handler, so PickFile must be called before the click
        ' that opens the dialog. The dialog is modal and would otherwise block the test.
        WhenShown(Of Form)(Sub(f)
                               ' Two conditions pick the file name box: the exact ComboBox type,
                               ' and text without "(*.", which passes over the file-type filter
                               ' box.
                               f.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("(*.")).Text = path
                               f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                           End Sub)
    End Sub

    ''' <summary>The next folder dialog of form picks folder, with OK.</summary>
    Private Shared Sub PickFolder(ByVal form As AgencyInfo, ByVal folder As String)
        ' The folder is created first and preset as SelectedPath, so pressing OK returns a folder
        ' that already exists.
        Directory.CreateDirectory(folder)
        form.FolderBrowserDialog1.SelectedPath = folder
        WhenShown(Of Form)(Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick())
    End Sub

    ''' <summary>A second copy of the fresh databases, for a path to point at.</summary>
    Private Shared Function OtherData(ByVal dir As String) As String
        ' The copies come from the databases FreshData laid down in dir. File.Copy does not
        ' overwrite, so calling this twice for the same dir throws.
        Dim other As String = Path.Combine(dir, "other")
        Directory.CreateDirectory(other)
        For Each db As String In {"WELDEFEN.mdb", "NameBase.mdb", "DailyLog.mdb", "K9Expense.mdb"}
            File.Copy(Path.Combine(dir, db), Path.Combine(other, db))
        Next
        Return other
    End Function

    ''' <summary>
    ''' Runs body with the program's shipped files beside the running host (Application.StartupPath,
    ''' where the program copies them from; under the test runner that is the runner's folder), then
    ''' removes the ones it put there.
    ''' </summary>
    Private Shared Sub WithShippedFiles(ByVal body As Action)
        ' Only files that were missing are recorded here. Files already beside the host stay where
        ' they are afterwards.
        Dim added As New List(Of String)
        Try
            For Each name As String In {"WELDEFEN.mdb", "BlankWELDEFEN.mdb", "NameBase.mdb", "DailyLog.mdb", "K9Expense.mdb", "zipbase.mdb", "Updater.mde", "UPDATER INTRUCTIONS.doc"}
                Dim target As String = Path.Combine(Application.StartupPath, name)
                If Not File.Exists(target) Then
                    ' BuildFolder is the source of the shipped files copied beside the host.
                    File.Copy(Path.Combine(BuildFolder, name), target)
                    added.Add(target)
                End If
            Next
            body()
        Finally
            ' This runs in Finally, so the added files are removed even when body throws.
            added.ForEach(AddressOf File.Delete)
        End Try
    End Sub

    ''' <summary>Runs a test body and puts the saved settings back to their defaults afterwards.</summary>
    Private Shared Sub RunAndReset(ByVal body As Action)
        ' The reset is inside the body handed to Run, so it happens after the test body whether
        ' that body passes or fails.
        Run(Sub()
                Try
                    body()
                Finally
                    Settings.Reset()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub AgencyDetailsAreLoadedAndSaved()
        RunAndReset(Sub()
                        ' FreshData returns the folder holding the fresh databases. Every later
                        ' path in the test is built from it.
                        Dim dir = FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage1")
                        ' The fresh database carries "UNREGISTERED" as the agency name, which
                        ' shows the form loaded the record.
                        Assert.Equal("UNREGISTERED", form.AGY_AgencyNameTextBox.Text)
                        form.AGY_PhoneTextBox.Text = "402-555-0100"
                        ' Typed into the boxes beside the labels.
                        Dim beside = Function(label As String) form.GroupBox1.Controls.OfType(Of TextBox)().OrderBy(Function(t) Math.Abs(t.Top - form.GroupBox1.Controls.OfType(Of Label)().First(Function(l) l.Text = label).Top)).First()
                        ' beside takes the text box whose Top is nearest the label's Top. With a
                        ' label at 40 and boxes at 38 and 66, the distances are 2 and 26, so the
                        ' box at 38 gets the text.
                        beside("Administrator").Text = "Sgt. Hale"
                        beside("Agency E-mail").Text = "k9@example.org"
                        ' Leaving the screen is what saves the record. The query below checks the
                        ' saved result.
                        form.btnExitAgyInfo.PerformClick()
                        Pump()
                        ' Joining the three columns with '|' checks all of them in one query.
                        Assert.Equal("402-555-0100|Sgt. Hale|k9@example.org", Query(dir & "/WELDEFEN.mdb", "SELECT AGY_Phone || '|' || AGY_Administrator || '|' || AGY_Email FROM AgencyInfo"))
                        ' Reopening the screen shows the saved value is read back into the form.
                        form = OpenAgencyInfo(main, "TabPage1")
                        Assert.Equal("Sgt. Hale", form.AGY_AdministratorTextBox.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub MainDatabasePathIsSetByDialogAndReset()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim other = OtherData(dir)
                        ' The copy is marked with its own phone value, so the screen can later
                        ' prove it reads this file and not the default one.
                        Query(other & "/WELDEFEN.mdb", "UPDATE AgencyInfo SET AGY_Phone = 'other'")
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage3")
                        ' The "set all database paths" box starts checked. That is why choosing
                        ' the main database also moves the other paths.
                        Assert.True(form.CheckBox5.Checked)
                        ' The dialog handler is registered before the button opens the modal
                        ' dialog.
                        PickFile(other & "/WELDEFEN.mdb")
                        form.btnSetk9path.PerformClick()
                        Pump()
                        form.btnExitAgyInfo.PerformClick()
                        Settings.Reload()
                        ' The other paths are built with a backslash from the chosen file's
                        ' folder. For example, other "/x/other" gives "/x/other\DailyLog.mdb",
                        ' while the chosen file keeps its '/'.
                        Assert.Equal(other & "\DailyLog.mdb", Settings.LogPath)
                        Assert.Equal(other & "\K9Expense.mdb", Settings.K9ExpensePath)
                        Assert.Equal(other & "\Pictures", Settings.PicturePath)
                        'the next screen opened reads the chosen database
                        form = OpenAgencyInfo(main, "TabPage3")
                        ' The "other" phone set earlier proves the reopened screen reads the
                        ' chosen database.
                        Assert.Equal("other", form.AGY_PhoneTextBox.Text)
                        form.btnResetPath.PerformClick()
                        Settings.Reload()
                        ' The reset points both paths back at the folder FreshData made, joined
                        ' with a backslash.
                        Assert.Equal(dir & "\WELDEFEN.mdb", Settings.DBPath)
                        Assert.Equal(dir & "\NameBase.mdb", Settings.NbDbPath)
                        Assert.Contains("Database paths have been set to the default database location.", Shown)
                        'the "set all database paths" box is saved as it changes
                        form.CheckBox5.Checked = False
                        Settings.Reload()
                        ' Clearing the box is saved at once, with no exit click.
                        Assert.False(Settings.SetAllDBPaths)
                    End Sub)
    End Sub

    <Fact>
    Public Sub NameBaseLogAndExpensePathsAreSetByDialogAndReset()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim other = OtherData(dir)
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage4")
                        'the label unlocks the path field beside it
                        Assert.True(form.txtNbPath.ReadOnly)
                        ' Label has no PerformClick, so its click is raised through Control's
                        ' protected OnClick by reflection.
                        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.Label37, {EventArgs.Empty})
                        Assert.False(form.txtNbPath.ReadOnly)
                        PickFile(other & "/NameBase.mdb")
                        form.btnSetNbPath.PerformClick()
                        ' Each path lives on its own tab. The tab is selected and pumped before
                        ' its Browse button is pressed.
                        form.TabControl1.SelectedTab = form.TabPage5
                        Pump(5)
                        PickFile(other & "/DailyLog.mdb")
                        form.btnSetLogPath.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage9
                        Pump(5)
                        PickFile(other & "/K9Expense.mdb")
                        form.btnExpenseBrowse.PerformClick()
                        Settings.Reload()
                        ' NBConnStr and K9ExpenseConnString are whole connection strings, so
                        ' Contains is used. LogPath holds the bare path.
                        Assert.Contains(other & "/NameBase.mdb", Settings.NBConnStr)
                        Assert.Equal(other & "/DailyLog.mdb", Settings.LogPath)
                        Assert.Contains(other & "/K9Expense.mdb", Settings.K9ExpenseConnString)
                        form.btnDefaultExpensePath.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage5
                        Pump(5)
                        form.btnResetLogPath.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage4
                        Pump(5)
                        form.btnSetNbPathDefault.PerformClick()
                        Settings.Reload()
                        ' The default paths come back joined with a backslash, while the browsed
                        ' ones kept the '/' form they were picked with.
                        Assert.Contains(dir & "\NameBase.mdb", Settings.NBConnStr)
                        Assert.Equal(dir & "\DailyLog.mdb", Settings.LogPath)
                        Assert.Equal(dir & "\K9Expense.mdb", Settings.K9ExpensePath)
                    End Sub)
    End Sub

    <Fact>
    Public Sub DataRootAndPictureFolderAreSetByDialogAndReset()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage6")
                        PickFolder(form, dir & "/root2")
                        form.btnRootDir.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage8
                        Pump(5)
                        PickFolder(form, dir & "/pics2")
                        form.btnPicBrowse.PerformClick()
                        Settings.Reload()
                        ' Folder paths are stored exactly as picked, '/' included.
                        Assert.Equal(dir & "/root2", Settings.defaultDataRoot)
                        Assert.Equal(dir & "/pics2", Settings.PicturePath)
                        'the picture path's reset follows the new data root
                        form.Button1.PerformClick()
                        Settings.Reload()
                        ' The reset joins "Pictures" to the current data root with a backslash:
                        ' dir & "/root2" becomes dir & "/root2\Pictures".
                        Assert.Equal(dir & "/root2\Pictures", Settings.PicturePath)
                        form.TabControl1.SelectedTab = form.TabPage6
                        Pump(5)
                        form.btnResetDefault.PerformClick()
                        Settings.Reload()
                        ' Resetting the root sends it back to its default folder under the user
                        ' profile, not to the test folder.
                        Assert.Equal(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "SYVITIX Data"), Settings.defaultDataRoot)
                    End Sub)
    End Sub

    <Fact>
    Public Sub EachDatabaseIsCompacted()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim files = {"WELDEFEN.mdb", "NameBase.mdb", "DailyLog.mdb", "K9Expense.mdb"}
                        Dim sizes As New List(Of Long)
                        For Each db As String In files
                            ' A 400000-byte blob is inserted and then dropped. The freed pages
                            ' keep the file large until it is compacted.
                            Query(dir & "/" & db, "CREATE TABLE pad (x BLOB)")
                            Query(dir & "/" & db, "INSERT INTO pad VALUES (randomblob(400000))")
                            Query(dir & "/" & db, "DROP TABLE pad")
                            sizes.Add(New FileInfo(dir & "/" & db).Length)
                        Next
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage3")
                        form.btnCompactK9.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage4
                        Pump(5)
                        form.btnCompactNameBase.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage5
                        Pump(5)
                        ' Button3 on the log tab compacts the log database, as the message checked
                        ' below shows.
                        form.Button3.PerformClick()
                        form.TabControl1.SelectedTab = form.TabPage9
                        Pump(5)
                        form.btnCompactExpense.PerformClick()
                        For i As Integer = 0 To files.Length - 1
                            Assert.Contains(files(i) & " has been compacted successfully!", Shown)
                            ' The file must shrink by more than 300000 bytes. That margin stays
                            ' below the 400000 bytes freed, so it allows for page overhead.
                            Assert.True(New FileInfo(dir & "/" & files(i)).Length < sizes(i) - 300000, files(i))
                            ' No "Compacted_" working copy may be left beside the database.
                            Assert.False(File.Exists(dir & "/Compacted_" & files(i)))
                        Next
                        ' The agency record survives compaction unchanged.
                        Assert.Equal("UNREGISTERED", Query(dir & "/WELDEFEN.mdb", "SELECT AGY_AgencyName FROM AgencyInfo"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub BackupFolderIsSetAndReset()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage7")
                        PickFolder(form, dir & "/bak")
                        form.btnFolderSelect.PerformClick()
                        Settings.Reload()
                        Assert.Equal(dir & "/bak", Settings.BackupPath)
                        'the reset copies the four databases into the default backup folder
                        Dim defaultBackup As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Program Files/CYDERIA06 Backup")
                        ' The test records whether the default backup folder already existed.
                        ' Finally then deletes it only if the test created it.
                        Dim existed As Boolean = Directory.Exists(defaultBackup)
                        Try
                            form.btnResetBackup.PerformClick()
                            Settings.Reload()
                            Assert.Equal(defaultBackup, Settings.BackupPath)
                            For Each db As String In {"WELDEFEN.mdb", "NameBase.mdb", "DailyLog.mdb", "K9Expense.mdb"}
                                Assert.True(File.Exists(Path.Combine(defaultBackup, db)), db)
                            Next
                        Finally
                            If Not existed AndAlso Directory.Exists(defaultBackup) Then Directory.Delete(defaultBackup, True)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub BlankDatabasesAreRestored()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        ' This marker table is only in the current name database. Its absence
                        ' after the restore shows the file was overwritten.
                        Query(dir & "/NameBase.mdb", "CREATE TABLE marker (x)")
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage6")
                        ' The confirmation before overwriting is answered Yes.
                        Answer(DialogResult.Yes)
                        ' The restore copies from the host's startup folder, so the shipped files
                        ' must be there while it runs.
                        WithShippedFiles(AddressOf form.btnRestoreDBs.PerformClick)
                        Assert.Contains("All databases used by CYDERIA 2006 have now been copied to " & dir & ". Any existing databases in this directory have been overwritten.", Shown)
                        Assert.Equal(0L, Query(dir & "/NameBase.mdb", "SELECT count(*) FROM sqlite_master WHERE name = 'marker'"))
                        ' The restore also lays down the Updater copy and the zip database, not
                        ' just the four working databases.
                        Assert.True(File.Exists(dir & "/Updater/WELDEFEN.mdb"))
                        Assert.True(File.Exists(dir & "/zipbase.mdb"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub HomeExportPathsAreSet()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim home = OtherData(dir)
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage11")
                        ' With this box checked, choosing one Home database moves the others into
                        ' the same folder.
                        Assert.True(form.CheckBox2.Checked)
                        PickFile(home & "/WELDEFEN.mdb")
                        form.btnSetExtK9Path.PerformClick()
                        'the other Home databases follow into the same folder, and the export screens use them
                        Assert.Equal(home & "/WELDEFEN.mdb", AgyInfo(11))
                        Assert.Equal(home & "\K9Expense.mdb", AgyInfo(13))
                        Assert.Equal(home & "\DailyLog.mdb", AgyInfo(14))
                        'with the box cleared, a single Browse changes only its own path
                        form.CheckBox2.Checked = False
                        PickFile(dir & "/DailyLog.mdb")
                        form.btnSetExtLogPath.PerformClick()
                        form.btnExitAgyInfo.PerformClick()
                        Settings.Reload()
                        ' Clearing this box is saved as the same SetAllDBPaths setting.
                        Assert.False(Settings.SetAllDBPaths)
                        Assert.Equal(dir & "/DailyLog.mdb", Settings.LogExternalDB)
                        ' The name database path keeps the value it got when it followed the first
                        ' pick.
                        Assert.Equal(home & "\NameBase.mdb", Settings.NBExternalDB)
                        form = OpenAgencyInfo(main, "TabPage11")
                        Assert.Equal(home & "/WELDEFEN.mdb", form.txtExtK9DB.Text)
                        'a path typed into its box is the one Daily Log's Export New uses
                        form.txtExtLogDB.Focus()
                        form.txtExtLogDB.Text = home & "/DailyLog.mdb"
                        form.btnExitAgyInfo.Focus()
                        form.btnExitAgyInfo.PerformClick()
                        ' Answers are queued before the clicks whose dialogs they close, in the
                        ' order those dialogs appear.
                        Answer(DialogResult.No)
                        main.btnDailyLog.PerformClick()
                        Answer(DialogResult.Cancel, DialogResult.OK, DialogResult.Cancel)
                        WaitFor(Of DailyLog)().ExportNewRecordsToolStripMenuItem.PerformClick()
                        ' The fresh log has no new records, so the export reports (0), naming the
                        ' typed path.
                        Assert.Contains(Shown, Function(s) s.StartsWith("You have chosen to export (0) records to " & home & "/DailyLog.mdb."))
                    End Sub)
    End Sub

    <Fact>
    Public Sub OracleSettingsAreSaved()
        RunAndReset(Sub()
                        FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage12")
                        ' This box is saved as ShowOracleFunc.
                        form.CheckBox3.Checked = True
                        form.TextBox5.Text = "k9unit"
                        form.TextBox7.Text = "secret"
                        ' The data source is stored as typed, as a plain file path.
                        form.TextBox8.Text = "/tmp/oracle-standin.db"
                        form.btnSaveOracleSettings.PerformClick()
                        Settings.Reload()
                        Assert.Contains("The Oracle connection settings have been saved.", Shown)
                        Assert.True(Settings.ShowOracleFunc)
                        Assert.Equal("k9unit", Settings.OrUserId)
                        Assert.Equal("/tmp/oracle-standin.db", Settings.OrDsource)
                        form.btnExitAgyInfo.PerformClick()
                        form = OpenAgencyInfo(main, "TabPage12")
                        ' The password is not checked in the settings, but the reopened tab shows
                        ' it back.
                        Assert.Equal("secret", form.TextBox7.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub TraineeDatabaseIsCreated()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        ' The weather row is checked below in the trainee database, which shows
                        ' the lookup tables are copied from the current database.
                        Query(dir & "/WELDEFEN.mdb", "INSERT INTO weather (weatherID, weathercond) VALUES ('W1', 'Sleet')")
                        ' Six random hex characters keep each run's name and folder apart, for
                        ' example "Arco" plus "3f9a1c".
                        Dim name As String = "Arco" & Guid.NewGuid().ToString("N").Substring(0, 6)
                        ' The folder sits under a folder named for the current year.
                        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Program files/K-9 Trainers Files", Format(Date.Now, "yyyy"), name)
                        Try
                            Dim main = Login("admin", "9999")
                            Dim form = OpenAgencyInfo(main, "TabPage10")
                            ' The name prompt's first text box takes the name, then OK closes the
                            ' prompt.
                            WhenShown(Of Form)(Sub(f)
                                                   f.Controls.OfType(Of TextBox)().First().Text = name
                                                   f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                               End Sub)
                            ' Two later dialogs are answered OK and then Yes, in that order.
                            Answer(DialogResult.OK, DialogResult.Yes)
                            WithShippedFiles(AddressOf form.btnNewKpDb.PerformClick)
                            Pump()
                            Dim db As String = folder & "/" & name & ".mdb"
                            Assert.True(File.Exists(db), String.Join(" | ", Shown))
                            ' The setting may hold backslashes, so it is compared in '/' form.
                            Assert.Equal(db, Settings.DBPath.Replace("\", "/"))
                            Assert.Equal(name, Query(db, "SELECT K9_Name FROM k9info"))
                            'the logged-in user's account is the only one
                            Assert.Equal("admin|2|" & name, Query(db, "SELECT group_concat(Acct_Username || '|' || Acct_Level || '|' || Handler_DefaultK9) FROM handlerinfo"))
                            Assert.Equal("Sleet", Query(db, "SELECT weathercond FROM weather"))
                            ' The job ends by opening the K-9 screen once and closing the agency
                            ' screen.
                            Assert.Single(OpenForms().OfType(Of K9info)())
                            Assert.Empty(OpenForms().OfType(Of AgencyInfo)())
                        Finally
                            ' The trainee folder is removed even if an assertion failed.
                            If Directory.Exists(folder) Then Directory.Delete(folder, True)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub ResetPathRestoresTheDatabaseTheScreenAlreadyShows()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage3")
                        'the trainee job switches the database in code while this screen still shows the default
                        Settings.DBPath = dir & "/ARGO01/ARGO01.mdb"
                        ' Reset restores the default path whatever the setting held.
                        form.btnResetPath.PerformClick()
                        Assert.Equal(dir & "\WELDEFEN.mdb", Settings.DBPath)
                        ' Compaction then succeeds on the restored database.
                        form.btnCompactK9.PerformClick()
                        Assert.Contains("WELDEFEN.mdb has been compacted successfully!", Shown)
                    End Sub)
    End Sub

    <Fact>
    Public Sub RestrictAccessChoicesHoldForLevel1Users()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        ' The level 1 account is the one the access choices apply to.
                        Query(dir & "/WELDEFEN.mdb", "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Pat Low', 'plow', '1111', '1')")
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage8")
                        'beside the labels Agency Settings: No, Training Aids Manager: Yes, K-9 Information: No
                        form.AGY_Pref1ComboBox.SelectedItem = "No"
                        form.AGY_Pref2ComboBox.SelectedItem = "Yes"
                        form.AGY_Pref3ComboBox.SelectedItem = "No"
                        form.btnExitAgyInfo.PerformClick()
                        ' Logging off and back in as the level 1 user makes the saved choices take
                        ' effect.
                        main.LogOffToolStripMenuItem.PerformClick()
                        main = Login("plow", "1111")
                        main.mnuAidMan.PerformClick()
                        main.K9SetupToolStripMenuItem.PerformClick()
                        main.AgencyInformationToolStripMenuItem.PerformClick()
                        Pump()
                        ' Exactly one "Access to" message appears, for the Training Manager. The
                        ' K-9 and agency screens each open once.
                        Assert.Equal(1, Shown.Where(Function(s) s.StartsWith("Access to")).Count())
                        Assert.Contains("Access to the Training Manager has been blocked for all non-supervisory users!", Shown)
                        Assert.Single(OpenForms().OfType(Of K9info)())
                        Assert.Single(OpenForms().OfType(Of AgencyInfo)())
                    End Sub)
    End Sub

    <Fact>
    Public Sub RefusedCodeLeavesTheCopyUnregistered()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim main = Login("admin", "9999")
                        Dim form = OpenAgencyInfo(main, "TabPage2")
                        form.AgyNameBox.Text = "Omaha PD"
                        ' These digits do not form an accepted code, so the submit is refused.
                        form.AGY_REG1TextBox.Text = "K060901"
                        form.AGY_REG2TextBox.Text = "1"
                        form.AGY_REG3TextBox.Text = "2"
                        form.AGY_REG4TextBox.Text = "3"
                        form.AGY_REG5TextBox.Text = "4"
                        form.AGY_FinalREGTextBox.Text = "5"
                        form.btnSubmitCode.PerformClick()
                        Assert.Contains(Shown, Function(s) s.StartsWith("The registration information provided is not valid."))
                        Assert.Equal("NO", AgyInfo(7))
                        ' The refusal sets the registered flag to "NO" on the screen as well as in
                        ' the loaded record.
                        Assert.Equal("NO", form.AGY_RegisteredTextBox.Text)
                        Assert.Equal("** DATABASE UNREGISTERED **", form.Label10.Text)
                        ' Clearing the code empties the code boxes.
                        form.btnClearReg.PerformClick()
                        Assert.Equal("", form.AGY_REG1TextBox.Text)
                        form.btnExitAgyInfo.PerformClick()
                        Pump()
                        ' After exit the database still holds "NO", and the typed agency name was
                        ' not saved.
                        Assert.Equal("NO", Query(dir & "/WELDEFEN.mdb", "SELECT AGY_Registered FROM AgencyInfo"))
                        Assert.Equal("UNREGISTERED", Query(dir & "/WELDEFEN.mdb", "SELECT AGY_AgencyName FROM AgencyInfo"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub LoginSelectDatabaseLinkChangesTheDatabase()
        RunAndReset(Sub()
                        Dim dir = FreshData()
                        Dim other = OtherData(dir)
                        ' The "trainer" account exists only in the other database. It appearing in
                        ' the login list proves the switch.
                        Query(other & "/WELDEFEN.mdb", "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Trainer', 'trainer', '1234', '3')")
                        ' The login screen is shown directly, without signing in, as at start-up.
                        Dim splash = WELDEFEN.My.MyProject.Forms.SplashScreen1
                        splash.Show()
                        Pump()
                        ' The handler waits for the agency screen the link opens. That screen
                        ' starts on the main database tab.
                        WhenShown(Of AgencyInfo)(Sub(f)
                                                     Assert.Same(f.TabPage3, f.TabControl1.SelectedTab)
                                                     ' The file dialog handler is registered inside this
                                                     ' one, so it applies to the dialog the button opens.
                                                     PickFile(other & "/WELDEFEN.mdb")
                                                     'after this answer returns, so that the file dialog gets its own
                                                     f.BeginInvoke(Sub()
                                                                      f.btnSetk9path.PerformClick()
                                                                      f.btnExitAgyInfo.PerformClick()
                                                                  End Sub)
                                                 End Sub)
                        ' The link has no public click method, so its protected OnLinkClicked is
                        ' invoked by reflection with the link's first Link.
                        splash.lnkSelectDB.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(splash.lnkSelectDB, {New LinkLabelLinkClickedEventArgs(splash.lnkSelectDB.Links(0))})
                        Assert.DoesNotContain("AgencyInfo", Shown)
                        ' The login screen's path label shows the chosen database.
                        Assert.Equal(other & "/WELDEFEN.mdb", splash.lblDBPath.Text)
                        Assert.Contains("trainer", splash.Acct_UsernameComboBox.Items.Cast(Of String)())
                    End Sub)
    End Sub

End Class
