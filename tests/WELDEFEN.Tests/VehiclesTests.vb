Imports System.IO
Imports WELDEFEN

''' <summary>
''' The vehicles of a usage report (UseForm's Vehicle button) and K9Main's All Vehicles list.
''' </summary>
Public Class VehiclesTests

    ''' <summary>
    ''' Holds the folder of the fresh data copy made by Start. It is shared, so each test's Start
    ''' replaces the folder the previous test used.
    ''' </summary>
    Private Shared dataDir As String
    ''' <summary>
    ''' Holds the K9Main window from Start's login. Every screen in these tests is reached through
    ''' its buttons and menus.
    ''' </summary>
    Private Shared main As K9Main

    ''' <summary>
    ''' Rebuilt from dataDir on every read, so it always points into the folder the latest Start
    ''' made. Path.Combine throws on a null dataDir, so Db is only read after Start.
    ''' </summary>
    Private Shared ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with one usage report and two people in the NameBase; admin logged in.</summary>
    Private Shared Sub Start()
        dataDir = TestSupport.FreshData()
        TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        ' u1 is the only USEMain row. It is the report the tests open, and the USE_ID every saved
        ' vehicle is checked against.
        TestSupport.Query(Db, "INSERT INTO USEMain (USE_ID, USE_Handler, USE_K9, USE_Type, USE_Date, USE_TotTime) VALUES ('u1', 'Administrator', 'Rex', 'Track', ?, 1)", Date.Today.ToString("yyyy-MM-dd 09:00:00"))
        ' The two people go into NameBase.mdb's tblMain, where PickName searches by last name. The
        ' tests expect each back as last,first middle; for example Doe, John, Q becomes "Doe,John
        ' Q".
        Dim nb As String = Path.Combine(dataDir, "NameBase.mdb")
        TestSupport.Query(nb, "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName) VALUES ('n1', 'Doe', 'John', 'Q')")
        TestSupport.Query(nb, "INSERT INTO tblMain (Main_ID, Main_LastName, Main_FirstName, Main_MiddleName) VALUES ('n2', 'Roe', 'Jane', 'A')")
        ' Module1 is a VB module, so AgyInfo is shared by every test in the process. Clearing
        ' entries 19 to 22 keeps values left by an earlier test out of this login.
        For i As Integer = 19 To 22
            Module1.AgyInfo(i) = Nothing
        Next
        main = TestSupport.Login("admin", "9999")
        ' What the login showed is not this screen's.
        TestSupport.Shown.Clear()
    End Sub

    ''' <summary>Opens the usage report from the Usage list and its vehicles with the Vehicle button.</summary>
    Private Shared Function OpenUsageVehicles(Optional ByVal addNew As Boolean = False) As Vehicles
        main.btnUsage.PerformClick()
        TestSupport.Pump()
        Dim list As Usage = WaitFor(Of Usage)()
        ' Only one report exists, so row 0 is u1. The current cell is set first so the
        ' double-click acts on that row.
        list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
        ' OnDoubleClick is protected and a grid has no PerformClick, so it is invoked through
        ' reflection with NonPublic and Instance binding flags.
        list.USEMainDataGridView.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.USEMainDataGridView, {EventArgs.Empty})
        TestSupport.Pump()
        Dim f As UseForm = WaitFor(Of UseForm)()
        ' The Vehicle button sits on TabPage8, which is selected before the click.
        f.TabControl1.SelectedTab = f.TabPage8
        ' With addNew, the Yes answer is arranged before the Vehicle button is clicked, so it is
        ' ready when that click needs it. Tests passing True get a form already showing a VEH_ID.
        If addNew Then TestSupport.Answer(DialogResult.Yes)
        f.btnEditVehicle.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of Vehicles)()
    End Function

    ''' <summary>Answers the next Names dialog with the person found by the last name.</summary>
    Private Shared Sub PickName(ByVal lastName As String)
        ' The handler only runs when Names next appears, so PickName must be called before the
        ' button that opens Names. It types the last name, searches, and accepts the search
        ' result.
        TestSupport.WhenShown(Of Names)(Sub(n)
                                           n.txtNameSelect.Text = lastName
                                           n.btnSearch.PerformClick()
                                           n.btnAccept.PerformClick()
                                       End Sub)
    End Sub

    ''' <summary>
    ''' Returns the COUNT(*) scalar from the usage database as an Integer. The args fill the ?
    ''' placeholders in order.
    ''' </summary>
    Private Shared Function Count(ByVal sql As String, ByVal ParamArray args As Object()) As Integer
        Return CInt(TestSupport.Query(Db, sql, args))
    End Function

    <Fact>
    Public Sub VehicleIsAddedWithOwnerAndOperatorFromNames()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Vehicles = OpenUsageVehicles(True)
                            ' The id is read before any save, so the VEH_ID shown for the new
                            ' vehicle is the key the final query looks up.
                            Dim id As String = f.VEH_IDTextBox.Text
                            Assert.NotEqual("", id)
                            f.VEH_LICnumTextBox.Text = "ABC123"
                            f.VEH_LICstateComboBox.Text = "IA"
                            f.VEH_MakeComboBox.Text = "Ford"
                            f.VEH_ModelComboBox.Text = "F150"
                            PickName("Doe")
                            f.btnNameInsert.PerformClick()
                            Assert.Equal("Doe,John Q", f.VEH_OwnerTextBox.Text)
                            ' btnSame copies the owner into Other Operator. btnNameInsert2 then
                            ' replaces it, so the saved row must show Roe rather than Doe.
                            f.btnSame.PerformClick()
                            Assert.Equal("Doe,John Q", f.VEH_OtherOperatorTextBox.Text)
                            PickName("Roe")
                            f.btnNameInsert2.PerformClick()
                            Assert.Equal("Roe,Jane A", f.VEH_OtherOperatorTextBox.Text)
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            ' No save button was clicked in this test, so this row was written by
                            ' Exit. The row also carries USE_ID u1.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM vehicles WHERE VEH_ID = ? AND USE_ID = 'u1' AND VEH_LICnum = 'ABC123' AND VEH_Make = 'Ford' AND VEH_Owner = 'Doe,John Q' AND VEH_OtherOperator = 'Roe,Jane A'", id))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub VehicleIsDeletedAndAllVehiclesListsTheRest()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Vehicles = OpenUsageVehicles(True)
                            Dim id As String = f.VEH_IDTextBox.Text
                            f.VEH_LICnumTextBox.Text = "ABC123"
                            ' Each licence number is saved before moving on, so the count of 2
                            ' covers both rows.
                            f.VehiclesBindingNavigatorSaveItem.PerformClick()
                            f.btnNewVeh.PerformClick()
                            f.VEH_LICnumTextBox.Text = "XYZ789"
                            f.VehiclesBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(2, Count("SELECT COUNT(*) FROM vehicles WHERE USE_ID = 'u1'"))
                            ' Find gives the index of the row with the first vehicle's VEH_ID.
                            ' Moving Position there makes ABC123 the one deleted and keeps XYZ789.
                            f.VehiclesBindingSource.Position = f.VehiclesBindingSource.Find("VEH_ID", id)
                            ' The Yes answer is set up before Delete is clicked, so the delete
                            ' goes ahead.
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDelete.PerformClick()
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM vehicles WHERE VEH_ID = ?", id))
                            ' K9Main's All Vehicles lists every vehicle, with additions disabled.
                            For Each u As Form In TestSupport.OpenForms().Where(Function(x) TypeOf x Is UseForm OrElse TypeOf x Is Usage)
                                u.Dispose()
                            Next
                            main.mnuAlllVehicles.PerformClick()
                            TestSupport.Pump()
                            Dim all As Vehicles = WaitFor(Of Vehicles)()
                            ' The table started empty and one of the two vehicles was deleted, so
                            ' listing every vehicle gives exactly one row, XYZ789.
                            Assert.Equal(1, all.VehiclesBindingSource.Count)
                            Assert.Equal("XYZ789", all.VEH_LICnumTextBox.Text)
                            Assert.False(all.btnNewVeh.Enabled)
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheOnlyVehicleIsDeleted()
        TestSupport.Run(Sub()
                            Start()
                            ' Deleting the last vehicle leaves the binding source empty. The test
                            ' expects Delete and Exit to then leave the table empty with no error
                            ' shown.
                            Dim f As Vehicles = OpenUsageVehicles(True)
                            f.VEH_LICnumTextBox.Text = "ABC123"
                            f.VehiclesBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM vehicles"))
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDelete.PerformClick()
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM vehicles"))
                            NoErrors()
                        End Sub)
    End Sub

    <Fact>
    Public Sub FileIsAttachedToAVehicle()
        TestSupport.Run(Sub()
                            Start()
                            Dim f As Vehicles = OpenUsageVehicles(True)
                            Dim id As String = f.VEH_IDTextBox.Text
                            f.VEH_LICnumTextBox.Text = "ABC123"
                            f.VehiclesBindingNavigatorSaveItem.PerformClick()
                            ' The file is written inside this test's own fresh data folder.
                            Dim doc As String = Path.Combine(dataDir, "photo.txt")
                            File.WriteAllText(doc, "plate")
                            ' Registered before btnPhotos is clicked. The handler adds the file,
                            ' accepts it and exits the viewer.
                            TestSupport.WhenShown(Of ImageViewer)(Sub(v)
                                                                     v.btnAddFile.PerformClick()
                                                                     v.txtFileName.Text = doc
                                                                     v.btnAccept.PerformClick()
                                                                     v.btnExit.PerformClick()
                                                                 End Sub)
                            f.btnPhotos.PerformClick()
                            ' The attachment is tied to the vehicle by Pic_Process 'Vehicle'
                            ' together with Pic_Misc holding its VEH_ID.
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM PicInfo WHERE Pic_Process = 'Vehicle' AND Pic_Misc = ?", id))
                            ' A vehicle added afterwards belongs to the same usage report.
                            f.btnNewVeh.PerformClick()
                            f.VEH_LICnumTextBox.Text = "XYZ789"
                            f.VehiclesBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(2, Count("SELECT COUNT(*) FROM vehicles WHERE USE_ID = 'u1'"))
                            NoErrors()
                        End Sub)
    End Sub

End Class
