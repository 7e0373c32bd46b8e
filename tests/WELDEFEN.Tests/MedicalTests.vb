Imports System.IO
Imports WELDEFEN

''' <summary>
''' The K-9 medical (vet treatment) records: K9Main's Medical button.
''' </summary>
Public Class MedicalTests

    ''' <summary>
    ''' Shared, so it outlives a single test; Start gives it a fresh folder at the start of each
    ''' test, and Db and the home database path are built from it.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' The logged-in main window from Start; the handler test replaces it after logging in as
    ''' another user, and OpenMedical clicks its Medical button.
    ''' </summary>
    Private Shared main As K9Main

    ''' <summary>
    ''' The K-9 database in the current data folder, used by every direct query here; it only points
    ''' at real data once Start has set dataDir.
    ''' </summary>
    Private Shared ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with two K-9s (Rex is admin's), a Home database, and admin logged in.</summary>
    Private Shared Sub Start()
        dataDir = TestSupport.FreshData()
        ' A blank database is copied into a Home subfolder and named in the K9ExternalDB setting,
        ' which gives the home-database export its own target inside the test folder;
        ' ExportsToTheHomeDatabaseAndOracle counts the rows that reach it.
        Directory.CreateDirectory(Path.Combine(dataDir, "Home"))
        File.Copy(Path.Combine(BuildFolder, "BlankWELDEFEN.mdb"), Path.Combine(dataDir, "Home", "WELDEFEN.mdb"))
        WELDEFEN.My.MySettings.Default.K9ExternalDB = Path.Combine(dataDir, "Home", "WELDEFEN.mdb")
        TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Ace')")
        ' Rex becomes admin's default K-9; the form fills it into new records and opens its list
        ' with it, as the first test and the filter test assert.
        TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
        main = TestSupport.Login("admin", "9999")
        ' What the login showed is not this screen's.
        TestSupport.Shown.Clear()
    End Sub

    Private Shared Function OpenMedical(Optional ByVal addNew As Boolean = False) As Medical
        ' With addNew, a Yes is queued for the question the form asks as it opens; the first test
        ' shows this leaves a new record begun with the handler and default K-9 filled in.
        If addNew Then TestSupport.Answer(DialogResult.Yes)
        main.btnMedical.PerformClick()
        ' Pump lets the clicked window appear before WaitFor looks for the open Medical form.
        TestSupport.Pump()
        Return WaitFor(Of Medical)()
    End Function

    ''' <summary>Adds a treatment with the Add button (dated as given) and saves it; returns its ID.</summary>
    Private Shared Function Enter(ByVal f As Medical, ByVal type As String, ByVal notes As String, Optional ByVal day As Date = Nothing) As String
        f.btnAddMedical.PerformClick()
        ' An unset Date parameter holds the zero date, so the form's own date is only overridden
        ' when the caller passes one; the filter test passes a date a month back to put a record
        ' in the previous month.
        If day <> Nothing Then f.VetRecord_DateTextBox.Text = day.ToShortDateString()
        f.VetRecord_TypeComboBox.Text = type
        f.VetRecord_VetComboBox.Text = "Dr. Hill"
        ' The notes box lies on TabPage4; that page is brought up before the box is written, as
        ' the tests here do for every box on another page.
        f.TabControl1.SelectedTab = f.TabPage4
        f.VetRecord_NotesTextBox.Text = notes
        ' The ID the form gave the new record, read before Save so the caller can find the row in
        ' the database afterwards.
        Dim id As String = f.VetRecord_IDTextBox.Text
        f.VettreatmentBindingNavigatorSaveItem.PerformClick()
        TestSupport.Pump()
        Return id
    End Function

    ''' <summary>The treatments the list shows, as their notes.</summary>
    Private Shared Function Listed(ByVal f As Medical) As String
        ' Reads the dataset table rather than the grid, so it reflects what the form last loaded,
        ' filters included. Deleted rows stay in the table until accepted and their fields cannot
        ' be read, hence the RowState test. Notes are sorted before joining with "|", so two
        ' records give "Checkup|Yearly shots" whatever their order.
        Return String.Join("|", f.WELDEFENDataSet.vettreatment.Cast(Of WELDEFENDataSet.vettreatmentRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).Select(Function(r) CStr(r.VetRecord_Notes)).OrderBy(Function(s) s).ToArray())
    End Function

    <Fact>
    Public Sub TreatmentIsAddedSavedAndShownAgain()
        TestSupport.Run(Sub()
                            Start()
                            ' Opened with a Yes, the form has a record under way with admin's
                            ' display name and default K-9.
                            Dim f As Medical = OpenMedical(True)
                            Assert.Equal("Rex", f.VetRecord_K9TextBox.Text)
                            Assert.Equal("Administrator", f.VetRecord_HandlerTextBox.Text)
                            f.VetRecord_TypeComboBox.Text = "Vaccination"
                            ' The medicines box is on TabPage2, so that page is selected first.
                            f.TabControl1.SelectedTab = f.TabPage2
                            f.VetRecord_MedsTextBox.Text = "Rabies"
                            f.TabControl1.SelectedTab = f.TabPage4
                            f.VetRecord_NotesTextBox.Text = "Yearly shots"
                            Dim id As String = f.VetRecord_IDTextBox.Text
                            ' No Save is pressed: Exit alone must write the record, and the count
                            ' checks it field by field, including a date the form filled in
                            ' itself.
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM vettreatment WHERE VetRecord_ID = ? AND VetRecord_K9 = 'Rex' AND VetRecord_Handler = 'Administrator' AND VetRecord_Type = 'Vaccination' AND VetRecord_Meds = 'Rabies' AND VetRecord_Date IS NOT NULL", id))
                            ' Reopening reloads from the database, so only the saved record is
                            ' listed.
                            f = OpenMedical()
                            Assert.Equal("Yearly shots", Listed(f))
                            Enter(f, "Exam", "Checkup")
                            Assert.Equal("Checkup|Yearly shots", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub TreatmentIsDeleted()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Medical = OpenMedical()
                            Dim id As String = Enter(f, "Exam", "Checkup")
                            Enter(f, "Vaccination", "Yearly shots")
                            ' Find gives the list index of the row with that ID; moving Position
                            ' there makes it the record Delete acts on.
                            f.VettreatmentBindingSource.Position = f.VettreatmentBindingSource.Find("VetRecord_ID", id)
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDelete.PerformClick()
                            ' The delete reaches the database only at Save, which the count
                            ' confirms while the other record stays listed.
                            f.VettreatmentBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM vettreatment WHERE VetRecord_ID = ?", id))
                            Assert.Equal("Yearly shots", Listed(f))
                            ' The last one listed.
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDelete.PerformClick()
                            f.VettreatmentBindingNavigatorSaveItem.PerformClick()
                            ' With the one remaining record deleted and saved, the table is empty.
                            Assert.Equal(0, Count(Db, "SELECT COUNT(*) FROM vettreatment"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub AnotherHandlersTreatmentIsNotDeletedInTheList()
        TestSupport.Run(Sub()
                            Start()
                            ' A treatment owned by the administrator, written straight to the
                            ' database.
                            TestSupport.Query(Db, "INSERT INTO vettreatment (VetRecord_ID, VetRecord_K9, VetRecord_Handler, VetRecord_Type) VALUES ('v1', 'Rex', 'Administrator', 'Exam')")
                            ' A second account with Rex as default K-9, at a level the form does
                            ' not accept for deleting another handler's record, as the denial
                            ' below shows.
                            TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Pat Low', 'plow', '1111', '1', 'Rex')")
                            ' Logging off and in again as the second user replaces main, so the
                            ' form opens for that user.
                            main.LogOffToolStripMenuItem.PerformClick()
                            TestSupport.Pump()
                            main = TestSupport.Login("plow", "1111")
                            Dim f As Medical = OpenMedical()
                            f.VettreatmentDataGridView.Rows(0).Selected = True
                            ' The grid's own Delete key is used instead of the Delete button, so
                            ' the grid's delete path is the one checked.
                            TestSupport.PressKey(f.VettreatmentDataGridView, Keys.Delete)
                            Assert.Contains("Deletion denied! Only the handler associated with the record or a supervisor can delete a record.", TestSupport.Shown)
                            ' The refused row stays in the binding source as well as in the
                            ' database.
                            Assert.Equal(1, f.VettreatmentBindingSource.Count)
                            Assert.Equal(1, Count(Db, "SELECT COUNT(*) FROM vettreatment"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub FiltersByK9AndMonth()
        TestSupport.Run(Sub()
                            Start()
                            ' AddMonths rolls the year back when needed, so in January the month
                            ' typed later is "12/" with the previous year; Month is joined without
                            ' a leading zero, giving "3/" rather than "03/".
                            Dim lastMonth As Date = Date.Today.AddMonths(-1)
                            Dim f As Medical = OpenMedical()
                            Enter(f, "Exam", "Rex now")
                            Enter(f, "Exam", "Rex before", lastMonth)
                            ' Enter cannot change the K-9, so Ace's record is made by hand to give
                            ' the filters a second K-9.
                            f.btnAddMedical.PerformClick()
                            f.VetRecord_K9TextBox.Text = "Ace"
                            f.VetRecord_TypeComboBox.Text = "Exam"
                            f.TabControl1.SelectedTab = f.TabPage4
                            f.VetRecord_NotesTextBox.Text = "Ace now"
                            f.VettreatmentBindingNavigatorSaveItem.PerformClick()
                            ' The list opens with the user's own K-9.
                            Assert.Equal("Rex before|Rex now", Listed(f))
                            ' All records lists every K-9's treatments.
                            f.subMedAllRecs.PerformClick()
                            Assert.Equal("Ace now|Rex before|Rex now", Listed(f))
                            ' A K-9 and a month.
                            f.subMedK9SelMonth.PerformClick()
                            ' The K-9 and then the month are set, and the list is read right
                            ' after, so each change refills the table at once.
                            f.cboSelList.SelectedItem = "Rex"
                            f.cboSecondList.Text = lastMonth.Month & "/" & lastMonth.Year
                            Assert.Equal("Rex before", Listed(f))
                            f.cboSelList.SelectedItem = "Ace"
                            f.cboSecondList.Text = Date.Today.Month & "/" & Date.Today.Year
                            Assert.Equal("Ace now", Listed(f))
                            ' A K-9, every month.
                            f.subMedK9All.PerformClick()
                            ' No month is set here, and Ace's only record is listed.
                            f.cboSelList.SelectedItem = "Ace"
                            Assert.Equal("Ace now", Listed(f))
                            ' Every K-9, one month.
                            f.subMedAllSelMonth.PerformClick()
                            f.cboSecondList.Text = Date.Today.Month & "/" & Date.Today.Year
                            ' Both current-month records show; Rex's earlier one does not.
                            Assert.Equal("Ace now|Rex now", Listed(f))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ReportShowsTheListedTreatments()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Medical = OpenMedical()
                            Enter(f, "Exam", "Checkup")
                            Enter(f, "Vaccination", "Yearly shots")
                            ' The button toggles the report; while the report is shown its text
                            ' reads "Close Report".
                            f.btnReport.PerformClick()
                            Assert.True(f.ReportViewer1.Visible)
                            Assert.Equal("Close Report", f.btnReport.Text)
                            ' The report's vettreatment data source is a BindingSource over the
                            ' listed records, so its count matches the two entered.
                            Assert.Equal(2, CType(f.ReportViewer1.LocalReport.DataSources.First(Function(d) d.Name = "WELDEFENDataSet_vettreatment").Value, BindingSource).Count)
                            f.btnReport.PerformClick()
                            Assert.False(f.ReportViewer1.Visible)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ExportsToTheHomeDatabaseAndOracle()
        TestSupport.Run(Sub()
                            Start()
                            ' The Home database that Start set up.
                            Dim home As String = WELDEFEN.My.MySettings.Default.K9ExternalDB
                            Dim oracle As String = Path.Combine(dataDir, "OracleStandIn.db")
                            File.Copy(Path.Combine(BuildFolder, "OracleStandIn.db"), oracle)
                            ' The Or settings point at a copy in the test folder, so the export
                            ' writes to a file the test can count; ShowOracleFunc lets the Oracle
                            ' export item appear.
                            WELDEFEN.My.MySettings.Default.OrDsource = oracle
                            WELDEFEN.My.MySettings.Default.OrUserId = "k9"
                            WELDEFEN.My.MySettings.Default.OrPass = "k9pass"
                            WELDEFEN.My.MySettings.Default.ShowOracleFunc = True
                            Dim f As Medical = OpenMedical()
                            Dim id As String = Enter(f, "Exam", "Checkup")
                            Enter(f, "Vaccination", "Yearly shots")
                            ' The export takes every listed record, whichever is selected.
                            f.VettreatmentBindingSource.MoveLast()
                            ' Cancel and then OK are queued in that order for the two prompts the
                            ' export shows.
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            ' The message counts the exported records, here "(2)".
                            Assert.Contains("(2) Records exported to " & home, TestSupport.Shown)
                            Assert.Equal(2, Count(home, "SELECT COUNT(*) FROM vettreatment"))
                            Assert.Equal(1, Count(home, "SELECT COUNT(*) FROM vettreatment WHERE VetRecord_ID = ? AND VetRecord_Notes = 'Checkup'", id))
                            f.btnSynchHome.PerformClick()
                            ' After btnSynchHome the Oracle export item is available.
                            Assert.True(f.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                            f.VettreatmentBindingSource.MoveLast()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Assert.Equal(2, Count(oracle, "SELECT COUNT(*) FROM vettreatment"))
                            Assert.Equal(1, Count(oracle, "SELECT COUNT(*) FROM vettreatment WHERE VetRecord_ID = ? AND VetRecord_K9 = 'Rex' AND VetRecord_Date IS NOT NULL", id))
                            ' A record of version 5.0 (a short ID) takes a new ID as one export sends it; the other export then sends it too.
                            TestSupport.Query(Db, "INSERT INTO vettreatment (VetRecord_ID, VetRecord_K9, VetRecord_Handler, VetRecord_Type) VALUES ('v1', 'Rex', 'Administrator', 'Exam')")
                            ' Listing all records again takes in the row just inserted, since the
                            ' exports send only listed records.
                            f.subMedAllRecs.PerformClick()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            ' Oracle now holds 3: the 2 from before plus the short-ID record,
                            ' once.
                            Assert.Equal(3, Count(oracle, "SELECT COUNT(*) FROM vettreatment"))
                            TestSupport.Query(Db, "INSERT INTO vettreatment (VetRecord_ID, VetRecord_K9, VetRecord_Handler, VetRecord_Type) VALUES ('v2', 'Rex', 'Administrator', 'Exam')")
                            f.subMedAllRecs.PerformClick()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            ' This time the Oracle export runs first; the home count of 4 is the 2
                            ' from the first export plus both short-ID records.
                            f.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            TestSupport.Answer(DialogResult.Cancel, DialogResult.OK)
                            f.ExportNewRecordsToolStripMenuItem.PerformClick()
                            Assert.Equal(4, Count(home, "SELECT COUNT(*) FROM vettreatment"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub DemoCopyStopsAtFiveTreatments()
        TestSupport.Run(Sub()
                            Start()
                            ' Four rows go straight into the database and one through Enter,
                            ' making five; the next Add is refused with the demo message.
                            For i As Integer = 1 To 4
                                TestSupport.Query(Db, "INSERT INTO vettreatment (VetRecord_ID, VetRecord_K9, VetRecord_Handler, VetRecord_Type) VALUES (?, 'Rex', 'Administrator', 'Exam')", "v" & i)
                            Next
                            Dim f As Medical = OpenMedical()
                            Enter(f, "Exam", "Fifth")
                            f.btnAddMedical.PerformClick()
                            Assert.Contains("DEMO mode limits the number of entries that can be made. Addition aborted. Please Register for full software functionality.", TestSupport.Shown)
                            ' Neither the list nor the database gains a sixth record.
                            Assert.Equal(5, f.VettreatmentBindingSource.Count)
                            Assert.Equal(5, Count(Db, "SELECT COUNT(*) FROM vettreatment"))
                        End Sub)
    End Sub

End Class
