Partial Public Class K9Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Today's reminders found by checkReminders, shown by the View Reminders link.
    ''' </summary>
    Private reminderText As String = ""

#Region "InfoBar, reminders and backup"

    ''' <summary>
    ''' Shows the InfoBar's topic list, its title and the Full Screen link.
    ''' </summary>
    Private Sub showInfoBar()
        ' Makes the same three controls visible that HideInfoBar hides, and the link text is set
        ' to name the opposite state, so the two methods must be kept in step when a control is
        ' added to the InfoBar.
        Try
            Me.lstInfoBar.Visible = True
            Me.Label1.Visible = True
            Me.InfoBarFullScreen.Visible = True
            Me.lnkView.Text = "Hide InfoBar"
        Catch ex As Exception
            ' The error is reported here and not rethrown, so a failure leaves the InfoBar in
            ' whatever partial state it reached. Most handlers below follow the same pattern.
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The main window's own hide: Module1.hideInfoBar leaves full screen (all the other forms call
    ''' it when they open), then the topic list is folded away again.
    ''' </summary>
    Private Sub HideInfoBar()
        Try
            ' Runs before the controls are hidden. If it throws, the Catch is reached with the
            ' topic list still visible and the link still reading "Hide InfoBar".
            Module1.hideInfoBar()
            Me.lstInfoBar.Visible = False
            Me.Label1.Visible = False
            Me.InfoBarFullScreen.Visible = False
            Me.lnkView.Text = "View InfoBar"
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The InfoBar topics. Each text is a Case of lstInfoBar_SelectedValueChanged, character for
    ''' character, and the order is the index map of fillInfobarList (0 Main Menu ... 21 Training Aids).
    ''' </summary>
    Private Sub fillInfoBarListItems()
        Try
            ' Clearing first lets this run more than once without doubling the 32 topics.
            Me.lstInfoBar.Items.Clear()
            ' The texts are matched exactly, including the lower-case "report" in "Training report
            ' Listing" and the trailing space after "Case Notes". Changing the case or spacing of
            ' an entry here means its Case must change too.
            Me.lstInfoBar.Items.AddRange(New Object() {"General Information", "Usage Report", "Usage Acts", "Training Report", _
                "Training Acts", "Usage Report Listing", "Training report Listing", "Medical reports", "Expense Ledger", _
                "Certifications", "Resume Report", "Daily Log/Reminders", "Contacts Form", "Printing Basic Reports", _
                "Use of Force Report", "NamBase Information", "Usage Suspect Information", "Usage Vehicle Information", _
                "Arrests/Citations/Warnings", "K-9 Profiles", "User Profiles", "Training Aid Manager", "Backing up your Data", _
                "Visual Settings Options", "Agency Settings and Database Options", "Using USB Drives", _
                "For a multiple handler setup", "Exporting data from the USB drive to another database", _
                "Duplicating Training Records to other handlers", "Attaching Files in CYDERIA 2006", _
                "Using the Daily Log to track Case Notes ", "Bolo Entries"})
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Looks in the Daily Log for the user's reminders (entry types starting "Reminder") dated
    ''' today. When there are any, the View Reminders and Edit Reminders links appear.
    ''' </summary>
    Private Sub checkReminders()
        Try
            ' Reset on every call, so reminders from an earlier check never carry over. If no row
            ' qualifies, it stays empty and the links are hidden below.
            Me.reminderText = ""
            ConnectToLogDB()
            ' OleDb binds the ? placeholders by position, not by name. The two AddWithValue calls
            ' must stay in the order of the placeholders: user first, entry type second.
            Dim cmd As New OleDb.OleDbCommand("SELECT Log_Start, Log_Entry FROM Log WHERE Log_User = ? AND Log_EntryType LIKE ?", LogConnection)
            ' The same AgyInfo(3) value is used as myGuid for the user's own profile files.
            ' Appending "" turns a Nothing into an empty string, so the parameter always has a
            ' value.
            cmd.Parameters.AddWithValue("?", AgyInfo(3) & "")
            ' A prefix match: "Reminder", "Reminders" or "Reminder - call back" all qualify.
            ' "Daily Reminder" does not, because the text must start with the word.
            cmd.Parameters.AddWithValue("?", "Reminder%")
            Dim reader As OleDb.OleDbDataReader = cmd.ExecuteReader()
            Do While reader.Read()
                ' The date is filtered here rather than in SQL, so every reminder of the user is
                ' read. IsDate skips null or non-date values before CDate could throw. Comparing
                ' .Date ignores the time: an entry starting at 2:30 PM today is kept, one at 11:59
                ' PM yesterday is not.
                If IsDate(reader("Log_Start")) AndAlso CDate(reader("Log_Start")).Date = Date.Today Then
                    ' Each reminder gets a bullet and is followed by doubleFeed, so the text ends
                    ' with a trailing separator after the last entry.
                    Me.reminderText &= "•" & reader("Log_Entry").ToString & doubleFeed
                End If
            Loop
            reader.Close()
            ' Closed here on success. The Finally below closes it again, which OleDbConnection
            ' allows without error, and also covers the path where ExecuteReader or Read throws.
            LogConnection.Close()
            ' Both links show only when at least one reminder matched today. Edit Reminders is
            ' wired to btnDailyLog_Click, so it opens the Daily Log.
            Me.lnkReminders.Visible = (Me.reminderText <> "")
            Me.lnkEditReminders.Visible = Me.lnkReminders.Visible
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If LogConnection IsNot Nothing Then LogConnection.Close()
        End Try
    End Sub

    Private Sub lnkReminders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReminders.Click
        Try
            ' Shows the text gathered by the last checkReminders run; nothing is queried again.
            ' Reminders added since then appear only after checkReminders runs again.
            Me.lblInfbarForm.Text = "Today's Reminders"
            Me.txtInfoBar.Text = Me.reminderText
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 'Request Secondary Backups Every 15 days' (AutoSecBackup): asks for a manual backup once the
    ''' last one is 15 days old or more.
    ''' </summary>
    Private Sub occasionalBackup()
        Try
            ' Compares the stored setting with now in whole days. A last backup 20 days old
            ' prompts (20 >= 15); one 14 days old does not.
            If DateDiff(DateInterval.Day, My.Settings.lastBackupPerformed, Date.Now) >= 15 Then
                Dim d9 As DialogResult = MessageBox.Show("Your last secondary backup was made 15 or more days ago. Would you like to perform a Manual Backup of your data to " & My.Settings.BackupPath & " now? This creates a secondary backup folder containing all of the data that you are currently connected to and overwrites the last manual backup performed. Click 'OK' to proceed", "Perform manual Backup?", MessageBoxButtons.OKCancel)
                ' Cancel leaves lastBackupPerformed untouched here, so the next call of this
                ' method asks again.
                If d9 = DialogResult.OK Then
                    manualBackup()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub InfoBarFullScreen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles InfoBarFullScreen.LinkClicked
        Try
            ' "Partial Screen" is undone by Module1.hideInfoBar, which every other form calls too.
            If Me.InfoBarFullScreen.Text = "Full Screen" Then
                ' Fill makes Panel2 take the whole client area of its container. The link's own
                ' text is the only record of which mode is active, so the literal "Full Screen"
                ' must match the designer text.
                Me.Panel2.Dock = DockStyle.Fill
                Me.InfoBarFullScreen.Text = "Partial Screen"
            Else
                Module1.hideInfoBar()
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lnkExpand_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkExpand.LinkClicked
        Try
            ' The links panel takes the menu buttons' room, and gives it back.
            If Me.lnkExpand.Text = "Expand Links" Then
                ' Panel1MinSize is the smallest the splitter allows, giving the second panel as
                ' much room as possible. The other branch puts the splitter back at 242 pixels.
                Me.SplitContainer2.SplitterDistance = Me.SplitContainer2.Panel1MinSize
                Me.lnkExpand.Text = "Collapse Links"
            Else
                Me.SplitContainer2.SplitterDistance = 242
                Me.lnkExpand.Text = "Expand Links"
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblDbLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDbLocations.Click
        ' Each click flips Panel4 between shown and hidden; no other state is kept.
        Me.Panel4.Visible = Not Me.Panel4.Visible
    End Sub

