Imports System.IO
Imports System.Reflection
Imports WELDEFEN

''' <summary>
''' The record forms opened from K9Main and from the screens that hold them: files (ImageViewer),
''' Bolo entries, subjects (Suspects), usage activities (UseAct), resume entries, certifications,
''' the training aid manager (Aids), K-9 setup (K9info) and expense subcategories (Subtypes).
''' Training Act Maintenance (TngActList) is tested in TrainingTests.
''' </summary>
Public Class RecordFormsTests

    ''' <summary>
    ''' Set by Start to a fresh data folder, so Db, NameBase.mdb, K9Expense.mdb and the Pictures
    ''' folder all point at the copy for the current test, and rows written by one test are not seen
    ''' by the next.
    ''' </summary>
    Private dataDir As String
    ''' <summary>
    ''' The K9Main that Login returns; every menu item, button, panel and status label the tests
    ''' click or read is reached through it, so Start must run first in each test.
    ''' </summary>
    Private main As K9Main

    ''' <summary>
    ''' Built from dataDir on each read; read before Start has set dataDir, Path.Combine is given
    ''' Nothing and throws ArgumentNullException.
    ''' </summary>
    Private ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>
    ''' Every answer from the main database is compared as text, so counts come back as "1" and IS
    ''' NOT NULL checks as "1" or "0", and the '||' concatenations let one Assert.Equal check many
    ''' columns of a row at once.
    ''' </summary>
    Private Function Saved(ByVal sql As String, ByVal ParamArray args As Object()) As String
        Return CStr(TestSupport.Query(Db, sql, args))
    End Function

    ''' <summary>Fresh data with a K-9, the pick lists the forms use, a level 2 user (Smith), one NameBase person, and the login.</summary>
    Private Sub Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999")
        dataDir = TestSupport.FreshData()
        ' The seed rows are the values the tests later pick or expect: Rex becomes the admin's
        ' default K-9 and is expected on new certifications and resume entries, Track, Marijuana
        ' and Patrol are the items chosen through LookUp, and Smith is the level 2 login of the
        ' demo-limit test.
        For Each sql As String In {"INSERT INTO k9info (K9_Name) VALUES ('Rex')", "INSERT INTO usagetypes (UseType_Type) VALUES ('Track')",
                                   "INSERT INTO aidtypes (Aidtype_ID, aidtype) VALUES ('1', 'Marijuana')", "INSERT INTO teamtypes (Teamtype) VALUES ('Patrol')",
                                   "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'",
                                   "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Smith', 'smith', '1234', '2')"}
            TestSupport.Query(Db, sql)
        Next
        ' Doe is the person PickName searches for; his address row is what the Bolo notes and the
        ' subject's city, street and zip are expected to be copied from.
        TestSupport.Query(Path.Combine(dataDir, "NameBase.mdb"), "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName, Main_SSN) VALUES ('m1', 'Doe', 'John', 'Q', '123-45-6789')")
        TestSupport.Query(Path.Combine(dataDir, "NameBase.mdb"), "INSERT INTO Address (Address_ID, Main_ID, Address_Address1, Address_City, Address_State, Address_Zip) VALUES ('a1', 'm1', '1 Main St', 'Ames', 'IA', '50010')")
        ' Module1 is a module, so its values live for the whole test process; entries 19 through
        ' 22 are set to Nothing before the login so whatever an earlier test left in them does not
        ' reach this one.
        For i As Integer = 19 To 22
            Module1.AgyInfo(i) = Nothing
        Next
        ' Logs in as admin with password 9999 unless the test passes other credentials, as the
        ' demo-limit test does for Smith.
        main = TestSupport.Login(user, pass)
    End Sub

    ''' <summary>Clicks a K9Main menu item or button and returns the screen it opens.</summary>
    Private Function Open(Of T As Form)(ByVal item As Object) As T
        ' item is typed Object, so PerformClick is bound late and works for a Button and a
        ' ToolStripMenuItem alike; Pump lets the click's queued messages run before WaitFor hands
        ' back the form of type T.
        item.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of T)()
    End Function

    ''' <summary>Answers the next LookUp with the item, then enters the box that opens it.</summary>
    Private Sub Pick(ByVal box As Control, ByVal item As String)
        ' The handler is registered before the box gets focus, because entering the box is what
        ' opens the LookUp; set afterwards, it would miss the dialog. The item must match a list
        ' entry exactly, such as "Track" or "Patrol".
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
        ' Focus raises the box's enter handling and Pump lets the LookUp open, be answered by the
        ' handler above and close before the caller goes on.
        box.Focus()
        TestSupport.Pump()
    End Sub

    ''' <summary>The next NameBase dialog (which offers a new name first: No) finds the person and inserts him.</summary>
    Private Sub PickName(ByVal lastName As String)
        ' Both answers are only queued: the No goes to the question that offers a new name, the
        ' Names handler runs when that dialog appears, so PickName must be called before the form
        ' that asks is opened.
        TestSupport.Answer(DialogResult.No)
        TestSupport.WhenShown(Of Names)(Sub(n)
                                            n.txtNameSelect.Text = lastName
                                            n.btnSearch.PerformClick()
                                            n.btnAccept.PerformClick()
                                        End Sub)
    End Sub

    ''' <summary>Types a value into the first cell of a grid's new row, as a user adds a row.</summary>
    Private Sub EnterNewRow(ByVal g As DataGridView, ByVal text As String)
        ' Focus first so the grid acts as if clicked; the new row's first cell starts a row,
        ' BeginEdit(True) opens its editing box, EndEdit commits the text into the cell, and
        ' clearing CurrentCell leaves the row as a click elsewhere would, ending its edit.
        g.Focus()
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        g.CurrentCell = Nothing
    End Sub

    ''' <summary>The values of a column in the rows a binding source lists (the grid's empty new row left out).</summary>
    Private Function ListedIn(ByVal bs As BindingSource, ByVal column As String) As String
        ' Rows whose column is DBNull are skipped, which drops the grid's empty new row; a list
        ' holding Dog food and that empty row gives "Dog food", and an empty list gives "".
        Return String.Join(",", bs.List.Cast(Of DataRowView)().Where(Function(r) Not IsDBNull(r(column))).Select(Function(r) CStr(r(column))))
    End Function

    ''' <summary>The types a certification's type grid shows (its empty new row left out).</summary>
    Private Function TypesShown(ByVal c As CertForm) As String
        ' A row with no DataBoundItem is the grid's new row and is skipped; the type is read from
        ' cell 0, so the type must stay the grid's first column for these checks to hold.
        Return String.Join(",", c.CerttypesDataGridView.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.DataBoundItem IsNot Nothing).Select(Function(r) CStr(r.Cells(0).Value)))
    End Function

    ''' <summary>Two certifications on file, the first with two types, the second with the type given.</summary>
    Private Function OpenCerts(ByVal secondType As String) As CertForm
        ' Both certifications belong to Administrator and Rex, the login and K-9 of Start, so the
        ' form lists them; c1 gets two types, and c2 gets one only when a type is passed, bound as
        ' the query parameter.
        TestSupport.Query(Db, "INSERT INTO certs (Cert_ID, Cert_Handler, Cert_K9name, Cert_For, Cert_Date) VALUES ('c1', 'Administrator', 'Rex', 'Patrol', '2024-01-01 00:00:00'), ('c2', 'Administrator', 'Rex', 'Tracking', '2024-02-01 00:00:00')")
        TestSupport.Query(Db, "INSERT INTO certtypes (CertType_ID, Cert_ID, CertType_Type) VALUES ('t1', 'c1', 'Area search'), ('t2', 'c1', 'Vehicle')")
        If secondType IsNot Nothing Then TestSupport.Query(Db, "INSERT INTO certtypes (CertType_ID, Cert_ID, CertType_Type) VALUES ('t3', 'c2', ?)", secondType)
        Dim c As CertForm = Open(Of CertForm)(main.btnCerts)
        ' The check proves c1 is current when the form opens, so every caller starts from c1's two
        ' types.
        Assert.Equal("Area search,Vehicle", TypesShown(c))
        Return c
    End Function

    ''' <summary>
    ''' TestSupport.Shown holds the message texts shown during the test; one containing "has
    ''' encountered an error" fails the test even when every data check passed, so each test calls
    ''' this last.
    ''' </summary>
    Private Sub NoErrors()
        Assert.DoesNotContain(TestSupport.Shown, Function(s) s.Contains("has encountered an error"))
    End Sub

    ''' <summary>A usage record entered and saved from the Usage list; its editor stays open.</summary>
    Private Function UsageRecord() As UseForm
        ' The editor comes from Add New on the Usage list, and its type is chosen through LookUp
        ' as a user would, not typed.
        Open(Of Usage)(main.btnUsage).btnAddNewUsage.PerformClick()
        Dim f As UseForm = WaitFor(Of UseForm)()
        Pick(f.USE_TypeTextBox, "Track")
        ' Each calendar button opens the date and time entry: today's date with 10:15 for
        ' btnAtimeCal and 12:45 for btnCtimeCal, each confirmed with BbtnOk.
        For Each b As Button In {f.btnAtimeCal, f.btnCtimeCal}
            b.PerformClick()
            f.MaskedTextBox1.Text = Date.Today.ToShortDateString()
            f.MaskedTextBox2.Text = If(b Is f.btnAtimeCal, "10:15", "12:45")
            f.BbtnOk.PerformClick()
        Next
        ' The count of 1 proves the save wrote the record under the ID the editor shows, which
        ' later tests use to find its subjects and activities.
        f.UsageBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("1", Saved("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ?", f.USE_IDTextBox.Text))
        Return f
    End Function

    ''' <summary>
    ''' With Administrator logged in, Photos opens the viewer on the handler's own record, so the
    ''' saved row is expected with Pic_Process Handler and Pic_Misc Administrator.
    ''' </summary>
    <Fact>
    Public Sub ImageViewerAttachesAFileToTheRecord()
        TestSupport.Run(Sub()
                            Start()
                            ' A real 20 by 10 PNG is written so the copied file can be decoded and
                            ' shown when the viewer is reopened.
                            Dim photo As String = Path.Combine(dataDir, "photo.png")
                            Using bmp As New Drawing.Bitmap(20, 10)
                                bmp.Save(photo, Drawing.Imaging.ImageFormat.Png)
                            End Using
                            ' The handler is set before the menu click because the viewer appears
                            ' during that click; Assert.Same checks that Module1.frmImageViewer
                            ' refers to the viewer being shown.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(v)
                                                                      Assert.Same(v, Module1.frmImageViewer)
                                                                      v.btnAddFile.PerformClick()
                                                                      v.txtFileName.Text = photo
                                                                      v.txtDescription.Text = "Profile photo"
                                                                      v.btnAccept.PerformClick()
                                                                      v.btnExit.PerformClick()
                                                                  End Sub)
                            main.PhotosToolStripMenuItem.PerformClick()
                            ' Pic_Name holds the file name without its folder and Pic_FileType its
                            ' extension with the dot; all the typed and derived values must match
                            ' in one row for an ID to come back.
                            Dim id As String = Saved("SELECT Pic_ID FROM PicInfo WHERE Pic_Process = 'Handler' AND Pic_Misc = 'Administrator' AND Pic_Description = 'Profile photo' AND Pic_Name = 'photo.png' AND Pic_FileType = '.png'")
                            ' The file is expected to be copied into the Pictures folder under its
                            ' Pic_ID with the original extension, such as the ID followed by
                            ' ".png".
                            Assert.True(File.Exists(Path.Combine(dataDir, "Pictures", id & ".png")))
                            ' Reopened: the file is listed and shown.
                            Dim listed As Integer, shown As Boolean
                            ' Count and image are read inside the handler because btnExit closes
                            ' the viewer before the assertions run.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(v)
                                                                      listed = v.PicInfoBindingSource.Count
                                                                      shown = v.PictureBox1.Image IsNot Nothing
                                                                      v.btnExit.PerformClick()
                                                                  End Sub)
                            main.PhotosToolStripMenuItem.PerformClick()
                            Assert.Equal(1, listed)
                            Assert.True(shown)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Each vehicle is typed into the row Add Bolo Vehicle starts in the vehicle grid.</summary>
    <Fact>
    Public Sub BoloEntryIsSavedWithThePersonAndVehicles()
        ' The queued answers are used in the order the dialogs appear: Yes to creating a first
        ' entry, then No to a new name and the Names search for Doe.
        TestSupport.Run(Sub()
                            Start()
                            TestSupport.Answer(DialogResult.Yes)   ' no entries yet: create one now?
                            PickName("Doe")
                            Dim b As Bolo = Open(Of Bolo)(main.BoloPeople)
                            ' The name is expected as last name, comma, first name, a space and
                            ' middle name, built from the NameBase row.
                            Assert.Equal("Doe,John Q", b.Bolo_NameTextBox.Text)
                            b.Bolo_ReasonTextBox.Text = "Warrant"
                            b.TabControl1.SelectedTab = b.TabPage2
                            Dim g As DataGridView = b.BoloVehDataGridView
                            ' Each vehicle's values are split on '|' and typed cell by cell; the
                            ' second vehicle has two values, so only its plate and state are
                            ' filled.
                            For Each vehicle As String In {"ABC123|IA|2004|Ford|Taurus|4D|1FAFP53U94A123456|Red|White|Stolen|Seen downtown", "XYZ789|MN"}
                                b.btnAddVeh.PerformClick()
                                For Each value As String In vehicle.Split("|"c)
                                    g.BeginEdit(True)
                                    g.EditingControl.Text = value
                                    g.EndEdit()
                                    ' The current cell steps right only while its column is below
                                    ' 10, so the eleventh value lands in column 10 and the cell
                                    ' stays there.
                                    If g.CurrentCell.ColumnIndex < 10 Then g.CurrentCell = g.CurrentRow.Cells(g.CurrentCell.ColumnIndex + 1)
                                Next
                            Next
                            ' Two rows, one for each Add press, with no blank new row counted in
                            ' the grid.
                            Assert.Equal(2, g.Rows.Count)
                            ' The queries that follow read the database directly, so closing with
                            ' Exit must save both the entry and its vehicles.
                            b.btnExit.PerformClick()
                            ' The SSN comes from the person, and the notes are expected as street,
                            ' city and state joined by spaces, without the zip.
                            Assert.Equal("Doe,John Q|123-45-6789|Warrant|1 Main St Ames IA", Saved("SELECT Bolo_Name || '|' || Bolo_SSN || '|' || Bolo_Reason || '|' || Bolo_Notes FROM Bolo"))
                            Assert.Equal("ABC123|IA|2004|Ford|Taurus|4D|1FAFP53U94A123456|Red|White|Stolen|Seen downtown", Saved("SELECT BoloVeh_LICnum || '|' || BoloVeh_LICstate || '|' || BoloVeh_VEHyear || '|' || BoloVeh_VEHmake || '|' || BoloVeh_VEHmodel || '|' || BoloVeh_VEHstyle || '|' || BoloVeh_VIN || '|' || BoloVeh_color1 || '|' || BoloVeh_color2 || '|' || BoloVeh_Reason || '|' || BoloVeh_Notes FROM BoloVeh WHERE BoloVeh_LICnum = 'ABC123'"))
                            Assert.Equal("MN", Saved("SELECT BoloVeh_LICstate FROM BoloVeh WHERE BoloVeh_LICnum = 'XYZ789'"))
                            ' Reopening checks the saved entry and both of its vehicles are read
                            ' back.
                            b = Open(Of Bolo)(main.BoloPeople)
                            Assert.Equal("Warrant", b.Bolo_ReasonTextBox.Text)
                            Assert.Equal(2, b.BoloVehBindingSource.Count)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>The search, run while the second of two entries is shown, shows the entry it finds.</summary>
    <Fact>
    Public Sub BoloSearchShowsTheEntryFound()
        TestSupport.Run(Sub()
                            Start()
                            ' Two entries are inserted directly, so there is no question about
                            ' creating a first one.
                            TestSupport.Query(Db, "INSERT INTO Bolo (Bolo_ID, Bolo_Name, Bolo_Reason) VALUES ('b1', 'Doe,John', 'Warrant'), ('b2', 'Roe,Anna', 'Theft')")
                            Dim b As Bolo = Open(Of Bolo)(main.BoloPeople)
                            b.BoloDataGridView.CurrentCell = b.BoloDataGridView.Rows(1).Cells(1)
                            b.txtSearch.Text = "Doe"
                            ' The search for "Doe" is expected to leave one entry listed, report
                            ' that count in the status bar and move to b1 at position 1, even
                            ' though b2 was current before.
                            b.btnSearch.PerformClick()
                            Assert.Equal("Displaying 1 Bolo entries", main.lblStatus.Text)
                            Assert.Equal("Doe,John|Warrant|1", b.Bolo_NameTextBox.Text & "|" & b.Bolo_ReasonTextBox.Text & "|" & b.BoloBindingNavigator.PositionItem.Text)
                            ' After the search the grid holds one row; making it current must not
                            ' raise an error, which NoErrors checks.
                            b.BoloDataGridView.CurrentCell = b.BoloDataGridView.Rows(0).Cells(1)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub SubjectIsEnteredFromTheUsageRecordAndListedFromTheMenu()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = UsageRecord()
                            f.TabControl1.SelectedTab = f.TabPage7
                            ' The Yes and the Names answers are queued before btnSuspects is
                            ' pressed, in the order the Suspects form asks them.
                            TestSupport.Answer(DialogResult.Yes)   ' no subjects yet: create one now?
                            PickName("Doe")
                            Dim s As Suspects = Open(Of Suspects)(f.btnSuspects)
                            ' Ames comes from Doe's NameBase address, so it proves the person's
                            ' data was copied into the new subject.
                            Assert.Equal("Ames", s.SUS_CityTextBox.Text)
                            s.SUS_ChargesTextBox.Text = "Possession"
                            s.SuspectsBindingNavigatorSaveItem.PerformClick()
                            s.btnExit.PerformClick()
                            ' The subject is found by the usage record's USE_ID; its address holds
                            ' the street only, with the zip in its own column.
                            Assert.Equal("Doe|John|Q|123-45-6789|1 Main St|50010|Possession", Saved("SELECT SUS_Last || '|' || SUS_First || '|' || SUS_Middle || '|' || SUS_SSN || '|' || SUS_Address || '|' || SUS_Zip || '|' || SUS_Charges FROM suspects WHERE USE_ID = ?", f.USE_IDTextBox.Text))
                            ' All subjects from the main menu: listed, no additions there.
                            s = Open(Of Suspects)(main.mnuAllSuspects)
                            Assert.Equal(1, s.SuspectsBindingSource.Count)
                            Assert.Equal("Possession", s.SUS_ChargesTextBox.Text)
                            ' From the main menu every subject is listed, but adding is expected
                            ' to be turned off there.
                            Assert.False(s.btnAddSuspect.Enabled)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub UsageActivityIsValidatedSavedAndReadBack()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As UseForm = UsageRecord()
                            Dim id As String = f.USE_IDTextBox.Text
                            Dim blocked As String = Nothing
                            TestSupport.Answer(DialogResult.Yes)   ' no activities yet: create one now?
                            ' The activity is created after the Yes answer, so the handler pumps
                            ' up to 100 times until the binding source holds a row; typing before
                            ' then would have no row to go into.
                            TestSupport.WhenShown(Of UseAct)(Sub(a)
                                                                 For i As Integer = 1 To 100
                                                                     If a.UsageactsBindingSource.Count > 0 Then Exit For
                                                                     TestSupport.Pump(1)
                                                                 Next
                                                                 a.UseAct_TypeTextBox.Text = "Area search"
                                                                 ' No location type: nothing is saved.
                                                                 a.UsageactsBindingNavigatorSaveItem.PerformClick()
                                                                 ' Counted while the form is still open, so it shows
                                                                 ' what the save without a location type wrote: "0"
                                                                 ' is expected.
                                                                 blocked = Saved("SELECT COUNT(*) FROM usageacts")
                                                                 a.UseAct_LocTypeTextBox.Text = "Residence"
                                                                 ' Two KILO(S) is expected to be saved as 4.4092
                                                                 ' pounds, that is 2 times 2.2046; UseAct_JailLoc N/A
                                                                 ' and UseAct_Amount 1 are expected though never
                                                                 ' typed.
                                                                 a.UseAct_WgtUnitComboBox.SelectedItem = "KILO(S)"
                                                                 a.UseAct_WgtTextBox.Text = "2"
                                                                 a.btnExit.PerformClick()
                                                             End Sub)
                            ' The UseAct handler is already registered when btnAddAct opens the
                            ' editor, and the query afterwards proves Exit saved the activity
                            ' under the record's USE_ID.
                            f.TabControl1.SelectedTab = f.TabPage2
                            f.btnAddAct.PerformClick()
                            Assert.Equal("0", blocked)
                            Assert.Equal("Area search|Residence|2|KILO(S)|4.4092|N/A|1", Saved("SELECT UseAct_Type || '|' || UseAct_LocType || '|' || UseAct_Wgt || '|' || UseAct_WgtUnit || '|' || UseAct_WgtLbs || '|' || UseAct_JailLoc || '|' || UseAct_Amount FROM usageacts WHERE USE_ID = ?", id))
                            ' The record's own activity list is expected to show the new activity
                            ' once the editor has closed.
                            Assert.Equal(1, f.UsageactsBindingSource.Count)
                            ' Reopened from the record's menu: the activity is read back.
                            Dim readBack As String = Nothing
                            TestSupport.WhenShown(Of UseAct)(Sub(a)
                                                                 readBack = a.UseAct_TypeTextBox.Text & "|" & a.UseAct_WgtLbsTextBox.Text
                                                                 a.Close()
                                                             End Sub)
                            ' The record's menu opens the editor on the saved activity, and the
                            ' handler reads its type and pound weight before closing it.
                            f.ViwActivityRecordsToolStripMenuItem.PerformClick()
                            Assert.Equal("Area search|4.4092", readBack)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub ResumeEntryIsSavedAndReadBack()
        TestSupport.Run(Sub()
                            Start()
                            ' Yes answers the question asked when no entries exist, which opens a
                            ' new entry with the form.
                            TestSupport.Answer(DialogResult.Yes)   ' no entries yet: create one now?
                            Dim r As ResumeForm = Open(Of ResumeForm)(main.btnResume)
                            ' Handler and K-9 are expected to be filled from the login and its
                            ' default K-9, Rex, set in Start.
                            Assert.Equal("Administrator|Rex", r.Resume_HandlerTextBox.Text & "|" & r.Resume_K9TextBox.Text)
                            r.Resume_TitleTextBox.Text = "Warrant find"
                            r.Resume_EntryTextBox.Text = "Alerted on the trunk."
                            r.btnExit.PerformClick()
                            ' Exit is expected to save the entry, and Resume_Date to be set though
                            ' it was never typed, giving the trailing 1.
                            Assert.Equal("Warrant find|Alerted on the trunk.|Administrator|Rex|1", Saved("SELECT Resume_Title || '|' || Resume_Entry || '|' || Resume_Handler || '|' || Resume_K9 || '|' || (Resume_Date IS NOT NULL) FROM resumeentries"))
                            r = Open(Of ResumeForm)(main.btnResume)
                            Assert.Equal("Warrant find", r.Resume_TitleTextBox.Text)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Two certifications beside one on file, with types typed one after another into their grid.</summary>
    <Fact>
    Public Sub CertificationIsSavedWithItsTypes()
        TestSupport.Run(Sub()
                            Start()
                            ' c1 is inserted so the new certifications are added beside an
                            ' existing one, which must stay unchanged.
                            TestSupport.Query(Db, "INSERT INTO certs (Cert_ID, Cert_Handler, Cert_K9name, Cert_For, Cert_Date) VALUES ('c1', 'Administrator', 'Rex', 'Patrol', '2024-01-01 00:00:00')")
                            Dim c As CertForm = Open(Of CertForm)(main.btnCerts)
                            c.btnAddCert.PerformClick()
                            ' The new record's ID is read from its box so its row and its types
                            ' can be found after the form closes.
                            Dim id As String = c.Cert_IDTextBox.Text
                            Assert.Equal("Administrator|Rex", c.Cert_HandlerTextBox.Text & "|" & c.Cert_K9nameTextBox.Text)
                            c.Cert_ForTextBox.Text = "Narcotics"
                            c.Cert_OrgTextBox.Text = "NPCA"
                            ' The expiry is typed month first, so date(Cert_Exp) is expected to
                            ' read 2030-12-31.
                            c.Cert_ExpTextBox.Text = "12/31/2030"
                            For Each type As String In {"Area search", "Building", "Tracking"}
                                TestSupport.TypeInLastRow(c.CerttypesDataGridView, type)
                            Next
                            ' A second certification with two types, the second still in its cell when the form is closed.
                            c.btnAddCert.PerformClick()
                            Dim id2 As String = c.Cert_IDTextBox.Text
                            c.Cert_ForTextBox.Text = "Tracking"
                            TestSupport.TypeInLastRow(c.CerttypesDataGridView, "Vehicle")
                            TestSupport.TypeInLastRow(c.CerttypesDataGridView, "Water")
                            ' Water is still in its cell when Exit is pressed and is expected to
                            ' be saved with Vehicle.
                            c.btnExit.PerformClick()
                            Assert.Equal("Narcotics|NPCA|Rex|2030-12-31", Saved("SELECT Cert_For || '|' || Cert_Org || '|' || Cert_K9name || '|' || date(Cert_Exp) FROM certs WHERE Cert_ID = ?", id))
                            Assert.Equal("Patrol", Saved("SELECT Cert_For FROM certs WHERE Cert_ID = 'c1'"))
                            ' Each certification's types are sorted in a subquery before
                            ' group_concat, so the expected order is alphabetical whatever the
                            ' save order.
                            Assert.Equal("Area search,Building,Tracking|Vehicle,Water", Saved("SELECT group_concat(CertType_Type) FROM (SELECT CertType_Type FROM certtypes WHERE Cert_ID = ? ORDER BY CertType_Type)", id) & "|" & Saved("SELECT group_concat(CertType_Type) FROM (SELECT CertType_Type FROM certtypes WHERE Cert_ID = ? ORDER BY CertType_Type)", id2))
                            ' Five types in all, three plus two, and c1 had none, so no type is
                            ' saved twice or filed under the wrong certification.
                            Assert.Equal("5", Saved("SELECT COUNT(*) FROM certtypes"))
                            c = Open(Of CertForm)(main.btnCerts)
                            ' Find returns the row index for the ID, and moving the position there
                            ' checks the type grid follows each certification on reopening.
                            c.CertsBindingSource.Position = c.CertsBindingSource.Find("Cert_ID", id)
                            Assert.Equal("Narcotics", c.Cert_ForTextBox.Text)
                            Assert.Equal("Area search,Building,Tracking", TypesShown(c))
                            c.CertsBindingSource.Position = c.CertsBindingSource.Find("Cert_ID", id2)
                            Assert.Equal("Vehicle,Water", TypesShown(c))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Switching to a certification without types and back shows each one's types; a type is typed under them.</summary>
    <Fact>
    Public Sub CertificationTypesFollowTheCertificationShown()
        TestSupport.Run(Sub()
                            Start()
                            Dim c As CertForm = OpenCerts(Nothing)
                            ' c2 has no types in this test, so selecting its row must empty the
                            ' type grid, and going back to c1 must show its two again.
                            c.CertsDataGridView.CurrentCell = c.CertsDataGridView.Rows(1).Cells(1)
                            Assert.Equal("", TypesShown(c))
                            c.CertsDataGridView.CurrentCell = c.CertsDataGridView.Rows(0).Cells(1)
                            Assert.Equal("Area search,Vehicle", TypesShown(c))
                            TestSupport.TypeInLastRow(c.CerttypesDataGridView, "Building")
                            c.btnExit.PerformClick()
                            ' Building is typed while c1 is current, so all three saved types are
                            ' expected under c1.
                            Assert.Equal("c1,c1,c1", Saved("SELECT group_concat(Cert_ID) FROM certtypes"))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>A certification added and saved without leaving it is listed once, with no blank row under it.</summary>
    <Fact>
    Public Sub SavedNewCertificationIsListedOnce()
        TestSupport.Run(Sub()
                            Start()
                            Dim c As CertForm = OpenCerts(Nothing)
                            c.btnAddCert.PerformClick()
                            c.Cert_ForTextBox.Text = "Narcotics"
                            c.CertsBindingNavigatorSaveItem.PerformClick()
                            TestSupport.Pump()
                            ' Rows with no DataBoundItem map to "", so a blank row under the new
                            ' certification would add a trailing comma and fail this exact match.
                            Assert.Equal("Patrol,Tracking,Narcotics", String.Join(",", c.CertsDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) If(r.DataBoundItem Is Nothing, "", CType(r.DataBoundItem, DataRowView)("Cert_For")))))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>With no certification on file, Save Data and Close save nothing and close.</summary>
    <Fact>
    Public Sub CertificationsWithNoneSaveAndClose()
        TestSupport.Run(Sub()
                            Start()
                            Dim c As CertForm = Open(Of CertForm)(main.btnCerts)
                            ' Save with nothing on file is still expected to report success and
                            ' raise no error.
                            c.CertsBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Certification records saved.", main.lblStatus.Text)
                            c.btnExit.PerformClick()
                            Assert.True(c.IsDisposed)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Deleting the certification shown deletes its types and shows the next one's.</summary>
    <Fact>
    Public Sub DeletedCertificationTakesItsTypes()
        TestSupport.Run(Sub()
                            Start()
                            Dim c As CertForm = OpenCerts("Building")
                            ' Yes answers the delete confirmation before btnDelete asks it.
                            TestSupport.Answer(DialogResult.Yes)
                            c.btnDelete.PerformClick()
                            Assert.Equal("Tracking|Building", c.Cert_ForTextBox.Text & "|" & TypesShown(c))
                            c.btnExit.PerformClick()
                            ' Only c2 and its Building type are expected to remain, so c1's two
                            ' types went with it.
                            Assert.Equal("c2|Building", Saved("SELECT group_concat(Cert_ID) || '|' || (SELECT group_concat(CertType_Type) FROM certtypes) FROM certs"))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>
    ''' A handler below level 3 (Smith, level 2) in an unregistered copy: no sixth certification or
    ''' resume entry, and another handler's record is neither deleted nor saved.
    ''' </summary>
    <Fact>
    Public Sub CertsAndResumesKeepTheDemoLimitAndTheirHandler()
        TestSupport.Run(Sub()
                            ' Smith, level 2, logs in while all five certifications and five
                            ' entries belong to Administrator, so the demo limit and the handler
                            ' checks both apply.
                            Start("smith", "1234")
                            For i As Integer = 1 To 5
                                TestSupport.Query(Db, "INSERT INTO certs (Cert_ID, Cert_Handler, Cert_K9name, Cert_For, Cert_Date) VALUES (?, 'Administrator', 'Rex', 'Narcotics', '2024-01-01 00:00:00')", "c" & i)
                                TestSupport.Query(Db, "INSERT INTO resumeentries (Resume_ID, Resume_Handler, Resume_Title, Resume_Date) VALUES (?, 'Administrator', 'Find', '2024-01-01 00:00:00')", "r" & i)
                            Next
                            Dim c As CertForm = Open(Of CertForm)(main.btnCerts)
                            c.btnAddCert.PerformClick()
                            ' Add is refused at five records, so the count stays 5.
                            Assert.Equal(5, c.CertsBindingSource.Count)
                            ' Delete on Administrator's record is refused, and the edit typed next
                            ' is refused at Save with the status shown below.
                            c.btnDelete.PerformClick()
                            c.Cert_ForTextBox.Text = "Tracking"
                            c.CertsBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Save action cancelled. User not authorized.", main.lblStatus.Text)
                            c.Close()
                            Dim r As ResumeForm = Open(Of ResumeForm)(main.btnResume)
                            r.btnAddResume.PerformClick()
                            Assert.Equal(5, r.ResumeentriesBindingSource.Count)
                            r.btnDelete.PerformClick()
                            r.Resume_TitleTextBox.Text = "Changed"
                            r.ResumeentriesBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Save action cancelled. User not authorized.", main.lblStatus.Text)
                            r.Close()
                            ' Each form is expected to show the demo-limit message once and the
                            ' deletion-denied message once, two of each in all.
                            Assert.Equal(2, TestSupport.Shown.Where(Function(s) s.StartsWith("DEMO mode limits the number of entries")).Count())
                            Assert.Equal(2, TestSupport.Shown.Where(Function(s) s.StartsWith("Deletion denied!")).Count())
                            ' Five of each remain, none changed from Narcotics or Find, so neither
                            ' the typed edits nor closing the forms wrote anything.
                            Assert.Equal("5|0|5|0", Saved("SELECT (SELECT COUNT(*) FROM certs) || '|' || (SELECT COUNT(*) FROM certs WHERE Cert_For <> 'Narcotics') || '|' || (SELECT COUNT(*) FROM resumeentries) || '|' || (SELECT COUNT(*) FROM resumeentries WHERE Resume_Title <> 'Find')"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub AidIsSavedFromTheAidManager()
        TestSupport.Run(Sub()
                            Start()
                            ' Yes answers the question asked when no aids exist, opening a new
                            ' aid.
                            TestSupport.Answer(DialogResult.Yes)   ' no aids yet: create one now?
                            Dim a As Aids = Open(Of Aids)(main.mnuAidMan)
                            a.TngAids_IDTextBox.Text = "M-1"
                            Pick(a.TngAids_TypeTextBox, "Marijuana")
                            a.TngAids_WgtTextBox.Text = "500"
                            a.TngAids_WgtUnitComboBox.Text = "GM(S)"
                            a.btnExit.PerformClick()
                            Assert.True(a.IsDisposed)
                            ' With the manager closed, K9Main's Panel1 is expected at width 200.
                            Assert.Equal(200, main.Panel1.Width)
                            ' Active Yes and the received date are expected though neither was
                            ' entered.
                            Assert.Equal("Marijuana|500|GM(S)|Yes|1", Saved("SELECT TngAids_Type || '|' || TngAids_Wgt || '|' || TngAids_WgtUnit || '|' || TngAids_Active || '|' || (TngAids_DateRec IS NOT NULL) FROM trainingaids WHERE TngAids_ID = 'M-1'"))
                            a = Open(Of Aids)(main.mnuAidMan)
                            Assert.Equal("M-1|Marijuana", a.TngAids_IDTextBox.Text & "|" & a.TngAids_TypeTextBox.Text)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>An aid's type typed over and left, then picked back from its list: the pick is saved, not what was typed.</summary>
    <Fact>
    Public Sub AidTypeTypedOverThenPickedBackSavesThePick()
        TestSupport.Run(Sub()
                            Start()
                            TestSupport.Query(Db, "INSERT INTO trainingaids (TngAids_ID, TngAids_Type) VALUES ('M-1', 'Marijuana')")
                            Dim a As Aids = Open(Of Aids)(main.mnuAidMan)
                            a.TngAids_TypeTextBox.Focus()
                            ' Focus moves to the box, a wrong type is typed, then focus moves to
                            ' the ID box so the type box is left before the pick.
                            a.TngAids_TypeTextBox.Text = "Marijuan10a"
                            a.TngAids_IDTextBox.Focus()
                            Pick(a.TngAids_TypeTextBox, "Marijuana")
                            a.TrainingaidsBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal("Marijuana", Saved("SELECT TngAids_Type FROM trainingaids WHERE TngAids_ID = 'M-1'"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub K9IsSetUp()
        TestSupport.Run(Sub()
                            Start()
                            ' Rex is made active first, so the grid lists him as the row clicked
                            ' below.
                            TestSupport.Query(Db, "UPDATE k9info SET K9_Active = 'Yes'")
                            Dim k As K9info = Open(Of K9info)(main.K9SetupToolStripMenuItem)
                            k.btnAddK9.PerformClick()
                            k.K9_NameTextBox.Text = "Ace"
                            ' The date is typed month first, so date(K9_DOB) is expected to read
                            ' 2020-01-02, and the checked box to be saved as 1.
                            k.K9_DOBTextBox.Text = "1/2/2020"
                            k.K9_FixedCheckBox.Checked = True
                            Pick(k.K9Info_TypeTrainingTextBox, "Patrol")
                            ' Rex's row clicked before Close: the Start Date and Active that Add wrote are kept.
                            ClickFirstRow(k.K9infoDataGridView)
                            k.btnExit.PerformClick()
                            Assert.Equal("Patrol|2020-01-02|1|Yes|1", Saved("SELECT K9Info_TypeTraining || '|' || date(K9_DOB) || '|' || K9_Fixed || '|' || K9_Active || '|' || (K9_StartDate IS NOT NULL) FROM k9info WHERE K9_Name = 'Ace'"))
                            k = Open(Of K9info)(main.K9SetupToolStripMenuItem)
                            ' Reopening lists Rex and Ace, so the new K-9 was saved once.
                            Assert.Equal(2, k.K9infoBindingSource.Count)
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Clicks a grid's first row as a user does: the box being typed in is left, then the row is current.</summary>
    Private Sub ClickFirstRow(ByVal g As DataGridView)
        ' Focus on the grid leaves the box being typed in, so its leave handling runs before the
        ' row changes, as a mouse click makes it do.
        g.Focus()
        g.CurrentCell = g.Rows(0).Cells(1)
    End Sub

    ''' <summary>
    ''' A resume entry added and typed into, then another row clicked before Save: it keeps the ID Add wrote. One added
    ''' after it, its title typed, then a navigator button moved: the title is kept, and the list shows each entry once.
    ''' </summary>
    <Fact>
    Public Sub AddedRecordKeepsWhatAddWroteWhenAnotherRowIsClicked()
        TestSupport.Run(Sub()
                            Start()
                            ' r1 is the row that ClickFirstRow selects while the new entry is
                            ' being typed.
                            TestSupport.Query(Db, "INSERT INTO resumeentries (Resume_ID, Resume_Handler, Resume_Title, Resume_Date) VALUES ('r1', 'Administrator', 'Find', '2024-01-01 00:00:00')")
                            Dim r As ResumeForm = Open(Of ResumeForm)(main.btnResume)
                            r.btnAddResume.PerformClick()
                            r.Resume_TitleTextBox.Text = "Warrant find"
                            ' Clicking r1 leaves the new entry unsaved but still in the list, and
                            ' the query below expects it kept with a 36-character ID, the length
                            ' of a GUID in its usual text form.
                            ClickFirstRow(r.ResumeentriesDataGridView)
                            r.btnAddResume.PerformClick()
                            r.Resume_TitleTextBox.Focus()
                            r.Resume_TitleTextBox.Text = "Tracking find"
                            ' Moving with a navigator button must keep the title just typed and
                            ' list r1 and the two added entries once each: three rows.
                            r.BindingNavigatorMoveFirstItem.PerformClick()
                            Assert.Equal(3, r.ResumeentriesDataGridView.Rows.Count)
                            r.btnExit.PerformClick()
                            Assert.Equal("Administrator|1", Saved("SELECT Resume_Handler || '|' || (Resume_Date IS NOT NULL) FROM resumeentries WHERE Resume_Title = 'Warrant find' AND length(Resume_ID) = 36"))
                            ' Exactly one Tracking find row, so moving and closing did not save it
                            ' twice.
                            Assert.Equal("1", Saved("SELECT COUNT(*) FROM resumeentries WHERE Resume_Title = 'Tracking find'"))
                            NoErrors()
                        End Sub)
    End Sub

    ''' <summary>Selection List Maintenance (Tools menu) on its expense categories.</summary>
    Private Function OpenCategories() As listMaint
        Dim l As listMaint = Open(Of listMaint)(main.mnuSelList)
        ' Pump lets the tab change finish before the categories grid is used.
        l.TabControl1.SelectedTab = l.TabPage4
        TestSupport.Pump()
        Return l
    End Function

    ''' <summary>A click in the subcategory column of the first category opens its Subtypes dialog.</summary>
    Private Sub OpenSubtypes(ByVal l As listMaint, ByVal action As Action(Of Subtypes))
        ' Column 4 of the first row is the subcategory cell; Control.OnClick is protected, so
        ' reflection calls it to raise the grid's Click with that cell current, and the handler
        ' set before it answers the Subtypes dialog the click opens.
        l.TblTypesDataGridView.CurrentCell = l.TblTypesDataGridView.Rows(0).Cells(4)
        TestSupport.WhenShown(Of Subtypes)(action)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(l.TblTypesDataGridView, {EventArgs.Empty})
    End Sub

    ''' <summary>A subcategory entered for a category; another category's subcategory is not listed.</summary>
    <Fact>
    Public Sub SubcategoryIsAddedToAnExpenseCategory()
        TestSupport.Run(Sub()
                            Start()
                            Dim xdb As String = Path.Combine(dataDir, "K9Expense.mdb")
                            ' Food is category 7 with TYPE_IncOrExp 2, for which the dialog's
                            ' title is expected to end in "(Expense)".
                            TestSupport.Query(xdb, "INSERT INTO tblTypes (TYPE_ID, TYPE_Type, TYPE_IncOrExp) VALUES (7, 'Food', 2)")
                            ' Fuel belongs to category 8, so an empty list for Food proves the
                            ' dialog shows only the chosen category's subcategories.
                            TestSupport.Query(xdb, "INSERT INTO tblSubTypes (SUBTYPE_Type, SUBTYPE_ParentID) VALUES ('Fuel', 8)")
                            Dim l As listMaint = OpenCategories()
                            Dim title As String = Nothing
                            OpenSubtypes(l, Sub(s)
                                                title = s.Text
                                                Assert.Equal("", ListedIn(s.TblSubTypesBindingSource, "SUBTYPE_Type"))
                                                EnterNewRow(s.TblSubTypesDataGridView, "Dog food")
                                                s.btnExit.PerformClick()
                                            End Sub)
                            Assert.Equal("Food Subcategories (Expense)", title)
                            ' The new row is expected with parent 7 and SUBTYPE_Deductable 0
                            ' though neither was entered; group_concat would show "7|0,7|0" had it
                            ' been saved twice.
                            Assert.Equal("7|0", CStr(TestSupport.Query(xdb, "SELECT group_concat(SUBTYPE_ParentID || '|' || SUBTYPE_Deductable) FROM tblSubTypes WHERE SUBTYPE_Type = 'Dog food'")))
                            Dim listed As String = Nothing
                            ' Reopened, the list must hold Dog food alone: the saved row is read
                            ' back and Fuel is still left out.
                            OpenSubtypes(l, Sub(s)
                                                listed = ListedIn(s.TblSubTypesBindingSource, "SUBTYPE_Type")
                                                s.Close()
                                            End Sub)
                            Assert.Equal("Dog food", listed)
                            NoErrors()
                        End Sub)
    End Sub

End Class
