Imports System.IO

''' <summary>The start: the login, the main window's screens, log off and exit.</summary>
Public Class StartTests

    <Fact>
    Public Sub LoginOpensMainWindowUnregistered()
        Run(Sub()
                FreshData()
                Dim main As WELDEFEN.K9Main = Login("admin", "9999")
                Assert.True(main.Visible)
                ' Index 3 of AgyInfo holds the logged-in user's full name after a successful
                ' login, and index 4 is checked here only against the literal "3".
                Assert.Equal("Administrator", WELDEFEN.Module1.AgyInfo(3))
                Assert.Equal("3", WELDEFEN.Module1.AgyInfo(4))
                ' an unregistered copy: the DEMO notice is shown and the purchase item offered
                Assert.Equal("NO", WELDEFEN.Module1.AgyInfo(7))
                Assert.Contains("DEMOInfo", Shown)
                Assert.True(main.mnuSpecialOffers.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefused()
        Run(Sub()
                FreshData()
                Dim main As WELDEFEN.K9Main = Login("admin", "1234")
                Assert.False(main.Visible)
                ' Shown is searched for any entry containing "not correct", so the refusal message
                ' can vary around that phrase.
                Assert.Contains(Shown, Function(t) t.Contains("not correct"))
                ' On a refused password the login screen stays up and the main window stays
                ' hidden.
                Assert.True(WELDEFEN.My.MyProject.Forms.SplashScreen1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ButtonsAndMenusOpenTheirScreens()
        Run(Sub()
                FreshData()
                Dim main As WELDEFEN.K9Main = Login("admin", "9999")
                ' each: the control a user clicks, the screen it opens, and that screen's exit button
                Dim opens As New List(Of Tuple(Of ToolStripItem, Type, String)) From {
                    Tuple.Create(CType(main.mnuUsage, ToolStripItem), GetType(WELDEFEN.Usage), "btnExit"),
                    Tuple.Create(CType(main.mnuTng, ToolStripItem), GetType(WELDEFEN.Training), "btnExit"),
                    Tuple.Create(CType(main.mnuLog, ToolStripItem), GetType(WELDEFEN.DailyLog), "btnExit"),
                    Tuple.Create(CType(main.mnuMedical, ToolStripItem), GetType(WELDEFEN.Medical), "btnExit"),
                    Tuple.Create(CType(main.ExpenseLedgerToolStripMenuItem, ToolStripItem), GetType(WELDEFEN.Expenses), "btnClose"),
                    Tuple.Create(CType(main.mnuNameBase, ToolStripItem), GetType(WELDEFEN.Names), "btnExit")}
                ' Each entry is opened, checked and closed before the next one, so the main window
                ' must be back in its normal layout before the next click.
                For Each o In opens
                    o.Item1.PerformClick()
                    Pump()
                    Dim screen As Form = main.ActiveMdiChild
                    Assert.IsType(o.Item2, screen)
                    ' the screen has the window to itself while it is open, and gives it back on exit
                    Assert.True(main.Panel1.Width = 0 And Not main.MnuStripMain.Visible, o.Item2.Name)
                    ' The exit button is found by property name through reflection; if the name is
                    ' wrong, GetProperty returns Nothing and GetValue throws, which fails the
                    ' test.
                    Dim exitButton As Object = screen.GetType().GetProperty(o.Item3, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(screen)
                    exitButton.PerformClick()
                    Pump()
                    ' Either closing (disposed) or hiding the screen counts as exiting.
                    Assert.True(screen.IsDisposed Or Not screen.Visible, o.Item2.Name)
                    Assert.True(main.Panel1.Width = 200 And main.MnuStripMain.Visible, o.Item2.Name)
                Next
                ' The toolbar's training button is checked separately because it opens Training by
                ' a path other than the menu item.
                main.btnTraining.PerformClick()
                Pump()
                Assert.IsType(Of WELDEFEN.Training)(main.ActiveMdiChild)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogOffReturnsToLoginAndExitBacksUp()
        Run(Sub()
                ' FreshData returns the data folder, which this test reuses as the parent of the
                ' backup folder.
                Dim dir As String = FreshData()
                Dim main As WELDEFEN.K9Main = Login("admin", "9999")
                main.LogOffToolStripMenuItem.PerformClick()
                Pump()
                Assert.False(main.Visible)
                Assert.True(WELDEFEN.My.MyProject.Forms.SplashScreen1.Visible)
                ' A second login after log off must succeed, so log off leaves the program able to
                ' log in again.
                main = Login("admin", "9999")
                Dim backup As String = Path.Combine(dir, "backup")
                WELDEFEN.My.MySettings.Default.BackupPath = backup
                WELDEFEN.My.MySettings.Default.BackupOnShutdown = True
                Try
                    main.btnExit.PerformClick()
                    Pump()
                    ' On shutdown the database copy is expected under a "Manual Backup" subfolder
                    ' of the configured backup path.
                    Assert.True(File.Exists(Path.Combine(backup, "Manual Backup", "WELDEFEN.mdb")))
                    Assert.False(main.Visible)
                Finally
                    ' The shutdown flag is reset in Finally so a failing assertion does not leave
                    ' backups switched on for later tests.
                    WELDEFEN.My.MySettings.Default.BackupOnShutdown = False
                End Try
            End Sub)
    End Sub

End Class