#End Region

#Region "Opening the screens"

    ''' <summary>
    ''' Opens a screen inside the main window with the menu panel and menu strip out of the way. The
    ''' screen's own exit puts them back.
    ''' </summary>
    Private Sub showScreen(ByVal screen As Form)
        ' Cursor.Current only lasts until the form next processes messages, so the wait cursor
        ' covers just the time spent building and showing the screen.
        Cursor.Current = Cursors.WaitCursor
        ' Width 0 hides the menu panel without removing it, so the screen's exit can restore it by
        ' giving the width back.
        Me.Panel1.Width = 0
        Me.MnuStripMain.Visible = False
        ' Setting MdiParent needs this window to be an MDI container; otherwise the assignment
        ' throws and the caller's Catch reports it.
        screen.MdiParent = Me
        ' Before Show: Mono raises Shown inside Show and takes no window state set until Show returns.
        screen.WindowState = FormWindowState.Maximized
        ' Show is modeless and returns at once, so the calling handler finishes while the screen
        ' stays open.
        screen.Show()
    End Sub

    Private Sub btnUsage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsage.Click, mnuUsage.Click
        Try
            ' Unlike most handlers here, the new Usage screen is not kept in a shared field.
            showScreen(New Usage)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnTraining_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTraining.Click, mnuTng.Click
        Try
            showScreen(New Training)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Three sources share this handler, and each click builds a fresh DailyLog that replaces
    ''' whatever frmDailyLog held before.
    ''' </summary>
    Private Sub btnDailyLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDailyLog.Click, mnuLog.Click, lnkEditReminders.LinkClicked
        Try
            frmDailyLog = New DailyLog
            showScreen(frmDailyLog)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnMedical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMedical.Click, mnuMedical.Click
        Try
            frmMedical = New Medical
            showScreen(frmMedical)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpenses.Click, ExpenseLedgerToolStripMenuItem.Click
        Try
            frmExpense = New Expenses
            showScreen(frmExpense)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCerts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerts.Click, mnuCerts.Click
        Try
            frmCerts = New CertForm
            showScreen(frmCerts)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResume.Click, mnuResume.Click
        Try
            frmResume = New ResumeForm
            showScreen(frmResume)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAllSuspects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAllSuspects.Click
        Try
            ' Any InfoPass but "Usage" lists every subject.
            InfoPass = "Main"
            ' The InfoPass value must be set before the form is created and shown, because
            ' Suspects reads it.
            frmSuspects = New Suspects
            showScreen(frmSuspects)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAlllVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAlllVehicles.Click
        Try
            ' Any InfoPass but the usage ones lists every vehicle.
            InfoPass = "Main"
            frmVehicles = New Vehicles
            showScreen(frmVehicles)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuNameBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNameBase.Click
        Try
            ' "Main" is the NameBase opened from here; its exit puts the menu back.
            InfoPass = "Main"
            frmNameLookup = New Names
            showScreen(frmNameLookup)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub QuickNameSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuickNameSearchToolStripMenuItem.Click
        Try
            ' InputBox returns an empty string both for Cancel and for an empty entry, so either
            ' one stops here without opening Names.
            Dim nameSearch As String = InputBox("Enter all or part of the name to search the NameBase for.", "Name Search")
            If nameSearch = "" Then Exit Sub
            ' Names lists the matches of txtNameSelect when it is shown with InfoPass "Main".
            InfoPass = "Main"
            frmNameLookup = New Names
            ' Filled before showScreen, so the search text is already in place when Names is shown
            ' with InfoPass "Main".
            frmNameLookup.txtNameSelect.Text = nameSearch
            showScreen(frmNameLookup)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuMyInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMyInfo.Click, UserSetupToolStripMenuItem.Click
        Try
            frmHandler = New Handlers
            showScreen(frmHandler)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PhotosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotosToolStripMenuItem.Click
        Try
            ' The files attached to the user's own profile, as the Files button of User Profiles shows them.
            currForm = "Handler"
            ' currForm and myGuid are the shared inputs ImageViewer works from; ShowDialog keeps
            ' this window blocked until the viewer closes.
            myGuid = AgyInfo(3)
            Dim mf As New ImageViewer
            mf.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub K9SetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9SetupToolStripMenuItem.Click
        Try
            ' Val gives 0 for text that is not numeric, so a missing or non-numeric level counts
            ' as below 2. Example: level "1" with the block on is denied; level "2", or any level
            ' with the block off, opens the form.
            If Val(AgyInfo(4)) < 2 And My.Settings.blockK9InfoAccess = True Then
                MessageBox.Show("Access to the K-9 Information form has been blocked for all non-supervisory users!", "**Access Denied**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                frmK9 = New K9info
                showScreen(frmK9)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AgencyInformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AgencyInformationToolStripMenuItem.Click
        Try
            ' Same rule as the K-9 form, with its own setting: only levels of 2 or more get past
            ' BlockAgencyLevel1.
            If Val(AgyInfo(4)) < 2 And My.Settings.BlockAgencyLevel1 = True Then
                MessageBox.Show("Access to the Agency Settings form has been blocked for all non-supervisory users!", "**Access Denied**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                showScreen(New AgencyInfo)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAidMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAidMan.Click
        Try
            ' Same supervisory check, controlled by blockAidManAccess.
            If Val(AgyInfo(4)) < 2 And My.Settings.blockAidManAccess = True Then
                MessageBox.Show("Access to the Training Manager has been blocked for all non-supervisory users!", "**Access Denied**", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Any Gpass but "tngActs" returns to the main menu on exit.
                Gpass = "Main"
                ' The status bar names the screen that is about to open.
                Me.lblStatus.Text = "Training Aid Manager."
                frmTngAids = New Aids
                showScreen(frmTngAids)
            End If
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuSelList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelList.Click
        Try
            ' An MDI child opened without showScreen: the menu panel and menu strip stay in place,
            ' and the window is not maximized.
            Dim myForm As New listMaint
            myForm.MdiParent = Me
            myForm.Show()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactsToolStripMenuItem.Click
        Try
            Dim myForm As New Contacts
            ' Modal and not an MDI child, so the main window waits until Contacts closes.
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ColorsAndFontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorsAndFontsToolStripMenuItem.Click
        Try
            Dim myForm As New VisualSettings
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FixFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixFormToolStripMenuItem.Click
        Try
            Dim myForm As New FixForm
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ImportNamesFromIADOTSuspCDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportNamesFromIADOTSuspCDToolStripMenuItem.Click
        Try
            Dim myForm As New CsvImport
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BoloPeople_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoloPeople.Click
        Try
            ' Kept in frmBolo, the same field the Bolo search below replaces.
            frmBolo = New Bolo
            showScreen(frmBolo)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBoloSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBoloSearch.Click
        Try
            ' An empty or cancelled entry is not rejected here; the screen still opens and the
            ' search runs with empty text.
            Dim nameSearch As String = InputBox("Enter all or part of the name to search the Bolo entries for.", "Bolo Search")
            frmBolo = New Bolo
            ' The form is shown before the search is started. PerformClick raises Click only on a
            ' button that can be selected, which needs the form visible.
            showScreen(frmBolo)
            frmBolo.txtSearch.Text = nameSearch
            frmBolo.btnSearch.PerformClick()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuSpecialOffers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSpecialOffers.Click
        Try
            Dim myForm As New DEMOInfo
            myForm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The web links, the manual and feedback open the web page window, titled with the caption.
    ''' </summary>
    Private Sub webLinks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkFleck.LinkClicked, lblNapwda.LinkClicked, lblUSPCA.LinkClicked, lnkBobsArticle.LinkClicked, lnkFieldRecord.LinkClicked, LinkLabel3.LinkClicked, lnkUpdates.LinkClicked, lnkManual.LinkClicked, TsUsersManual.Click, mnuFeedback.Click
        Try
            ' Ten links and menu items share this handler. sender is read late-bound through
            ' .Text, which both LinkLabel and ToolStripMenuItem provide.
            Cursor.Current = Cursors.WaitCursor
            Dim myForm As New WebForm
            ' Removing "&" strips mnemonic markers, so a caption such as "&Feedback" becomes
            ' "Feedback" in both the title and the status bar.
            myForm.Text = "CYDERIA 2006 INFORMATION - " & Replace(sender.Text, "&", "")
            Me.lblStatus.Text = Replace(sender.Text, "&", "")
            ' Show(Me) makes this window the owner, so the web page window stays above it and
            ' minimizes with it, while remaining modeless.
            myForm.Show(Me)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Try
            Dim updates As String = "This copy was not installed with the ClickOnce Install, so it does not receive automatic updates."
            ' IsNetworkDeployed is true only when the running copy was launched through ClickOnce,
            ' which decides which of the two texts is shown.
            If System.Deployment.Application.ApplicationDeployment.IsNetworkDeployed Then
                updates = "This copy was installed with the ClickOnce Install and checks for updates each time it starts with an Internet connection."
            End If
            ' Combines the window title, the version label and the update text, separated by a
            ' line break and then doubleFeed.
            MessageBox.Show(Me.Text & vbCrLf & Me.lblStatusVersion.Text & doubleFeed & updates, "About CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Backup, tray, log off and exit"

    Private Sub PerformBackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformBackupToolStripMenuItem.Click
        ' Has no Try of its own, so an exception from manualBackup is not caught in this handler.
        manualBackup()
    End Sub

    Private Sub ShrinkToSystemTrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShrinkToSystemTrayToolStripMenuItem.Click
        Try
            ' The tray icon is made visible before the window hides, so there is always a way back
            ' through NotifyIcon1_DoubleClick.
            Me.NotifyIcon1.Visible = True
            Me.Hide()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick, RestoreCYDERIAToolStripMenuItem.Click
        Try
            Me.Show()
            ' Restores maximized, whatever state the window had before it went to the tray.
            Me.WindowState = FormWindowState.Maximized
            Me.NotifyIcon1.Visible = False
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LogOffToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOffToolStripMenuItem.Click
        Try
            ' The login is shown first, so it stays open when this window closes.
            My.Forms.SplashScreen1.Show()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click, btnExit.Click, ExitAndSaveToolStripMenuItem.Click
        Try
            ' 'Perform automatic backup on shutdown' (BackupOnShutdown) backs up before closing.
            If My.Settings.BackupOnShutdown = True Then
                ' The backup runs before Close. If it throws, the Catch reports it and Close is
                ' skipped, so the window stays open.
                manualBackup()
            End If
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("CYDERIA 2006 has encountered an error!-  " & ex.Message, "CYDERIA 2006", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
