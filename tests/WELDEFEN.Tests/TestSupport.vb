Imports System.IO
Imports System.Threading
Imports System.Collections.Concurrent
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared support for the tests: one UI thread for every form, a fresh copy of the program's
''' databases, the program's own login, and answers for the dialogs a job shows.
''' </summary>
Public Module TestSupport

    ''' <summary>The text of each message box (and the type name of each other dialog) shown since FreshData.</summary>
    Public ReadOnly Shown As New List(Of String)
    ''' <summary>The folder the build put the tests, the program and its databases in.</summary>
    Public ReadOnly BuildFolder As String = Path.GetDirectoryName(GetType(TestSupport).Assembly.Location)
    Private ReadOnly answers As New Queue(Of DialogResult)
    Private ReadOnly dialogActions As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private work As BlockingCollection(Of Action)
    Private uiThread As Thread
    Private watcher As System.Windows.Forms.Timer
    Private ReadOnly handling As New HashSet(Of Form)
    Private dialogFailure As Exception

    ''' <summary>Runs a test body on the one UI thread that holds every form, and rethrows its failure.</summary>
    Public Sub Run(ByVal body As Action)
        If uiThread Is Nothing Then
            Dim queue As New BlockingCollection(Of Action)
            work = queue
            uiThread = New Thread(Sub()
                                      For Each a As Action In queue.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            uiThread.IsBackground = True
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        work.Add(Sub()
                     Try
                         If watcher Is Nothing Then
                             watcher = New System.Windows.Forms.Timer With {.Interval = 50}
                             AddHandler watcher.Tick, AddressOf AnswerDialogs
                             watcher.Start()
                         End If
                         dialogFailure = Nothing
                         body()
                         If dialogFailure IsNot Nothing Then failure = dialogFailure
                     Catch ex As Exception
                         failure = ex
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(90)) Then
            ' leave the stuck thread behind; the next test starts on a new one
            uiThread = Nothing
            watcher = Nothing
            handling.Clear()
            Throw New TimeoutException("test body did not finish")
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Closes every open form, copies the built databases into a new temporary folder and points
    ''' the program's settings at it through Module1.setDefaultDbPaths. Returns the folder.
    ''' </summary>
    Public Function FreshData() As String
        For Each f As Form In OpenForms()
            If f.InvokeRequired Then Continue For
            f.Dispose()
        Next
        Shown.Clear()
        answers.Clear()
        dialogActions.Clear()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "weldefen-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(dir, "Pictures"))
        For Each db As String In {"WELDEFEN.mdb", "NameBase.mdb", "DailyLog.mdb", "K9Expense.mdb", "zipbase.mdb"}
            File.Copy(Path.Combine(BuildFolder, db), Path.Combine(dir, db))
        Next
        ' |DataDirectory| (the zip codes) is the build folder, as for the program itself.
        AppDomain.CurrentDomain.SetData("DataDirectory", BuildFolder)
        WELDEFEN.My.MySettings.Default.defaultDataRoot = dir
        WELDEFEN.Module1.setDefaultDbPaths()
        Return dir
    End Function

    ''' <summary>Logs in through the program's login form and returns the main window it opens.</summary>
    Public Function Login(ByVal user As String, ByVal pass As String) As WELDEFEN.K9Main
        Dim splash As WELDEFEN.SplashScreen1 = WELDEFEN.My.MyProject.Forms.SplashScreen1
        splash.Show()
        Pump()
        splash.Acct_UsernameComboBox.Text = user
        splash.Acct_PassTextBox.Text = pass
        splash.btnLogin.PerformClick()
        Pump()
        Return WELDEFEN.My.MyProject.Forms.K9Main
    End Function

    ''' <summary>Queues the answers for the next message boxes, in order.</summary>
    Public Sub Answer(ByVal ParamArray results As DialogResult())
        For Each r As DialogResult In results
            answers.Enqueue(r)
        Next
    End Sub

    ''' <summary>Runs action on the next dialog of type T once it is shown modally.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        dialogActions.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) action(CType(f, T))))
    End Sub

    ''' <summary>Lets queued window messages and timers run.</summary>
    Public Sub Pump(Optional ByVal times As Integer = 10)
        For i As Integer = 1 To times
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Presses a key in a control as the user does: Mono's key-down message, posted to its window.</summary>
    Public Sub PressKey(ByVal c As Control, ByVal key As Keys)
        Post(c, &H100, New IntPtr(key), IntPtr.Zero)
    End Sub

    ''' <summary>Clicks a cell of a grid as the user does: Mono's mouse-down and mouse-up messages, posted to its window.</summary>
    Public Sub ClickCell(ByVal g As DataGridView, ByVal row As Integer, ByVal column As Integer)
        Dim cell As System.Drawing.Rectangle = g.GetCellDisplayRectangle(column, row, False)
        Dim at As New IntPtr(((cell.Y + 3) << 16) Or (cell.X + 3))
        Post(g, &H201, New IntPtr(1), at)
        Post(g, &H202, IntPtr.Zero, at)
    End Sub

    Private Sub Post(ByVal c As Control, ByVal message As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr)
        Dim post = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethods(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters().Length = 4)
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(post.GetParameters()(1).ParameterType, message), wParam, lParam})
        Pump()
    End Sub

    ''' <summary>Types an item into a grid's empty last row as a user does: a click on that row, then keys.</summary>
    Public Sub TypeInLastRow(ByVal g As DataGridView, ByVal text As String)
        g.CurrentCell = g.Rows(g.NewRowIndex).Cells(0)
        g.BeginEdit(True)
        g.EditingControl.Text = text
    End Sub

    ''' <summary>Waits for a form of type T to be shown and returns the last one opened.</summary>
    Public Function WaitFor(Of T As Form)() As T
        For i As Integer = 1 To 300
            Dim f As T = OpenForms().OfType(Of T)().LastOrDefault()
            If f IsNot Nothing AndAlso f.Visible AndAlso Not f.IsDisposed Then Return f
            Pump(1)
        Next
        Throw New Exception(GetType(T).Name & " did not open; shown: " & String.Join(" | ", Shown))
    End Function

    ''' <summary>Fails if any message box shown since FreshData reported an error.</summary>
    Public Sub NoErrors()
        Assert.Empty(Shown.Where(Function(s) s.Contains("error")))
    End Sub

    ''' <summary>Counts with a query on a database file of the data folder.</summary>
    Public Function Count(ByVal dbFile As String, ByVal sql As String, ByVal ParamArray args As Object()) As Integer
        Return CInt(Query(dbFile, sql, args))
    End Function

    ''' <summary>Reads one value back from a database file of the data folder.</summary>
    Public Function Query(ByVal dbFile As String, ByVal sql As String, ByVal ParamArray args As Object()) As Object
        Using cn As New SqliteConnection("Data Source=" & dbFile)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                For Each a As Object In args
                    cmd.Parameters.Add(New SqliteParameter With {.Value = a})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Function OpenForms() As List(Of Form)
        Dim list As New List(Of Form)
        For Each f As Form In Application.OpenForms
            list.Add(f)
        Next
        Return list
    End Function

    ''' <summary>
    ''' Answers the topmost modal dialog: a message box takes the next queued answer (or its default
    ''' button), another dialog runs its registered action (or is cancelled). Each is recorded in Shown.
    ''' </summary>
    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        If sender IsNot watcher Then Return
        Dim forms As List(Of Form) = OpenForms()
        For i As Integer = forms.Count - 1 To 0 Step -1
            Dim f As Form = forms(i)
            If f.InvokeRequired Then Continue For
            If Not f.Modal OrElse Not f.Visible Then Continue For
            If handling.Contains(f) Then Exit For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text As Object = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Shown.Add(CStr(text))
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            Else
                Dim k As Integer = dialogActions.FindIndex(Function(p) p.Key.IsInstanceOfType(f))
                If k >= 0 Then
                    Dim act As Action(Of Form) = dialogActions(k).Value
                    dialogActions.RemoveAt(k)
                    handling.Add(f)
                    ' run from the dialog's message loop, not inside this tick, so that a dialog
                    ' the action opens is answered by a later tick
                    f.BeginInvoke(New MethodInvoker(Sub()
                                                        Try
                                                            act(f)
                                                        Catch ex As Exception
                                                            dialogFailure = ex
                                                            f.DialogResult = DialogResult.Cancel
                                                        Finally
                                                            handling.Remove(f)
                                                        End Try
                                                    End Sub))
                Else
                    Shown.Add(f.GetType().Name)
                    f.DialogResult = DialogResult.Cancel
                End If
            End If
            Exit For
        Next
    End Sub

End Module
