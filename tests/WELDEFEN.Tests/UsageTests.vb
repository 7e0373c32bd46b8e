Imports System.IO
Imports WELDEFEN

''' <summary>
''' The usage records: the Usage list (K9Main's Usage button) and the UseForm editor it opens.
''' </summary>
Public Class UsageTests

    Private Shared dataDir As String
    Private Shared main As K9Main

    Private Shared ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    ''' <summary>Fresh data with a K-9 and two usage types to pick, a second handler, and admin logged in.</summary>
    Private Shared Sub Start(Optional ByVal user As String = "admin", Optional ByVal pass As String = "9999")
        dataDir = TestSupport.FreshData()
        TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
        TestSupport.Query(Db, "INSERT INTO usagetypes (UseType_Type) VALUES ('Track')")
        TestSupport.Query(Db, "INSERT INTO usagetypes (UseType_Type) VALUES ('Building')")
        TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level) VALUES ('Smith', 'smith', '1234', '2')")
        TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
        ' A program start begins with no list filter chosen.
        For i As Integer = 19 To 22
            Module1.AgyInfo(i) = Nothing
        Next
        main = TestSupport.Login(user, pass)
    End Sub

    Private Shared Function WaitFor(Of T As Form)() As T
        For i As Integer = 1 To 300
            Dim f As T = TestSupport.OpenForms().OfType(Of T)().LastOrDefault()
            If f IsNot Nothing AndAlso f.Visible Then Return f
            TestSupport.Pump(1)
        Next
        Throw New Exception(GetType(T).Name & " did not open; shown: " & String.Join(" | ", TestSupport.Shown))
    End Function

    Private Shared Function OpenList() As Usage
        main.btnUsage.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of Usage)()
    End Function

    ''' <summary>Raises a protected On* event method of a control, as the user's click or key would.</summary>
    Private Shared Sub Raise(ByVal c As Object, ByVal onMethod As String)
        c.GetType().GetMethod(onMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        TestSupport.Pump()
    End Sub

    ''' <summary>Answers the next LookUp with the given item.</summary>
    Private Shared Sub Pick(ByVal item As String)
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
    End Sub

    ''' <summary>Puts a date and time through the editor's calendar panel, opened by the given button.</summary>
    Private Shared Sub Calendar(ByVal f As UseForm, ByVal btn As Button, ByVal day As Date, ByVal time As String)
        btn.PerformClick()
        f.MaskedTextBox1.Text = day.ToShortDateString()
        f.MaskedTextBox2.Text = time
        f.BbtnOk.PerformClick()
    End Sub

    ''' <summary>
    ''' Enters a usage record from the list as a user does: New, type and K-9 from LookUp, the date
    ''' and the arrive and clear times from the calendar panel, then Close (save, back to the list).
    ''' </summary>
    Private Shared Function EnterRecord(ByVal type As String, ByVal day As Date, Optional ByVal handler As String = Nothing) As String
        Dim list As Usage = TestSupport.OpenForms().OfType(Of Usage)().LastOrDefault()
        If list Is Nothing Then list = OpenList()
        list.btnAddNewUsage.PerformClick()
        Dim f As UseForm = WaitFor(Of UseForm)()
        Pick(type)
        f.USE_TypeTextBox.Focus()
        TestSupport.Pump()
        Pick("Rex")
        f.USE_K9TextBox.Focus()
        TestSupport.Pump()
        If handler IsNot Nothing Then
            Pick(handler)
            f.USE_HandlerTextBox.Focus()
            TestSupport.Pump()
        End If
        Calendar(f, f.btnUdateCal, day, "09:30")
        Calendar(f, f.btnAtimeCal, day, "10:15")
        Calendar(f, f.btnCtimeCal, day, "12:45")
        f.cboUseAddress.Text = "1 Main St"
        Dim id As String = f.USE_IDTextBox.Text
        f.btnExit.PerformClick()
        TestSupport.Pump()
        WaitFor(Of Usage)()
        Return id
    End Function

    ''' <summary>A usage record put straight into the database (for the rule tests).</summary>
    Private Shared Sub Seed(ByVal id As String, ByVal handler As String, ByVal day As Date, Optional ByVal type As String = "Track")
        TestSupport.Query(Db, "INSERT INTO USEMain (USE_ID, USE_Handler, USE_K9, USE_Type, USE_Date, USE_TotTime) VALUES (?, ?, 'Rex', ?, ?, 1)", id, handler, type, day.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    ''' <summary>One value read back from WELDEFEN.mdb, as text ("" for a null).</summary>
    Private Shared Function Value(ByVal sql As String, ByVal ParamArray args As Object()) As String
        Dim v As Object = TestSupport.Query(Db, sql, args)
        Return If(TypeOf v Is DBNull, "", "" & v)
    End Function

    Private Shared Function Count(ByVal sql As String, ByVal ParamArray args As Object()) As Integer
        Return CInt(TestSupport.Query(Db, sql, args))
    End Function

    <Fact>
    Public Sub NewRecordIsSavedWithItsSumsAndALogEntry()
        TestSupport.Run(Sub()
                            Start()
                            Dim list As Usage = OpenList()
                            list.btnAddNewUsage.PerformClick()
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            Assert.Equal("Administrator", f.USE_HandlerTextBox.Text)
                            Pick("Track")
                            f.USE_TypeTextBox.Focus()
                            Pick("Rex")
                            f.USE_K9TextBox.Focus()
                            TestSupport.Pump()
                            Calendar(f, f.btnAtimeCal, Date.Today, "10:15")
                            Calendar(f, f.btnCtimeCal, Date.Today, "12:45")
                            f.TabControl1.SelectedTab = f.TabPage5
                            f.USE_BegMilesTextBox.Text = "100"
                            f.USE_EndMilesTextBox.Text = "142"
                            f.RbOffComp.Checked = True
                            Dim id As String = f.USE_IDTextBox.Text
                            f.UsageBindingNavigatorSaveItem.PerformClick()

                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ? AND USE_Type = 'Track' AND USE_K9 = 'Rex' AND USE_Handler = 'Administrator'", id))
                            Assert.Equal("2.5|2.5|42|2", Value("SELECT USE_TotTime || '|' || USE_CompTime || '|' || USE_TotMiles || '|' || USE_DutyStat FROM USEMain"))
                            Dim logDb As String = Path.Combine(dataDir, "DailyLog.mdb")
                            Assert.Equal("Performed K-9 Usage- Track", CStr(TestSupport.Query(logDb, "SELECT Log_Entry FROM Log WHERE Log_TngNum = ?", id)))
                            ' A second save is no first save: no second log entry.
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            Assert.Equal(1L, CLng(TestSupport.Query(logDb, "SELECT COUNT(*) FROM Log")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordOpensFromTheListAndSavesItsChanges()
        TestSupport.Run(Sub()
                            Start()
                            Dim id As String = EnterRecord("Track", Date.Today)
                            Dim list As Usage = WaitFor(Of Usage)()
                            Assert.Equal(1, list.USEMainDataGridView.Rows.Count)
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            Assert.Equal(id, f.USE_IDTextBox.Text)
                            Assert.Equal("Track", f.USE_TypeTextBox.Text)
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.USE_NarrativeTextBox.Text = "Tracked 300 yards to the suspect."
                            f.btnExit.PerformClick()
                            WaitFor(Of Usage)()
                            Assert.Equal("Tracked 300 yards to the suspect.", Value("SELECT USE_Narrative FROM USEMain WHERE USE_ID = ?", id))
                        End Sub)
    End Sub

    <Fact>
    Public Sub RecordIsDeletedFromTheListAndFromTheEditor()
        TestSupport.Run(Sub()
                            Start()
                            EnterRecord("Track", Date.Today)
                            Dim second As String = EnterRecord("Building", Date.Today)
                            Dim list As Usage = WaitFor(Of Usage)()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Dim doomed As String = CStr(list.USEMainDataGridView.CurrentRow.Cells("DataGridViewTextBoxColumn1").Value)
                            TestSupport.Answer(DialogResult.Yes)
                            list.btnDelUsage.PerformClick()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain WHERE USE_ID = ?", doomed))
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain"))

                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            TestSupport.Answer(DialogResult.Yes)
                            f.btnDeleteUsage.PerformClick()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheHandlerOrALevel3UserSavesOrDeletesARecord()
        TestSupport.Run(Sub()
                            ' Smith (level 2) sees the administrator's record but may neither change nor delete it.
                            Start("smith", "1234")
                            Seed("adm-1", "Administrator", Date.Today)
                            Dim list As Usage = OpenList()
                            list.mnuAllRecords.PerformClick()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            list.btnDelUsage.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("Deletion denied!"))
                            Raise(list.USEMainDataGridView, "OnDoubleClick")
                            Dim f As UseForm = WaitFor(Of UseForm)()
                            f.TabControl1.SelectedTab = f.TabPage3
                            f.USE_NarrativeTextBox.Text = "changed by Smith"
                            f.UsageBindingNavigatorSaveItem.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("The save action was cancelled."))
                            f.btnDeleteUsage.PerformClick()
                            Assert.Contains(TestSupport.Shown, Function(m) m.StartsWith("Deletion aborted! User not authorized."))
                            Assert.Equal(1, Count("SELECT COUNT(*) FROM USEMain WHERE USE_Narrative IS NULL"))

                            ' The level 3 administrator may delete Smith's record.
                            Start()
                            Seed("smith-1", "Smith", Date.Today)
                            list = OpenList()
                            list.mnuAllRecords.PerformClick()
                            list.USEMainDataGridView.CurrentCell = list.USEMainDataGridView.Rows(0).Cells(1)
                            TestSupport.Answer(DialogResult.Yes)
                            list.btnDelUsage.PerformClick()
                            Assert.Equal(0, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

    <Fact>
    Public Sub TheListFiltersByHandlerK9TypeAndDateWithItsCounts()
        TestSupport.Run(Sub()
                            Start()
                            Dim lastYear As Date = Date.Today.AddYears(-1)
                            EnterRecord("Track", Date.Today)
                            EnterRecord("Building", Date.Today)
                            EnterRecord("Track", Date.Today, "Smith")
                            EnterRecord("Track", lastYear)
                            Dim l As Usage = WaitFor(Of Usage)()
                            Dim rows As Func(Of Integer) = Function() l.USEMainDataGridView.Rows.Count
                            Dim thisMonth As String = Date.Today.Month & "-" & Date.Today.Year
                            ' The list opens on the user's own records, with his counts.
                            Assert.Equal(3, rows())
                            Assert.Equal("This Month- 2|This Year- 2|Last Month- 0", l.lblTngMonth.Text & "|" & l.lblTngYear.Text & "|" & l.lblLastMonth.Text)

                            l.mnuAllRecords.PerformClick() : Assert.Equal(4, rows())
                            l.mnuAllRecordsThisMonth.PerformClick() : Assert.Equal(3, rows())
                            l.mnuAllRecordsSelMonth.PerformClick() : Assert.Equal(3, rows())
                            l.cboSecondList.Text = lastYear.Month & "-" & lastYear.Year : Assert.Equal(1, rows())
                            l.mnuAllRecordeSelYear.PerformClick() : Assert.Equal(3, rows())
                            l.cboSecondList.Text = CStr(lastYear.Year) : Assert.Equal(1, rows())

                            l.SubShowAll.PerformClick() : Assert.Equal(3, rows())
                            l.CboSelList.SelectedItem = "Smith" : Assert.Equal(1, rows())
                            l.CboSelList.SelectedItem = "All Users" : Assert.Equal(4, rows())
                            l.subHandlerThisMonth.PerformClick() : Assert.Equal(2, rows())
                            l.subByHandlerSelMonth.PerformClick() : Assert.Equal(2, rows())
                            l.subByHandlerSelYear.PerformClick() : Assert.Equal(2, rows())
                            l.cboSecondList.SelectedItem = lastYear.Year : Assert.Equal(1, rows())

                            l.mnuK9ShowAll.PerformClick() : Assert.Equal(4, rows())
                            l.mnuK9ShoeThisMonth.PerformClick() : Assert.Equal(3, rows())
                            l.mnuK9ShowSelMonth.PerformClick() : l.cboSecondList.Text = thisMonth : Assert.Equal(3, rows())
                            l.mnuK9ShowSelYear.PerformClick() : l.cboSecondList.SelectedItem = lastYear.Year : Assert.Equal(1, rows())

                            l.mnuTypeShowAll.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(2, rows())
                            l.cboSecondList.SelectedItem = "All Users" : Assert.Equal(3, rows())
                            l.mnuTypeThisMonth.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboSecondList.SelectedItem = "All Users" : Assert.Equal(2, rows())
                            l.mnuTypeShowSelMonth.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboThirdList.SelectedItem = "All Users" : Assert.Equal(2, rows())
                            l.mnuTypeShowSelYear.PerformClick() : l.CboSelList.SelectedItem = "Track" : Assert.Equal(1, rows())
                            l.cboThirdList.SelectedItem = "All Users" : Assert.Equal(2, rows())

                            l.mmnuAllRecordsToday.PerformClick() : Assert.Equal(3, rows())
                            l.subEnteredDateAll.PerformClick() : l.cboSecondList.Text = lastYear.ToShortDateString() : Assert.Equal(1, rows())
                            l.subEnteredDateByHandler.PerformClick() : l.cboSecondList.Text = Date.Today.ToShortDateString() : Assert.Equal(2, rows())
                            l.CboSelList.SelectedItem = "Smith" : Assert.Equal(1, rows())

                            ' The filter chosen last is where the list opens next time.
                            l.btnExit.PerformClick()
                            l = OpenList()
                            Assert.Equal("Smith", l.CboSelList.Text)
                            Assert.Equal(1, rows())
                        End Sub)
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyKeepsTwentyRecords()
        TestSupport.Run(Sub()
                            Start()
                            For i As Integer = 1 To 20
                                Seed("demo-" & i, "Administrator", Date.Today)
                            Next
                            Dim list As Usage = OpenList()
                            list.btnAddNewUsage.PerformClick()
                            TestSupport.Pump()
                            Assert.Contains(TestSupport.Shown, Function(s) s.StartsWith("DEMO mode limits the number of entries"))
                            Assert.Empty(TestSupport.OpenForms().OfType(Of UseForm)())
                            Assert.Equal(20, Count("SELECT COUNT(*) FROM USEMain"))
                        End Sub)
    End Sub

End Class
