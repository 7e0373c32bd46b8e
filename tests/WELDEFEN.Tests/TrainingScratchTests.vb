Imports System.Drawing
Imports System.IO
Imports WELDEFEN

Public Class TrainingScratchTests
    Private Shared dataDir As String
    Private Shared ReadOnly Property Db As String
        Get
            Return Path.Combine(dataDir, "WELDEFEN.mdb")
        End Get
    End Property

    Private Shared Function WaitFor(Of T As Form)() As T
        For i As Integer = 1 To 300
            Dim f As T = TestSupport.OpenForms().OfType(Of T)().LastOrDefault()
            If f IsNot Nothing AndAlso f.Visible Then Return f
            TestSupport.Pump(1)
        Next
        Throw New Exception(GetType(T).Name & " did not open; shown: " & String.Join(" | ", TestSupport.Shown))
    End Function

    Private Shared Sub Pick(ByVal item As String)
        TestSupport.WhenShown(Of LookUp)(Sub(l)
                                              l.ListBox1.SelectedItem = item
                                              l.btnAccept.PerformClick()
                                          End Sub)
    End Sub

    Private Shared Sub Seed(ByVal id As String, ByVal handler As String, ByVal k9 As String, ByVal type As String, ByVal day As Date)
        TestSupport.Query(Db, "INSERT INTO training (TNG_ID, TNG_Handler, TNG_K9, TNG_Type, TNG_Date, TNG_Start, TNG_Finish, TNG_TotalTime, TNG_District, TNG_Weather1, TNG_Weather2) VALUES (?, ?, ?, ?, ?, ?, ?, 2, 'North', 'Clear', 'Clear')", id, handler, k9, type, day.ToString("yyyy-MM-dd HH:mm:ss"), day.AddHours(9).ToString("yyyy-MM-dd HH:mm:ss"), day.AddHours(11).ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    Private Shared Function OpenList(ByVal user As String, ByVal pass As String) As Training
        For i As Integer = 19 To 22
            Module1.AgyInfo(i) = Nothing
        Next
        Dim main As K9Main = TestSupport.Login(user, pass)
        main.btnTraining.PerformClick()
        TestSupport.Pump()
        Return WaitFor(Of Training)()
    End Function

    Const A1 As String = "aaaaaaaa-1111-0000-0000-000000000000"
    Const S1 As String = "ssssssss-1111-0000-0000-000000000000"
    Private Shared Sub SeedAll()
        dataDir = TestSupport.FreshData()
        TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Smith', 'smith', '1234', '2', 'Ace')")
        TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Jones', 'jones', '1234', '2', 'Ace')")
        TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
        Dim today As Date = Date.Today
        Seed(A1, "Administrator", "Rex", "Narcotics", today)
        Seed(S1, "Smith", "Ace", "Narcotics", today)
        TestSupport.Query(Db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type, TngAct_Date, TngAct_Amount) VALUES ('x1-000000000000000000000000000',?,'Find', ?, 1)", A1, today.ToString("yyyy-MM-dd HH:mm:ss"))
        TestSupport.Query(Db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type, TngAct_Date, TngAct_Amount) VALUES ('x2-000000000000000000000000000',?,'Hide', ?, 2)", A1, today.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub

    <Fact>
    Public Sub OpenTiming()
        TestSupport.Run(Sub()
                            SeedAll()
                            For k As Integer = 1 To 30
                                Seed("z" & k, "Administrator", "Rex", "Narcotics", Date.Today)
                            Next
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            For k As Integer = 1 To 3
                                Dim sw = Diagnostics.Stopwatch.StartNew()
                                main.btnTraining.PerformClick()
                                TestSupport.Pump()
                                Dim t As Training = WaitFor(Of Training)()
                                Console.WriteLine("TIME open " & sw.ElapsedMilliseconds & " rows " & t.TrainingBindingSource.Count)
                                t.btnExit.PerformClick()
                                TestSupport.Pump()
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub Misc()
        TestSupport.Run(Sub()
                            SeedAll()
                            AddHandler WELDEFEN.My.MyProject.Forms.K9Main.lstInfoBar.SelectedIndexChanged, Sub(o, ev)
                                                                                                       Console.WriteLine("IDX " & CType(o, ListBox).SelectedIndex & Environment.StackTrace.Substring(0, 1500))
                                                                                                   End Sub
                            Dim t As Training = OpenList("admin", "9999")
                            Dim main As K9Main = WELDEFEN.My.MyProject.Forms.K9Main
                            Console.WriteLine("infobar " & CStr(main.lstInfoBar.SelectedItem) & main.lstInfoBar.SelectedIndex & " / " & main.lblInfbarForm.Text & (Module1.frmK9Main Is main) & AgyInfo(18))
                            TestSupport.WhenShown(Of TngActList)(Sub(l)
                                                                     TestSupport.Pump()
                                                                     Console.WriteLine("actlist " & l.TrainingactsBindingSource.Count & " grid " & l.TrainingactsDataGridView.Rows.Count)
                                                                     l.btnMaint.PerformClick()
                                                                     Console.WriteLine("maint " & l.txtResults.Text)
                                                                     l.btnExit.PerformClick()
                                                                 End Sub)
                            t.TrainingActMaintenanceToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("acts " & CStr(TestSupport.Query(Db, "SELECT group_concat(TngAct_Type || ':' || ifnull(TngAct_Hgt,'-') || ':' || ifnull(TngAct_WgtLbs,'-') || ':' || ifnull(TngAct_SearchEval,'-')) FROM trainingacts")))
                            TestSupport.Shown.Clear()
                            t.mnuAllSelectedYear.PerformClick()
                            Console.WriteLine("year " & t.TrainingBindingSource.Count)
                            t.mnuTngSummary.PerformClick()
                            Console.WriteLine("report " & t.DsTngReport.DataTable1.Rows.Count & " shown " & String.Join(" / ", TestSupport.Shown))
                            t.btnPreview.PerformClick()
                            t.TrainingDataGridView.CurrentCell = t.TrainingDataGridView.Rows(0).Cells(0)
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            t = WaitFor(Of Training)()
                            Console.WriteLine("back " & t.TrainingBindingSource.Count & " mode " & AgyInfo(19) & " 2nd " & t.cboSecondList.Text & " shown " & String.Join(" / ", TestSupport.Shown))
                            t.btnExit.PerformClick()
                            TestSupport.Pump()
                            Console.WriteLine("exit " & t.IsDisposed & " panel " & main.Panel1.Width & " menu " & main.MnuStripMain.Visible & " " & main.mnuView.Enabled & " status " & main.lblStatus.Text)
                        End Sub)
    End Sub

    <Fact>
    Public Sub Visual()
        TestSupport.Run(Sub()
                            dataDir = TestSupport.FreshData()
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            TestSupport.WhenShown(Of VisualSettings)(Sub(v)
                                                                         TestSupport.Pump()
                                                                         Console.WriteLine("grid rows " & v.ZIPCODESDataGridView.Rows.Count & " shown " & String.Join(" / ", TestSupport.Shown))
                                                                         TestSupport.WhenShown(Of Form)(Sub(dlg)
                                                                                                            Console.WriteLine("dlg " & dlg.GetType().FullName)
                                                                                                            v.ColorDialog1.Color = Color.Red
                                                                                                            dlg.DialogResult = DialogResult.OK
                                                                                                        End Sub)
                                                                         v.btnCellColor.PerformClick()
                                                                         Console.WriteLine("cell " & WELDEFEN.My.MySettings.Default.GridDefaultBackColor.ToString() & " grid " & v.ZIPCODESDataGridView.RowsDefaultCellStyle.BackColor.ToString() & " panel " & v.Panel2.BackColor.ToString())
                                                                         TestSupport.WhenShown(Of Form)(Sub(dlg)
                                                                                                            Console.WriteLine("dlg " & dlg.GetType().FullName)
                                                                                                            v.FontDialog1.Font = New Font("Arial", 12, FontStyle.Bold)
                                                                                                            dlg.DialogResult = DialogResult.OK
                                                                                                        End Sub)
                                                                         v.btnTxtInfoBarFont.PerformClick()
                                                                         Console.WriteLine("font " & WELDEFEN.My.MySettings.Default.txtInfoBarFont.ToString() & " infobar " & main.txtInfoBar.Font.ToString())
                                                                         TestSupport.WhenShown(Of Form)(Sub(dlg)
                                                                                                            v.ColorDialog1.Color = Color.Green
                                                                                                            dlg.DialogResult = DialogResult.OK
                                                                                                        End Sub)
                                                                         v.btnInfoPanelColor.PerformClick()
                                                                         Console.WriteLine("panel " & WELDEFEN.My.MySettings.Default.InfoBarPanelColor.ToString() & " alpha " & main.ColorWithAlpha9.Color.ToString())
                                                                         v.btnRestColors.PerformClick()
                                                                         Console.WriteLine("reset " & WELDEFEN.My.MySettings.Default.GridDefaultBackColor.ToString() & " " & WELDEFEN.My.MySettings.Default.txtInfoBarFont.ToString() & " " & main.txtInfoBar.Font.ToString() & " " & WELDEFEN.My.MySettings.Default.InfoBarPanelColor.ToString())
                                                                         v.Close()
                                                                     End Sub)
                            main.ColorsAndFontsToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown) & " infobar " & main.lblInfbarForm.Text)
                            TestSupport.Shown.Clear()
                            TestSupport.Query(Db, "ALTER TABLE Bolo DROP COLUMN Bolo_Reason")
                            TestSupport.Query(Db, "ALTER TABLE Bolo DROP COLUMN Bolo_Notes")
                            TestSupport.WhenShown(Of FixForm)(Sub(fx)
                                                                  fx.TextBox1.Text = "123"
                                                                  fx.btnUnlock.PerformClick()
                                                                  Console.WriteLine("bolo enabled " & fx.btnBolo.Enabled)
                                                                  fx.TextBox1.Text = "17893"
                                                                  fx.btnUnlock.PerformClick()
                                                                  Console.WriteLine("bolo enabled " & fx.btnBolo.Enabled)
                                                                  fx.btnBolo.PerformClick()
                                                                  Console.WriteLine("bolo enabled " & fx.btnBolo.Enabled)
                                                                  fx.Close()
                                                              End Sub)
                            main.FixFormToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("cols " & CStr(TestSupport.Query(Db, "SELECT group_concat(name) FROM pragma_table_info('Bolo')")) & " | " & CStr(TestSupport.Query(Db, "SELECT group_concat(name) FROM pragma_table_info('usageacts')")))
                            TestSupport.Shown.Clear()
                            main.lnkManual.Visible = True
                            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.lnkManual, {New LinkLabelLinkClickedEventArgs(main.lnkManual.Links(0))})
                            TestSupport.Pump()
                            Dim w As WebForm = TestSupport.OpenForms().OfType(Of WebForm)().FirstOrDefault()
                            Console.WriteLine("web " & (w IsNot Nothing) & " " & If(w Is Nothing, "", w.Text & " url " & CStr(If(w.WebBrowser1.Url Is Nothing, "-", w.WebBrowser1.Url.ToString()))) & " status " & main.lblStatus.Text)
                            If w IsNot Nothing Then
                                w.btnWebPrint.PerformClick()
                                Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                                w.btnExitWeb.PerformClick()
                                Console.WriteLine("closed " & w.IsDisposed & " status " & main.lblStatus.Text)
                            End If
                        End Sub)
    End Sub

    <Fact>
    Public Sub AidsAdd()
        TestSupport.Run(Sub()
                            SeedAll()
                            TestSupport.Query(Db, "INSERT INTO aidtypes (Aidtype_ID, aidtype) VALUES ('1', 'Marijuana')")
                            TestSupport.Query(Db, "INSERT INTO trainingaids (TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_WgtUnit) VALUES ('M-1', 'Marijuana', 500, 'GM(S)')")
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            main.mnuAidMan.PerformClick()
                            TestSupport.Pump()
                            Dim aid As Aids = WaitFor(Of Aids)()
                            Console.WriteLine("aids " & aid.TrainingaidsBindingSource.Count & " pos " & aid.TrainingaidsBindingSource.Position & " id " & aid.TngAids_IDTextBox.Text & " grid " & aid.TrainingaidsDataGridView.Rows.Count)
                            aid.btnNewAid.PerformClick()
                            Console.WriteLine("aids " & aid.TrainingaidsBindingSource.Count & " pos " & aid.TrainingaidsBindingSource.Position & " id " & aid.TngAids_IDTextBox.Text & " grid " & aid.TrainingaidsDataGridView.Rows.Count)
                            aid.TngAids_IDTextBox.Text = "M-2"
                            Pick("Marijuana")
                            aid.TngAids_TypeTextBox.Focus()
                            TestSupport.Pump()
                            Console.WriteLine("aids " & aid.TrainingaidsBindingSource.Count & " pos " & aid.TrainingaidsBindingSource.Position & " id " & aid.TngAids_IDTextBox.Text & " grid " & aid.TrainingaidsDataGridView.Rows.Count)
                            aid.btnExit.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine(" aids " & CStr(TestSupport.Query(Db, "SELECT group_concat(TngAids_ID || ':' || ifnull(TngAids_Type, '-')) FROM trainingaids")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub Acts()
        TestSupport.Run(Sub()
                            SeedAll()
                            TestSupport.Query(Db, "INSERT INTO trainingtypes (TngTypes_Type) VALUES ('Narcotic find')")
                            TestSupport.Query(Db, "INSERT INTO Unittable (unittype) VALUES ('Box')")
                            TestSupport.Query(Db, "INSERT INTO hideloc (hidelocsel) VALUES ('Car trunk')")
                            TestSupport.Query(Db, "INSERT INTO aggressacts (aggressionaction) VALUES ('Good')")
                            TestSupport.Query(Db, "INSERT INTO aidtypes (Aidtype_ID, aidtype) VALUES ('1', 'Marijuana')")
                            TestSupport.Query(Db, "INSERT INTO trainingaids (TngAids_ID, TngAids_Type, TngAids_Wgt, TngAids_WgtUnit) VALUES ('M-1', 'Marijuana', 500, 'GM(S)')")
                            Dim t As Training = OpenList("admin", "9999")
                            For Each r As DataGridViewRow In t.TrainingDataGridView.Rows
                                If r.Cells("TNGIDDataGridViewTextBoxColumn").Value = A1 Then t.TrainingDataGridView.CurrentCell = r.Cells(0)
                            Next
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                            TestSupport.Pump()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            Console.WriteLine("form " & f.TNG_IDTextBox.Text & " acts " & f.TrainingactsBindingSource.Count & " tng " & f.TrainingBindingSource.Count & " save " & f.TrainingBindingNavigatorSaveItem.Enabled & " new " & f.btnNewAct.Enabled & " vis " & f.Visible & " " & Module1.FirstSave & " " & AgyInfo(3) & "/" & f.TNG_HandlerTextBox.Text)
                            TestSupport.WhenShown(Of TngActs)(Sub(a)
                                                                  TestSupport.Pump()
                                                                  Console.WriteLine("acts shown " & a.TrainingactsBindingSource.Count & " aids " & a.TngAct_PerformanceComboBox.Items.Count)
                                                                  a.btnNewAct.PerformClick()
                                                                  Console.WriteLine("new " & a.TrainingactsBindingSource.Count & " tng " & a.TNG_IDTextBox.Text & " date " & a.TngAct_DateTextBox.Text)
                                                                  Pick("Narcotic find")
                                                                  a.TngAct_TypeTextBox.Focus()
                                                                  TestSupport.Pump()
                                                                  Pick("Box")
                                                                  a.TngAct_UnitTextBox.Focus()
                                                                  TestSupport.Pump()
                                                                  Pick("Car trunk")
                                                                  a.TngAct_HideLocTextBox.Focus()
                                                                  TestSupport.Pump()
                                                                  Pick("Good")
                                                                  a.TngAct_EngProperlyTextBox.Focus()
                                                                  TestSupport.Pump()
                                                                  Console.WriteLine("picked " & a.TngAct_TypeTextBox.Text & "|" & a.TngAct_UnitTextBox.Text & "|" & a.TngAct_HideLocTextBox.Text & "|" & a.TngAct_EngProperlyTextBox.Text)
                                                                  a.TngAct_PerformanceComboBox.SelectedItem = "M-1"
                                                                  TestSupport.Pump()
                                                                  Console.WriteLine("aid " & a.TngAct_WgtTextBox.Text & " " & a.TngAct_WgtUnitComboBox.Text & " lbs " & a.TngAct_WgtLbsTextBox.Text)
                                                                  TestSupport.WhenShown(Of Aids)(Sub(aid)
                                                                                                     TestSupport.Pump()
                                                                                                     Console.WriteLine("aids " & aid.TrainingaidsBindingSource.Count)
                                                                                                     aid.btnNewAid.PerformClick()
                                                                                                     aid.TngAids_IDTextBox.Text = "M-2"
                                                                                                     Pick("Marijuana")
                                                                                                     aid.TngAids_TypeTextBox.Focus()
                                                                                                     TestSupport.Pump()
                                                                                                     aid.btnExit.PerformClick()
                                                                                                 End Sub)
                                                                  a.btnManageAids.PerformClick()
                                                                  Console.WriteLine("aids after " & a.TngAct_PerformanceComboBox.Items.Count & " shown " & String.Join(" / ", TestSupport.Shown))
                                                                  a.btnExit.PerformClick()
                                                              End Sub)
                            f.TabControl1.SelectedTab = f.TabPage2
                            TestSupport.Pump()
                            f.btnNewAct.PerformClick()
                            Console.WriteLine("status " & WELDEFEN.My.MyProject.Forms.K9Main.lblStatus.Text & " | " & f.ErrorProvider1.GetError(f.TNG_DateTextBox) & f.ErrorProvider1.GetError(f.TNG_Weather1TextBox) & " grid " & f.TrainingactsDataGridView.Rows.Count)
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("acts " & CStr(TestSupport.Query(Db, "SELECT group_concat(TngAct_Type || ':' || TngAct_Unit || ':' || TngAct_HideLoc || ':' || ifnull(TngAct_EngProperly,'-') || ':' || ifnull(TngAct_Performance,'-') || ':' || ifnull(TngAct_WgtLbs,'-') || ':' || TngAct_Date) FROM trainingacts WHERE TNG_ID = ?", A1)) & " aids " & CStr(TestSupport.Query(Db, "SELECT group_concat(TngAids_ID || ':' || ifnull(TngAids_Type, '-')) FROM trainingaids")) & " actpresent " & CStr(TestSupport.Query(Db, "SELECT TNG_ActPresent FROM training WHERE TNG_ID = ?", A1)))
                        End Sub)
    End Sub

    <Fact>
    Public Sub DupGrid2()
        TestSupport.Run(Sub()
                            SeedAll()
                            Dim t As Training = OpenList("admin", "9999")
                            Dim d As New TrainingDuplicate
                            AddHandler d.HandlerinfoBindingSource.ListChanged, Sub(o, ev)
                                                                                   Console.WriteLine("LC " & ev.ListChangedType.ToString() & " " & ev.NewIndex & " cnt " & d.HandlerinfoBindingSource.Count & " grid " & d.HandlerinfoDataGridView.Rows.Count)
                                                                                   If ev.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso ev.NewIndex = 3 Then Console.WriteLine(Environment.StackTrace)
                                                                               End Sub
                            AddHandler d.HandlerinfoDataGridView.DataError, Sub(o, ev)
                                                                                Console.WriteLine("DE " & ev.Exception.Message)
                                                                            End Sub
                            TestSupport.WhenShown(Of TrainingDuplicate)(Sub(dd)
                                                                            Console.WriteLine("dup rows " & dd.HandlerinfoDataGridView.Rows.Count & " bs " & dd.HandlerinfoBindingSource.Count & " add " & dd.HandlerinfoDataGridView.AllowUserToAddRows)
                                                                            dd.Close()
                                                                        End Sub)
                            d.ShowDialog()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                        End Sub)
    End Sub

    <Fact>
    Public Sub DupGrid()
        TestSupport.Run(Sub()
                            SeedAll()
                            Dim t As Training = OpenList("admin", "9999")
                            AddHandler AppDomain.CurrentDomain.FirstChanceException, Sub(o, ev)
                                                                                        If ev.Exception.Message.Contains("ImageConverter") Or ev.Exception.Message.Contains("nulls") Then Console.WriteLine("FIRST: " & ev.Exception.Message & Environment.StackTrace)
                                                                                    End Sub
                            Dim d0 As New TrainingDuplicate
                            d0.HandlerinfoTableAdapter.Connection.ConnectionString = WELDEFEN.My.MySettings.Default.K9ConnString
                            Try
                                d0.HandlerinfoTableAdapter.Fill(d0.WELDEFENDataSet.handlerinfo)
                            Catch ex As Exception
                                Console.WriteLine(ex.ToString())
                            End Try
                            TestSupport.WhenShown(Of TrainingDuplicate)(Sub(d)
                                                                            Console.WriteLine("dup rows " & d.HandlerinfoDataGridView.Rows.Count & " bs " & d.HandlerinfoBindingSource.Count)
                                                                            Try
                                                                                d.HandlerinfoTableAdapter.Fill(d.WELDEFENDataSet.handlerinfo)
                                                                            Catch ex As Exception
                                                                                Console.WriteLine(ex.ToString())
                                                                            End Try
                                                                            Console.WriteLine("dup rows " & d.HandlerinfoDataGridView.Rows.Count & " bs " & d.HandlerinfoBindingSource.Count)
                                                                            d.Close()
                                                                        End Sub)
                            t.DuplicateThisRecordToMultipleHanToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                        End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRights()
        TestSupport.Run(Sub()
                            SeedAll()
                            Dim t As Training = OpenList("smith", "1234")
                            Console.WriteLine("smith list " & t.TrainingBindingSource.Count)
                            t.mnuAllShowAll.PerformClick()
                            Console.WriteLine("all " & t.TrainingBindingSource.Count & " cur " & t.TrainingDataGridView.CurrentRow.Cells("TNGIDDataGridViewTextBoxColumn").Value)
                            For Each r As DataGridViewRow In t.TrainingDataGridView.Rows
                                If r.Cells("TNGIDDataGridViewTextBoxColumn").Value = A1 Then t.TrainingDataGridView.CurrentCell = r.Cells(1)
                            Next
                            TestSupport.Answer(DialogResult.Yes)
                            t.btnDelete.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown) & " db " & CStr(TestSupport.Query(Db, "SELECT COUNT(*) FROM training")))
                            TestSupport.Shown.Clear()
                            For Each r As DataGridViewRow In t.TrainingDataGridView.Rows
                                If r.Cells("TNGIDDataGridViewTextBoxColumn").Value = S1 Then t.TrainingDataGridView.CurrentCell = r.Cells(1)
                            Next
                            TestSupport.Answer(DialogResult.Yes)
                            t.btnDelete.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown) & " db " & CStr(TestSupport.Query(Db, "SELECT COUNT(*) FROM training")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub OpenAndDuplicate()
        TestSupport.Run(Sub()
                            SeedAll()
                            Dim t As Training = OpenList("admin", "9999")
                            Console.WriteLine("grid disp " & t.TrainingDataGridView.IsDisposed & " vis " & t.Visible & " created " & t.TrainingDataGridView.IsHandleCreated)
                            t.TrainingDataGridView.CurrentCell = t.TrainingDataGridView.Rows(0).Cells(2)
                            TestSupport.WhenShown(Of TrainingDuplicate)(Sub(d)
                                                                            Console.WriteLine("dup rows " & d.HandlerinfoDataGridView.Rows.Count)
                                                                            For Each r As DataGridViewRow In d.HandlerinfoDataGridView.Rows
                                                                                Console.WriteLine(" h " & r.Cells("DataGridViewTextBoxColumn1").Value)
                                                                                If r.Cells("DataGridViewTextBoxColumn1").Value <> "Administrator" Then r.Cells("SelectHandler").Value = True
                                                                            Next
                                                                            d.btnDuplicate.PerformClick()
                                                                            Console.WriteLine("results: " & d.txtDupResults.Text & " btn " & d.btnDuplicate.Text)
                                                                            d.btnDuplicate.PerformClick()
                                                                        End Sub)
                            Console.WriteLine("disp " & t.IsDisposed)
                            t.DuplicateThisRecordToMultipleHanToolStripMenuItem.PerformClick()
                            Console.WriteLine("disp " & t.IsDisposed)
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("tng " & CStr(TestSupport.Query(Db, "SELECT group_concat(TNG_Handler || ':' || TNG_Type || ':' || TNG_Date) FROM training")))
                            Console.WriteLine("acts " & CStr(TestSupport.Query(Db, "SELECT group_concat(t.TNG_Handler || ':' || a.TngAct_Type || ':' || a.TngAct_Date) FROM trainingacts a JOIN training t ON t.TNG_ID = a.TNG_ID")))
                            TestSupport.Shown.Clear()
                            t.TrainingActMaintenanceToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown) & t.IsDisposed)
                            Console.WriteLine("grid disp " & t.TrainingDataGridView.IsDisposed & " vis " & t.Visible & " created " & t.TrainingDataGridView.IsHandleCreated)
                            t.TrainingDataGridView.CurrentCell = t.TrainingDataGridView.Rows(0).Cells(2)
                            Dim main As K9Main = WELDEFEN.My.MyProject.Forms.K9Main
                            t.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(t.TrainingDataGridView, {EventArgs.Empty})
                        End Sub)
    End Sub

    <Fact>
    Public Sub Exports()
        TestSupport.Run(Sub()
                            SeedAll()
                            Dim home As String = Path.Combine(dataDir, "Home.mdb")
                            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BlankWELDEFEN.mdb"), home)
                            Dim ora As String = Path.Combine(dataDir, "Ora.db")
                            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "OracleStandIn.db"), ora)
                            WELDEFEN.My.MySettings.Default.K9ExternalDB = home
                            WELDEFEN.My.MySettings.Default.OrDsource = ora
                            WELDEFEN.My.MySettings.Default.OrUserId = "k9"
                            WELDEFEN.My.MySettings.Default.OrPass = "pw"
                            WELDEFEN.My.MySettings.Default.ShowOracleFunc = True
                            Dim t As Training = OpenList("admin", "9999")
                            TestSupport.Answer(DialogResult.OK)
                            t.ExportNewRecordsToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("home " & CStr(TestSupport.Query(home, "SELECT COUNT(*) FROM training")) & " acts " & CStr(TestSupport.Query(home, "SELECT COUNT(*) FROM trainingacts")))
                            TestSupport.Shown.Clear()
                            TestSupport.Answer(DialogResult.OK)
                            t.ExportToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("home " & CStr(TestSupport.Query(home, "SELECT COUNT(*) FROM training")) & " acts " & CStr(TestSupport.Query(home, "SELECT COUNT(*) FROM trainingacts")))
                            TestSupport.Shown.Clear()
                            t.btnSynchHome.PerformClick()
                            Console.WriteLine("ora visible " & t.ExportAndOverwriteAllToOracleToolStripMenuItem.Available)
                            TestSupport.Answer(DialogResult.OK)
                            t.ExportAndOverwriteAllToOracleToolStripMenuItem.PerformClick()
                            Console.WriteLine("shown " & String.Join(" / ", TestSupport.Shown))
                            Console.WriteLine("ora " & CStr(TestSupport.Query(ora, "SELECT count(*) || group_concat(TNG_ID || ':' || TNG_Date) FROM training")) & " acts " & CStr(TestSupport.Query(ora, "SELECT COUNT(*) FROM trainingacts")))
                            Console.WriteLine("local " & CStr(TestSupport.Query(Db, "SELECT group_concat(TNG_ID) FROM training")))
                        End Sub)
    End Sub

    <Fact>
    Public Sub Reports()
        TestSupport.Run(Sub()
                            dataDir = TestSupport.FreshData()
                            TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Smith', 'smith', '1234', '2', 'Ace')")
                            TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
                            Dim today As Date = Date.Today
                            Seed("a1", "Administrator", "Rex", "Narcotics", today)
                            Seed("a3", "Administrator", "Rex", "Narcotics", today.AddMonths(-1))
                            Seed("s1", "Smith", "Ace", "Narcotics", today)
                            TestSupport.Query(Db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type) VALUES ('x1','a1','Find')")
                            TestSupport.Query(Db, "INSERT INTO trainingacts (TngAct_ID, TNG_ID, TngAct_Type) VALUES ('x2','a1','Find')")
                            For i As Integer = 19 To 22
                                Module1.AgyInfo(i) = Nothing
                            Next
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            main.btnTraining.PerformClick()
                            TestSupport.Pump()
                            Dim t As Training = WaitFor(Of Training)()
                            Dim viewers() As Microsoft.Reporting.WinForms.ReportViewer = {t.ReportViewer1, t.ReportViewer2, t.ReportViewer3, t.ReportViewer4, t.ReportViewer5, t.ReportViewer6, t.ReportViewer7, t.ReportViewer8, t.ReportViewer9}
                            For Each m As ToolStripMenuItem In New ToolStripMenuItem() {t.mnuTngSummary, t.mnuTngTimeSummary, t.mnuTngTimeGrph, t.mnuTngActSummGrph, t.mnuTngActSummary, t.mnuTngActTotGraph, t.mnuTngPerform, t.TrainingOverallSummaryToolStripMenuItem, t.TrainingCompensationSummaryToolStripMenuItem}
                                TestSupport.Shown.Clear()
                                m.PerformClick()
                                TestSupport.Pump()
                                Dim line As String = m.Name & ": " & t.btnPreview.Text & " grid=" & t.TrainingDataGridView.Visible & " dt1=" & t.DsTngReport.DataTable1.Rows.Count
                                For Each v In viewers
                                    If v.Visible Then
                                        line &= " [" & v.Name
                                        For Each ds In v.LocalReport.DataSources
                                            Dim n As Integer = -1
                                            If TypeOf ds.Value Is BindingSource Then n = CType(ds.Value, BindingSource).Count
                                            If TypeOf ds.Value Is DataTable Then n = CType(ds.Value, DataTable).Rows.Count
                                            line &= " " & ds.Name & "=" & n
                                        Next
                                        line &= "]"
                                    End If
                                Next
                                Console.WriteLine(line & " | " & String.Join(" / ", TestSupport.Shown))
                                t.btnPreview.PerformClick()
                                TestSupport.Pump()
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub Filters()
        TestSupport.Run(Sub()
                            dataDir = TestSupport.FreshData()
                            TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
                            TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Ace')")
                            TestSupport.Query(Db, "INSERT INTO handlerinfo (Handler_Info, Acct_Username, Acct_Pass, Acct_Level, Handler_DefaultK9) VALUES ('Smith', 'smith', '1234', '2', 'Ace')")
                            TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
                            Dim today As Date = Date.Today
                            Seed("a1", "Administrator", "Rex", "Narcotics", today)
                            Seed("a2", "Administrator", "Rex", "Tracking", today.AddDays(-1 * (today.Day - 1)))
                            Seed("a3", "Administrator", "Rex", "Narcotics", today.AddMonths(-1))
                            Seed("a4", "Administrator", "Rex", "Narcotics", today.AddYears(-1))
                            Seed("s1", "Smith", "Ace", "Narcotics", today)
                            Seed("s2", "Smith", "Ace", "Tracking", today.AddMonths(-1))
                            For i As Integer = 19 To 22
                                Module1.AgyInfo(i) = Nothing
                            Next
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            main.btnTraining.PerformClick()
                            TestSupport.Pump()
                            Dim t As Training = WaitFor(Of Training)()
                            Console.WriteLine("start: " & t.TrainingBindingSource.Count & " | " & main.lblStatus.Text & " | " & t.lblTngMonth.Text & " " & t.lblLastMonth.Text & " " & t.lblTngYear.Text)
                            For Each m As ToolStripMenuItem In New ToolStripMenuItem() {t.mnuAllShowAll, t.mnuAllAllThisMonth, t.mnuAllSelectedMonth, t.mnuAllSelectedYear, t.ByTodaysDateToolStripMenuItem, t.mnuHandlerAll, t.mnuHandlerThisMonth, t.mnuHandlerSelMonth, t.mnuHandlerSelYear, t.mnuK9All, t.mnuK9ThisMonth, t.mnuK9SelMonth, t.mnuK9SelYear, t.mnuTypeAll, t.mnuTypeThisMonth, t.mnuTypeSelMonth, t.mnuTypeSelYear, t.subShowAllEnteredDate, t.SubEnteredDateSelHandler}
                                TestSupport.Shown.Clear()
                                main.lblStatus.Text = ""
                                m.PerformClick()
                                TestSupport.Pump()
                                Console.WriteLine(m.Name & ": " & t.TrainingBindingSource.Count & " | " & main.lblStatus.Text & " | sel=" & t.CboSelList.Text & "(" & t.CboSelList.Items.Count & ") 2nd=" & t.cboSecondList.Text & "(" & t.cboSecondList.Items.Count & ") 3rd=" & t.cboThirdlist.Text & " | " & String.Join(" / ", TestSupport.Shown) & " | " & AgyInfo(19) & "," & AgyInfo(20) & "," & AgyInfo(21) & "," & AgyInfo(22))
                            Next
                        End Sub)
    End Sub

    <Fact>
    Public Sub Explore()
        TestSupport.Run(Sub()
                            dataDir = TestSupport.FreshData()
                            TestSupport.Query(Db, "INSERT INTO k9info (K9_Name) VALUES ('Rex')")
                            TestSupport.Query(Db, "INSERT INTO sessiontype (sessiontype) VALUES ('Narcotics')")
                            TestSupport.Query(Db, "INSERT INTO districts (districtID) VALUES ('North')")
                            TestSupport.Query(Db, "INSERT INTO weather (weatherID, weathercond) VALUES ('1', 'Clear')")
                            TestSupport.Query(Db, "UPDATE handlerinfo SET Handler_DefaultK9 = 'Rex' WHERE Acct_Username = 'admin'")
                            For i As Integer = 19 To 22
                                Module1.AgyInfo(i) = Nothing
                            Next
                            Dim main As K9Main = TestSupport.Login("admin", "9999")
                            main.btnTraining.PerformClick()
                            TestSupport.Pump()
                            Dim t As Training = WaitFor(Of Training)()
                            Console.WriteLine("shown: " & String.Join(" | ", TestSupport.Shown))
                            Console.WriteLine("rows: " & t.TrainingBindingSource.Count & " status " & main.lblStatus.Text & " mode " & AgyInfo(19))
                            t.btnNewTng.PerformClick()
                            TestSupport.Pump()
                            Dim f As TngForm = WaitFor(Of TngForm)()
                            Pick("Narcotics")
                            f.TNG_TypeTextBox.Focus()
                            TestSupport.Pump()
                            Pick("North")
                            f.TNG_DistrictTextBox.Focus()
                            TestSupport.Pump()
                            f.TabControl1.SelectedTab = f.TabPage6
                            Pick("Clear")
                            f.TNG_Weather1TextBox.Focus()
                            TestSupport.Pump()
                            Pick("Clear")
                            f.TNG_Weather2TextBox.Focus()
                            TestSupport.Pump()
                            f.TabControl1.SelectedTab = f.TabPage1
                            Console.WriteLine("type " & f.TNG_TypeTextBox.Text & " k9 " & f.TNG_K9TextBox.Text & " h " & f.TNG_HandlerTextBox.Text)
                            f.btnExit.PerformClick()
                            TestSupport.Pump()
                            t = WaitFor(Of Training)()
                            Console.WriteLine("shown: " & String.Join(" | ", TestSupport.Shown))
                            Console.WriteLine("rows: " & t.TrainingBindingSource.Count & " db " & CStr(TestSupport.Query(Db, "SELECT COUNT(*) FROM training")))
                        End Sub)
    End Sub
End Class
