Partial Class K9Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(K9Main))
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.MnuStripMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ShrinkToSystemTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PerformBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportNamesFromIADOTSuspCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAllSuspects = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAlllVehicles = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMyInfo = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNameBase = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUsage = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTng = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLog = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMedical = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCerts = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuResume = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpenseLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhotosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.UserSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.K9SetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgencyInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAidMan = New System.Windows.Forms.ToolStripMenuItem
        Me.ColorsAndFontsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFeedback = New System.Windows.Forms.ToolStripMenuItem
        Me.QuickNameSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBolo = New System.Windows.Forms.ToolStripMenuItem
        Me.BoloPeople = New System.Windows.Forms.ToolStripMenuItem
        Me.btnBoloSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSpecialOffers = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TsUsersManual = New System.Windows.Forms.ToolStripDropDownButton
        Me.lblDbLocations = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblStatusVersion = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblStatusUser = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreCYDERIAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitAndSaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.AlphaGradientPanel1 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha9 = New BlueActivity.Controls.ColorWithAlpha
        Me.btnUsage = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnCerts = New System.Windows.Forms.Button
        Me.btnResume = New System.Windows.Forms.Button
        Me.btnExpenses = New System.Windows.Forms.Button
        Me.btnMedical = New System.Windows.Forms.Button
        Me.btnTraining = New System.Windows.Forms.Button
        Me.btnDailyLog = New System.Windows.Forms.Button
        Me.AlphaGradientPanel2 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha
        Me.lnkFleck = New System.Windows.Forms.LinkLabel
        Me.lblNapwda = New System.Windows.Forms.LinkLabel
        Me.lblUSPCA = New System.Windows.Forms.LinkLabel
        Me.lnkBobsArticle = New System.Windows.Forms.LinkLabel
        Me.lnkFieldRecord = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.lnkUpdates = New System.Windows.Forms.LinkLabel
        Me.lnkManual = New System.Windows.Forms.LinkLabel
        Me.lnkExpand = New System.Windows.Forms.LinkLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.lnkEditReminders = New System.Windows.Forms.LinkLabel
        Me.lnkReminders = New System.Windows.Forms.LinkLabel
        Me.AlphaGradientPanel3 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha
        Me.txtInfoBar = New System.Windows.Forms.RichTextBox
        Me.lblInfbarForm = New System.Windows.Forms.Label
        Me.InfoBarFullScreen = New System.Windows.Forms.LinkLabel
        Me.lnkView = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.AlphaGradientPanel4 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha
        Me.lstInfoBar = New System.Windows.Forms.ListBox
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.AlphaGradientPanel5 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha10 = New BlueActivity.Controls.ColorWithAlpha
        Me.LblMessage = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLocK9db = New System.Windows.Forms.Label
        Me.lblNameDb = New System.Windows.Forms.Label
        Me.lblExpense = New System.Windows.Forms.Label
        Me.lblLogDb = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FixFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuStripMain.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.AlphaGradientPanel1.SuspendLayout()
        Me.AlphaGradientPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.AlphaGradientPanel3.SuspendLayout()
        Me.AlphaGradientPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.AlphaGradientPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.CornflowerBlue
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.WhiteSmoke
        Me.ColorWithAlpha2.Parent = Nothing
        '
        'MnuStripMain
        '
        Me.MnuStripMain.AllowMerge = False
        Me.MnuStripMain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuTools, Me.mnuHelp, Me.QuickNameSearchToolStripMenuItem, Me.ContactsToolStripMenuItem, Me.mnuBolo, Me.mnuSpecialOffers})
        Me.MnuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.MnuStripMain.Name = "MnuStripMain"
        Me.MnuStripMain.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MnuStripMain.Size = New System.Drawing.Size(681, 24)
        Me.MnuStripMain.TabIndex = 1
        Me.MnuStripMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShrinkToSystemTrayToolStripMenuItem, Me.PerformBackupToolStripMenuItem, Me.ImportToolStripMenuItem, Me.LogOffToolStripMenuItem, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(39, 20)
        Me.mnuFile.Text = "&File"
        '
        'ShrinkToSystemTrayToolStripMenuItem
        '
        Me.ShrinkToSystemTrayToolStripMenuItem.Name = "ShrinkToSystemTrayToolStripMenuItem"
        Me.ShrinkToSystemTrayToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ShrinkToSystemTrayToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ShrinkToSystemTrayToolStripMenuItem.Text = "&Shrink to System Tray"
        '
        'PerformBackupToolStripMenuItem
        '
        Me.PerformBackupToolStripMenuItem.Name = "PerformBackupToolStripMenuItem"
        Me.PerformBackupToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.PerformBackupToolStripMenuItem.Text = "&Perform Manual Backup"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportNamesFromIADOTSuspCDToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ImportToolStripMenuItem.Text = "Import..."
        '
        'ImportNamesFromIADOTSuspCDToolStripMenuItem
        '
        Me.ImportNamesFromIADOTSuspCDToolStripMenuItem.Name = "ImportNamesFromIADOTSuspCDToolStripMenuItem"
        Me.ImportNamesFromIADOTSuspCDToolStripMenuItem.Size = New System.Drawing.Size(291, 22)
        Me.ImportNamesFromIADOTSuspCDToolStripMenuItem.Text = "Import Names From IA DOT Susp. CD"
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Image = My.Resources.Resources.eventlogFailureAudit
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.LogOffToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.LogOffToolStripMenuItem.Text = "Log Off"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(248, 22)
        Me.mnuExit.Text = "&Exit"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAllSuspects, Me.mnuAlllVehicles, Me.mnuMyInfo, Me.mnuNameBase, Me.mnuUsage, Me.mnuTng, Me.mnuLog, Me.mnuMedical, Me.mnuCerts, Me.mnuResume, Me.ExpenseLedgerToolStripMenuItem, Me.PhotosToolStripMenuItem})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(45, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuAllSuspects
        '
        Me.mnuAllSuspects.Name = "mnuAllSuspects"
        Me.mnuAllSuspects.Size = New System.Drawing.Size(208, 22)
        Me.mnuAllSuspects.Text = "All &Suspects"
        '
        'mnuAlllVehicles
        '
        Me.mnuAlllVehicles.Name = "mnuAlllVehicles"
        Me.mnuAlllVehicles.Size = New System.Drawing.Size(208, 22)
        Me.mnuAlllVehicles.Text = "All &Vehicles"
        '
        'mnuMyInfo
        '
        Me.mnuMyInfo.Name = "mnuMyInfo"
        Me.mnuMyInfo.Size = New System.Drawing.Size(208, 22)
        Me.mnuMyInfo.Text = "My User Info"
        '
        'mnuNameBase
        '
        Me.mnuNameBase.Name = "mnuNameBase"
        Me.mnuNameBase.Size = New System.Drawing.Size(208, 22)
        Me.mnuNameBase.Text = "LE NameBase Names"
        '
        'mnuUsage
        '
        Me.mnuUsage.Name = "mnuUsage"
        Me.mnuUsage.Size = New System.Drawing.Size(208, 22)
        Me.mnuUsage.Text = "Usage Reports"
        '
        'mnuTng
        '
        Me.mnuTng.Name = "mnuTng"
        Me.mnuTng.Size = New System.Drawing.Size(208, 22)
        Me.mnuTng.Text = "Training Reports"
        '
        'mnuLog
        '
        Me.mnuLog.Name = "mnuLog"
        Me.mnuLog.Size = New System.Drawing.Size(208, 22)
        Me.mnuLog.Text = "Daily Log/Reminders"
        '
        'mnuMedical
        '
        Me.mnuMedical.Name = "mnuMedical"
        Me.mnuMedical.Size = New System.Drawing.Size(208, 22)
        Me.mnuMedical.Text = "Medical Reports"
        '
        'mnuCerts
        '
        Me.mnuCerts.Name = "mnuCerts"
        Me.mnuCerts.Size = New System.Drawing.Size(208, 22)
        Me.mnuCerts.Text = "Certifications"
        '
        'mnuResume
        '
        Me.mnuResume.Name = "mnuResume"
        Me.mnuResume.Size = New System.Drawing.Size(208, 22)
        Me.mnuResume.Text = "Resume"
        '
        'ExpenseLedgerToolStripMenuItem
        '
        Me.ExpenseLedgerToolStripMenuItem.Name = "ExpenseLedgerToolStripMenuItem"
        Me.ExpenseLedgerToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExpenseLedgerToolStripMenuItem.Text = "Expense Ledger"
        '
        'PhotosToolStripMenuItem
        '
        Me.PhotosToolStripMenuItem.Image = My.Resources.Resources.AttachmentHS
        Me.PhotosToolStripMenuItem.Name = "PhotosToolStripMenuItem"
        Me.PhotosToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.PhotosToolStripMenuItem.Text = "Files"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSettings, Me.mnuSelList, Me.mnuAidMan, Me.ColorsAndFontsToolStripMenuItem, Me.FixFormToolStripMenuItem})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(50, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuSettings
        '
        Me.mnuSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserSetupToolStripMenuItem, Me.K9SetupToolStripMenuItem, Me.AgencyInformationToolStripMenuItem})
        Me.mnuSettings.Name = "mnuSettings"
        Me.mnuSettings.Size = New System.Drawing.Size(249, 22)
        Me.mnuSettings.Text = "&Settings..."
        '
        'UserSetupToolStripMenuItem
        '
        Me.UserSetupToolStripMenuItem.Name = "UserSetupToolStripMenuItem"
        Me.UserSetupToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.UserSetupToolStripMenuItem.Text = "&User setup"
        '
        'K9SetupToolStripMenuItem
        '
        Me.K9SetupToolStripMenuItem.Name = "K9SetupToolStripMenuItem"
        Me.K9SetupToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.K9SetupToolStripMenuItem.Text = "&K-9 Setup"
        '
        'AgencyInformationToolStripMenuItem
        '
        Me.AgencyInformationToolStripMenuItem.Name = "AgencyInformationToolStripMenuItem"
        Me.AgencyInformationToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AgencyInformationToolStripMenuItem.Text = "Agency Information"
        '
        'mnuSelList
        '
        Me.mnuSelList.Name = "mnuSelList"
        Me.mnuSelList.Size = New System.Drawing.Size(249, 22)
        Me.mnuSelList.Text = "Selection List &Maintenance"
        '
        'mnuAidMan
        '
        Me.mnuAidMan.Name = "mnuAidMan"
        Me.mnuAidMan.Size = New System.Drawing.Size(249, 22)
        Me.mnuAidMan.Text = "&Training Aid Manager"
        '
        'ColorsAndFontsToolStripMenuItem
        '
        Me.ColorsAndFontsToolStripMenuItem.Name = "ColorsAndFontsToolStripMenuItem"
        Me.ColorsAndFontsToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.ColorsAndFontsToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.ColorsAndFontsToolStripMenuItem.Text = "&Colors and Fonts"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout, Me.mnuFeedback})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(45, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(164, 22)
        Me.mnuAbout.Text = "&About"
        '
        'mnuFeedback
        '
        Me.mnuFeedback.Name = "mnuFeedback"
        Me.mnuFeedback.Size = New System.Drawing.Size(164, 22)
        Me.mnuFeedback.Text = "&Give Feedback"
        '
        'QuickNameSearchToolStripMenuItem
        '
        Me.QuickNameSearchToolStripMenuItem.Name = "QuickNameSearchToolStripMenuItem"
        Me.QuickNameSearchToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.QuickNameSearchToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.QuickNameSearchToolStripMenuItem.Text = "&Name Search"
        '
        'ContactsToolStripMenuItem
        '
        Me.ContactsToolStripMenuItem.Image = My.Resources.Resources.search4people
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.ContactsToolStripMenuItem.Text = "&Contacts"
        '
        'mnuBolo
        '
        Me.mnuBolo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoloPeople, Me.btnBoloSearch})
        Me.mnuBolo.ForeColor = System.Drawing.Color.Black
        Me.mnuBolo.Name = "mnuBolo"
        Me.mnuBolo.Size = New System.Drawing.Size(44, 20)
        Me.mnuBolo.Text = "&Bolo"
        '
        'BoloPeople
        '
        Me.BoloPeople.Name = "BoloPeople"
        Me.BoloPeople.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.BoloPeople.Size = New System.Drawing.Size(197, 22)
        Me.BoloPeople.Text = "Bolo People"
        '
        'btnBoloSearch
        '
        Me.btnBoloSearch.Name = "btnBoloSearch"
        Me.btnBoloSearch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.btnBoloSearch.Size = New System.Drawing.Size(197, 22)
        Me.btnBoloSearch.Text = "Bolo Search"
        '
        'mnuSpecialOffers
        '
        Me.mnuSpecialOffers.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.mnuSpecialOffers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuSpecialOffers.ForeColor = System.Drawing.Color.Blue
        Me.mnuSpecialOffers.Image = My.Resources.Resources.W95MBX04
        Me.mnuSpecialOffers.Name = "mnuSpecialOffers"
        Me.mnuSpecialOffers.Size = New System.Drawing.Size(196, 20)
        Me.mnuSpecialOffers.Text = "Click here for Purchase Info!"
        Me.mnuSpecialOffers.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TsUsersManual, Me.lblDbLocations, Me.lblStatusVersion, Me.lblStatusUser, Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 430)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(681, 25)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TsUsersManual
        '
        Me.TsUsersManual.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TsUsersManual.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TsUsersManual.ForeColor = System.Drawing.Color.Blue
        Me.TsUsersManual.Image = CType(resources.GetObject("TsUsersManual.Image"), System.Drawing.Image)
        Me.TsUsersManual.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TsUsersManual.Name = "TsUsersManual"
        Me.TsUsersManual.ShowDropDownArrow = False
        Me.TsUsersManual.Size = New System.Drawing.Size(108, 23)
        Me.TsUsersManual.Text = "User's Manual"
        '
        'lblDbLocations
        '
        Me.lblDbLocations.BackColor = System.Drawing.Color.Transparent
        Me.lblDbLocations.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblDbLocations.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDbLocations.ForeColor = System.Drawing.Color.Blue
        Me.lblDbLocations.Image = My.Resources.Resources.homenet
        Me.lblDbLocations.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lblDbLocations.Name = "lblDbLocations"
        Me.lblDbLocations.Size = New System.Drawing.Size(91, 20)
        Me.lblDbLocations.Text = "DB Locations"
        '
        'lblStatusVersion
        '
        Me.lblStatusVersion.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStatusVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusVersion.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblStatusVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusVersion.ForeColor = System.Drawing.Color.Blue
        Me.lblStatusVersion.Name = "lblStatusVersion"
        Me.lblStatusVersion.Size = New System.Drawing.Size(104, 20)
        Me.lblStatusVersion.Text = "Software Version: "
        Me.lblStatusVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStatusVersion.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'lblStatusUser
        '
        Me.lblStatusUser.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusUser.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblStatusUser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusUser.ForeColor = System.Drawing.Color.Blue
        Me.lblStatusUser.Name = "lblStatusUser"
        Me.lblStatusUser.Size = New System.Drawing.Size(37, 20)
        Me.lblStatusUser.Text = "User:"
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Blue
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(326, 20)
        Me.lblStatus.Spring = True
        Me.lblStatus.Text = "Welcome to CYDERIA 2006!"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreCYDERIAToolStripMenuItem, Me.ExitAndSaveToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(164, 48)
        '
        'RestoreCYDERIAToolStripMenuItem
        '
        Me.RestoreCYDERIAToolStripMenuItem.Name = "RestoreCYDERIAToolStripMenuItem"
        Me.RestoreCYDERIAToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.RestoreCYDERIAToolStripMenuItem.Text = "Restore CYDERIA"
        '
        'ExitAndSaveToolStripMenuItem
        '
        Me.ExitAndSaveToolStripMenuItem.Name = "ExitAndSaveToolStripMenuItem"
        Me.ExitAndSaveToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ExitAndSaveToolStripMenuItem.Text = "Exit and Save"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "NotifyIcon1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 406)
        Me.Panel1.TabIndex = 4
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(200, 406)
        Me.SplitContainer1.SplitterDistance = 53
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.K906GraySoft
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 53)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.AlphaGradientPanel1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.AlphaGradientPanel2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.lnkExpand)
        Me.SplitContainer2.Size = New System.Drawing.Size(200, 352)
        Me.SplitContainer2.SplitterDistance = 242
        Me.SplitContainer2.TabIndex = 0
        '
        'AlphaGradientPanel1
        '
        Me.AlphaGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel1.Border = True
        Me.AlphaGradientPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha9)
        Me.AlphaGradientPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnUsage)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnExit)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnCerts)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnResume)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnExpenses)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnMedical)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnTraining)
        Me.AlphaGradientPanel1.Controls.Add(Me.btnDailyLog)
        Me.AlphaGradientPanel1.CornerRadius = 20
        Me.AlphaGradientPanel1.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel1.Gradient = False
        Me.AlphaGradientPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel1.GradientOffset = 1.0!
        Me.AlphaGradientPanel1.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel1.Grayscale = False
        Me.AlphaGradientPanel1.Image = Nothing
        Me.AlphaGradientPanel1.ImageAlpha = 75
        Me.AlphaGradientPanel1.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel1.ImagePosition = CType(4, BlueActivity.Controls.ImagePosition)
        Me.AlphaGradientPanel1.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel1.Location = New System.Drawing.Point(12, 11)
        Me.AlphaGradientPanel1.Name = "AlphaGradientPanel1"
        Me.AlphaGradientPanel1.Rounded = True
        Me.AlphaGradientPanel1.Size = New System.Drawing.Size(177, 228)
        Me.AlphaGradientPanel1.TabIndex = 0
        '
        'ColorWithAlpha9
        '
        Me.ColorWithAlpha9.Alpha = 255
        Me.ColorWithAlpha9.Color = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.ColorWithAlpha9.Parent = Me.AlphaGradientPanel1
        '
        'btnUsage
        '
        Me.btnUsage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUsage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUsage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnUsage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsage.ForeColor = System.Drawing.Color.Black
        Me.btnUsage.Location = New System.Drawing.Point(15, 10)
        Me.btnUsage.Name = "btnUsage"
        Me.btnUsage.Size = New System.Drawing.Size(148, 24)
        Me.btnUsage.TabIndex = 10
        Me.btnUsage.Text = "Usage Reports"
        Me.btnUsage.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(15, 192)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(148, 24)
        Me.btnExit.TabIndex = 15
        Me.btnExit.Text = "Exit CYDERIA"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnCerts
        '
        Me.btnCerts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCerts.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCerts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCerts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerts.ForeColor = System.Drawing.Color.Black
        Me.btnCerts.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCerts.Location = New System.Drawing.Point(15, 166)
        Me.btnCerts.Name = "btnCerts"
        Me.btnCerts.Size = New System.Drawing.Size(148, 24)
        Me.btnCerts.TabIndex = 17
        Me.btnCerts.Text = "Certifications"
        Me.btnCerts.UseVisualStyleBackColor = False
        '
        'btnResume
        '
        Me.btnResume.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResume.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnResume.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnResume.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResume.ForeColor = System.Drawing.Color.Black
        Me.btnResume.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResume.Location = New System.Drawing.Point(15, 114)
        Me.btnResume.Name = "btnResume"
        Me.btnResume.Size = New System.Drawing.Size(148, 24)
        Me.btnResume.TabIndex = 14
        Me.btnResume.Text = "Resume"
        Me.btnResume.UseVisualStyleBackColor = False
        '
        'btnExpenses
        '
        Me.btnExpenses.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExpenses.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExpenses.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpenses.ForeColor = System.Drawing.Color.Black
        Me.btnExpenses.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExpenses.Location = New System.Drawing.Point(15, 140)
        Me.btnExpenses.Name = "btnExpenses"
        Me.btnExpenses.Size = New System.Drawing.Size(148, 24)
        Me.btnExpenses.TabIndex = 16
        Me.btnExpenses.Text = "Expense Ledger"
        Me.btnExpenses.UseVisualStyleBackColor = False
        '
        'btnMedical
        '
        Me.btnMedical.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMedical.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMedical.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMedical.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMedical.ForeColor = System.Drawing.Color.Black
        Me.btnMedical.Location = New System.Drawing.Point(15, 88)
        Me.btnMedical.Name = "btnMedical"
        Me.btnMedical.Size = New System.Drawing.Size(148, 24)
        Me.btnMedical.TabIndex = 13
        Me.btnMedical.Text = "Medical Reports"
        Me.btnMedical.UseVisualStyleBackColor = False
        '
        'btnTraining
        '
        Me.btnTraining.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTraining.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTraining.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTraining.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTraining.ForeColor = System.Drawing.Color.Black
        Me.btnTraining.Location = New System.Drawing.Point(15, 36)
        Me.btnTraining.Name = "btnTraining"
        Me.btnTraining.Size = New System.Drawing.Size(148, 24)
        Me.btnTraining.TabIndex = 11
        Me.btnTraining.Text = "Training Reports"
        Me.btnTraining.UseVisualStyleBackColor = False
        '
        'btnDailyLog
        '
        Me.btnDailyLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDailyLog.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDailyLog.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDailyLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDailyLog.ForeColor = System.Drawing.Color.Black
        Me.btnDailyLog.Location = New System.Drawing.Point(15, 62)
        Me.btnDailyLog.Name = "btnDailyLog"
        Me.btnDailyLog.Size = New System.Drawing.Size(148, 24)
        Me.btnDailyLog.TabIndex = 12
        Me.btnDailyLog.Text = "Daily Log/Reminders"
        Me.btnDailyLog.UseVisualStyleBackColor = False
        '
        'AlphaGradientPanel2
        '
        Me.AlphaGradientPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel2.AutoScroll = True
        Me.AlphaGradientPanel2.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel2.Border = True
        Me.AlphaGradientPanel2.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel2.Colors.Add(Me.ColorWithAlpha4)
        Me.AlphaGradientPanel2.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel2.Controls.Add(Me.lnkFleck)
        Me.AlphaGradientPanel2.Controls.Add(Me.lblNapwda)
        Me.AlphaGradientPanel2.Controls.Add(Me.lblUSPCA)
        Me.AlphaGradientPanel2.Controls.Add(Me.lnkBobsArticle)
        Me.AlphaGradientPanel2.Controls.Add(Me.lnkFieldRecord)
        Me.AlphaGradientPanel2.Controls.Add(Me.LinkLabel3)
        Me.AlphaGradientPanel2.Controls.Add(Me.lnkUpdates)
        Me.AlphaGradientPanel2.Controls.Add(Me.lnkManual)
        Me.AlphaGradientPanel2.CornerRadius = 20
        Me.AlphaGradientPanel2.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel2.Gradient = False
        Me.AlphaGradientPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel2.GradientOffset = 1.0!
        Me.AlphaGradientPanel2.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel2.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel2.Grayscale = False
        Me.AlphaGradientPanel2.Image = Nothing
        Me.AlphaGradientPanel2.ImageAlpha = 75
        Me.AlphaGradientPanel2.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel2.ImagePosition = CType(4, BlueActivity.Controls.ImagePosition)
        Me.AlphaGradientPanel2.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel2.Location = New System.Drawing.Point(10, 18)
        Me.AlphaGradientPanel2.Name = "AlphaGradientPanel2"
        Me.AlphaGradientPanel2.Rounded = True
        Me.AlphaGradientPanel2.Size = New System.Drawing.Size(179, 73)
        Me.AlphaGradientPanel2.TabIndex = 14
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.ColorWithAlpha4.Parent = Me.AlphaGradientPanel2
        '
        'lnkFleck
        '
        Me.lnkFleck.AutoSize = True
        Me.lnkFleck.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lnkFleck.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFleck.ForeColor = My.MySettings.Default.linksColor
        Me.lnkFleck.LinkColor = System.Drawing.Color.White
        Me.lnkFleck.Location = New System.Drawing.Point(22, 131)
        Me.lnkFleck.Name = "lnkFleck"
        Me.lnkFleck.Size = New System.Drawing.Size(124, 15)
        Me.lnkFleck.TabIndex = 17
        Me.lnkFleck.TabStop = True
        Me.lnkFleck.Text = "Canine Legal Update"
        '
        'lblNapwda
        '
        Me.lblNapwda.AutoSize = True
        Me.lblNapwda.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblNapwda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNapwda.ForeColor = My.MySettings.Default.linksColor
        Me.lblNapwda.LinkColor = System.Drawing.Color.White
        Me.lblNapwda.Location = New System.Drawing.Point(34, 113)
        Me.lblNapwda.Name = "lblNapwda"
        Me.lblNapwda.Size = New System.Drawing.Size(104, 15)
        Me.lblNapwda.TabIndex = 16
        Me.lblNapwda.TabStop = True
        Me.lblNapwda.Text = "NAPWDA website"
        '
        'lblUSPCA
        '
        Me.lblUSPCA.AutoSize = True
        Me.lblUSPCA.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblUSPCA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSPCA.ForeColor = My.MySettings.Default.linksColor
        Me.lblUSPCA.LinkColor = System.Drawing.Color.White
        Me.lblUSPCA.Location = New System.Drawing.Point(39, 95)
        Me.lblUSPCA.Name = "lblUSPCA"
        Me.lblUSPCA.Size = New System.Drawing.Size(96, 15)
        Me.lblUSPCA.TabIndex = 15
        Me.lblUSPCA.TabStop = True
        Me.lblUSPCA.Text = "USPCA Website"
        '
        'lnkBobsArticle
        '
        Me.lnkBobsArticle.AutoSize = True
        Me.lnkBobsArticle.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lnkBobsArticle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBobsArticle.ForeColor = My.MySettings.Default.linksColor
        Me.lnkBobsArticle.LinkColor = System.Drawing.Color.White
        Me.lnkBobsArticle.Location = New System.Drawing.Point(14, 77)
        Me.lnkBobsArticle.Name = "lnkBobsArticle"
        Me.lnkBobsArticle.Size = New System.Drawing.Size(140, 15)
        Me.lnkBobsArticle.TabIndex = 14
        Me.lnkBobsArticle.TabStop = True
        Me.lnkBobsArticle.Text = "About those K9 Records"
        '
        'lnkFieldRecord
        '
        Me.lnkFieldRecord.AutoSize = True
        Me.lnkFieldRecord.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lnkFieldRecord.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFieldRecord.ForeColor = My.MySettings.Default.linksColor
        Me.lnkFieldRecord.LinkColor = System.Drawing.Color.White
        Me.lnkFieldRecord.Location = New System.Drawing.Point(47, 60)
        Me.lnkFieldRecord.Name = "lnkFieldRecord"
        Me.lnkFieldRecord.Size = New System.Drawing.Size(77, 15)
        Me.lnkFieldRecord.TabIndex = 13
        Me.lnkFieldRecord.TabStop = True
        Me.lnkFieldRecord.Text = "Field Record"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LinkLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.ForeColor = My.MySettings.Default.linksColor
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(44, 7)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(88, 15)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Getting Started"
        '
        'lnkUpdates
        '
        Me.lnkUpdates.AutoSize = True
        Me.lnkUpdates.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lnkUpdates.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkUpdates.ForeColor = My.MySettings.Default.linksColor
        Me.lnkUpdates.LinkColor = System.Drawing.Color.White
        Me.lnkUpdates.Location = New System.Drawing.Point(20, 24)
        Me.lnkUpdates.Name = "lnkUpdates"
        Me.lnkUpdates.Size = New System.Drawing.Size(134, 15)
        Me.lnkUpdates.TabIndex = 9
        Me.lnkUpdates.TabStop = True
        Me.lnkUpdates.Text = "Software Update Notes"
        '
        'lnkManual
        '
        Me.lnkManual.AutoSize = True
        Me.lnkManual.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lnkManual.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkManual.ForeColor = My.MySettings.Default.linksColor
        Me.lnkManual.LinkColor = System.Drawing.Color.White
        Me.lnkManual.Location = New System.Drawing.Point(29, 42)
        Me.lnkManual.Name = "lnkManual"
        Me.lnkManual.Size = New System.Drawing.Size(114, 15)
        Me.lnkManual.TabIndex = 10
        Me.lnkManual.TabStop = True
        Me.lnkManual.Text = "User's Manual (pdf)"
        '
        'lnkExpand
        '
        Me.lnkExpand.AutoSize = True
        Me.lnkExpand.LinkColor = System.Drawing.Color.White
        Me.lnkExpand.Location = New System.Drawing.Point(12, 1)
        Me.lnkExpand.Name = "lnkExpand"
        Me.lnkExpand.Size = New System.Drawing.Size(71, 14)
        Me.lnkExpand.TabIndex = 13
        Me.lnkExpand.TabStop = True
        Me.lnkExpand.Text = "Expand Links"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Controls.Add(Me.SplitContainer3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(200, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(481, 125)
        Me.Panel2.TabIndex = 10
        Me.Panel2.Tag = "129, 166, 197"
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.lnkEditReminders)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lnkReminders)
        Me.SplitContainer3.Panel1.Controls.Add(Me.AlphaGradientPanel3)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lblInfbarForm)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.InfoBarFullScreen)
        Me.SplitContainer3.Panel2.Controls.Add(Me.lnkView)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer3.Panel2.Controls.Add(Me.AlphaGradientPanel4)
        Me.SplitContainer3.Size = New System.Drawing.Size(481, 125)
        Me.SplitContainer3.SplitterDistance = 255
        Me.SplitContainer3.TabIndex = 0
        '
        'lnkEditReminders
        '
        Me.lnkEditReminders.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkEditReminders.AutoSize = True
        Me.lnkEditReminders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEditReminders.LinkColor = System.Drawing.Color.White
        Me.lnkEditReminders.Location = New System.Drawing.Point(142, 105)
        Me.lnkEditReminders.Name = "lnkEditReminders"
        Me.lnkEditReminders.Size = New System.Drawing.Size(93, 15)
        Me.lnkEditReminders.TabIndex = 8
        Me.lnkEditReminders.TabStop = True
        Me.lnkEditReminders.Text = "Edit Reminders"
        Me.lnkEditReminders.Visible = False
        '
        'lnkReminders
        '
        Me.lnkReminders.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkReminders.AutoSize = True
        Me.lnkReminders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkReminders.LinkColor = System.Drawing.Color.White
        Me.lnkReminders.Location = New System.Drawing.Point(21, 104)
        Me.lnkReminders.Name = "lnkReminders"
        Me.lnkReminders.Size = New System.Drawing.Size(98, 15)
        Me.lnkReminders.TabIndex = 7
        Me.lnkReminders.TabStop = True
        Me.lnkReminders.Text = "View Reminders"
        Me.lnkReminders.Visible = False
        '
        'AlphaGradientPanel3
        '
        Me.AlphaGradientPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel3.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel3.Border = True
        Me.AlphaGradientPanel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel3.Colors.Add(Me.ColorWithAlpha5)
        Me.AlphaGradientPanel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel3.Controls.Add(Me.txtInfoBar)
        Me.AlphaGradientPanel3.CornerRadius = 20
        Me.AlphaGradientPanel3.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel3.Gradient = False
        Me.AlphaGradientPanel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel3.GradientOffset = 1.0!
        Me.AlphaGradientPanel3.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel3.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel3.Grayscale = False
        Me.AlphaGradientPanel3.Image = Nothing
        Me.AlphaGradientPanel3.ImageAlpha = 75
        Me.AlphaGradientPanel3.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel3.ImagePosition = CType(4, BlueActivity.Controls.ImagePosition)
        Me.AlphaGradientPanel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel3.Location = New System.Drawing.Point(9, 25)
        Me.AlphaGradientPanel3.Name = "AlphaGradientPanel3"
        Me.AlphaGradientPanel3.Rounded = True
        Me.AlphaGradientPanel3.Size = New System.Drawing.Size(237, 75)
        Me.AlphaGradientPanel3.TabIndex = 5
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.ColorWithAlpha5.Parent = Me.AlphaGradientPanel3
        '
        'txtInfoBar
        '
        Me.txtInfoBar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInfoBar.BackColor = System.Drawing.Color.White
        Me.txtInfoBar.ForeColor = System.Drawing.Color.Black
        Me.txtInfoBar.Location = New System.Drawing.Point(14, 7)
        Me.txtInfoBar.Name = "txtInfoBar"
        Me.txtInfoBar.ReadOnly = True
        Me.txtInfoBar.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtInfoBar.Size = New System.Drawing.Size(208, 62)
        Me.txtInfoBar.TabIndex = 0
        Me.txtInfoBar.Text = ""
        '
        'lblInfbarForm
        '
        Me.lblInfbarForm.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfbarForm.ForeColor = System.Drawing.Color.White
        Me.lblInfbarForm.Location = New System.Drawing.Point(20, 2)
        Me.lblInfbarForm.Name = "lblInfbarForm"
        Me.lblInfbarForm.Size = New System.Drawing.Size(232, 18)
        Me.lblInfbarForm.TabIndex = 2
        Me.lblInfbarForm.Text = "Main Menu "
        Me.lblInfbarForm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InfoBarFullScreen
        '
        Me.InfoBarFullScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InfoBarFullScreen.AutoSize = True
        Me.InfoBarFullScreen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBarFullScreen.LinkColor = System.Drawing.Color.White
        Me.InfoBarFullScreen.Location = New System.Drawing.Point(32, 2)
        Me.InfoBarFullScreen.Name = "InfoBarFullScreen"
        Me.InfoBarFullScreen.Size = New System.Drawing.Size(69, 15)
        Me.InfoBarFullScreen.TabIndex = 6
        Me.InfoBarFullScreen.TabStop = True
        Me.InfoBarFullScreen.Text = "Full Screen"
        Me.InfoBarFullScreen.Visible = False
        '
        'lnkView
        '
        Me.lnkView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkView.AutoSize = True
        Me.lnkView.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkView.LinkColor = System.Drawing.Color.White
        Me.lnkView.Location = New System.Drawing.Point(127, 2)
        Me.lnkView.Name = "lnkView"
        Me.lnkView.Size = New System.Drawing.Size(75, 15)
        Me.lnkView.TabIndex = 3
        Me.lnkView.TabStop = True
        Me.lnkView.Text = "View InfoBar"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "CYDERIA 2006 InfoBar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'AlphaGradientPanel4
        '
        Me.AlphaGradientPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AlphaGradientPanel4.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel4.Border = True
        Me.AlphaGradientPanel4.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel4.Colors.Add(Me.ColorWithAlpha6)
        Me.AlphaGradientPanel4.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel4.Controls.Add(Me.lstInfoBar)
        Me.AlphaGradientPanel4.CornerRadius = 20
        Me.AlphaGradientPanel4.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel4.Gradient = False
        Me.AlphaGradientPanel4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel4.GradientOffset = 1.0!
        Me.AlphaGradientPanel4.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel4.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel4.Grayscale = False
        Me.AlphaGradientPanel4.Image = Nothing
        Me.AlphaGradientPanel4.ImageAlpha = 75
        Me.AlphaGradientPanel4.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel4.ImagePosition = CType(4, BlueActivity.Controls.ImagePosition)
        Me.AlphaGradientPanel4.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel4.Location = New System.Drawing.Point(9, 25)
        Me.AlphaGradientPanel4.Name = "AlphaGradientPanel4"
        Me.AlphaGradientPanel4.Rounded = True
        Me.AlphaGradientPanel4.Size = New System.Drawing.Size(204, 75)
        Me.AlphaGradientPanel4.TabIndex = 5
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(197, Byte), Integer))
        Me.ColorWithAlpha6.Parent = Me.AlphaGradientPanel4
        '
        'lstInfoBar
        '
        Me.lstInfoBar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstInfoBar.BackColor = System.Drawing.Color.White
        Me.lstInfoBar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstInfoBar.ForeColor = System.Drawing.Color.Black
        Me.lstInfoBar.FormattingEnabled = True
        Me.lstInfoBar.ItemHeight = 15
        Me.lstInfoBar.Location = New System.Drawing.Point(12, 5)
        Me.lstInfoBar.Name = "lstInfoBar"
        Me.lstInfoBar.ScrollAlwaysVisible = True
        Me.lstInfoBar.Size = New System.Drawing.Size(181, 49)
        Me.lstInfoBar.TabIndex = 4
        Me.lstInfoBar.Visible = False
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha8.Parent = Nothing
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha7.Parent = Nothing
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.SystemColors.Control
        Me.ColorWithAlpha3.Parent = Nothing
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.AlphaGradientPanel5)
        Me.Panel3.Location = New System.Drawing.Point(472, 256)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 173)
        Me.Panel3.TabIndex = 12
        Me.Panel3.Visible = False
        '
        'AlphaGradientPanel5
        '
        Me.AlphaGradientPanel5.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel5.Border = True
        Me.AlphaGradientPanel5.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel5.Colors.Add(Me.ColorWithAlpha10)
        Me.AlphaGradientPanel5.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel5.Controls.Add(Me.LblMessage)
        Me.AlphaGradientPanel5.CornerRadius = 20
        Me.AlphaGradientPanel5.Corners = CType(3, BlueActivity.Controls.Corner)
        Me.AlphaGradientPanel5.Gradient = False
        Me.AlphaGradientPanel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel5.GradientOffset = 1.0!
        Me.AlphaGradientPanel5.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel5.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel5.Grayscale = False
        Me.AlphaGradientPanel5.Image = Nothing
        Me.AlphaGradientPanel5.ImageAlpha = 75
        Me.AlphaGradientPanel5.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel5.ImagePosition = CType(4, BlueActivity.Controls.ImagePosition)
        Me.AlphaGradientPanel5.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel5.Location = New System.Drawing.Point(3, 8)
        Me.AlphaGradientPanel5.Name = "AlphaGradientPanel5"
        Me.AlphaGradientPanel5.Rounded = True
        Me.AlphaGradientPanel5.Size = New System.Drawing.Size(194, 166)
        Me.AlphaGradientPanel5.TabIndex = 13
        '
        'ColorWithAlpha10
        '
        Me.ColorWithAlpha10.Alpha = 255
        Me.ColorWithAlpha10.Color = System.Drawing.Color.LightSteelBlue
        Me.ColorWithAlpha10.Parent = Me.AlphaGradientPanel5
        '
        'LblMessage
        '
        Me.LblMessage.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMessage.ForeColor = System.Drawing.Color.White
        Me.LblMessage.Location = New System.Drawing.Point(22, 18)
        Me.LblMessage.Name = "LblMessage"
        Me.LblMessage.Size = New System.Drawing.Size(155, 113)
        Me.LblMessage.TabIndex = 0
        Me.LblMessage.Text = "No message"
        Me.LblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer3
        '
        Me.Timer3.Interval = 5000
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = My.MySettings.Default.InfoBarPanelColor
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.GroupBox1)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "InfoBarPanelColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Panel4.Location = New System.Drawing.Point(202, 296)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(475, 125)
        Me.Panel4.TabIndex = 14
        Me.Panel4.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblLocK9db)
        Me.GroupBox1.Controls.Add(Me.lblNameDb)
        Me.GroupBox1.Controls.Add(Me.lblExpense)
        Me.GroupBox1.Controls.Add(Me.lblLogDb)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 72)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Where is my data being stored?"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label6.ForeColor = My.MySettings.Default.linksColor
        Me.Label6.Location = New System.Drawing.Point(12, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 14)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Expense Records-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label5.ForeColor = My.MySettings.Default.linksColor
        Me.Label5.Location = New System.Drawing.Point(10, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Daily Log Records-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label4.ForeColor = My.MySettings.Default.linksColor
        Me.Label4.Location = New System.Drawing.Point(18, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 14)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Subject Records-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label3.ForeColor = My.MySettings.Default.linksColor
        Me.Label3.Location = New System.Drawing.Point(37, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "K-9 Records-"
        '
        'lblLocK9db
        '
        Me.lblLocK9db.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DBPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblLocK9db.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblLocK9db.ForeColor = My.MySettings.Default.linksColor
        Me.lblLocK9db.Location = New System.Drawing.Point(109, 16)
        Me.lblLocK9db.Name = "lblLocK9db"
        Me.lblLocK9db.Size = New System.Drawing.Size(342, 15)
        Me.lblLocK9db.TabIndex = 0
        Me.lblLocK9db.Text = My.MySettings.Default.DBPath
        '
        'lblNameDb
        '
        Me.lblNameDb.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "NbDbPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblNameDb.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblNameDb.ForeColor = My.MySettings.Default.linksColor
        Me.lblNameDb.Location = New System.Drawing.Point(109, 29)
        Me.lblNameDb.Name = "lblNameDb"
        Me.lblNameDb.Size = New System.Drawing.Size(342, 14)
        Me.lblNameDb.TabIndex = 1
        Me.lblNameDb.Text = My.MySettings.Default.NbDbPath
        '
        'lblExpense
        '
        Me.lblExpense.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "K9ExpensePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblExpense.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblExpense.ForeColor = My.MySettings.Default.linksColor
        Me.lblExpense.Location = New System.Drawing.Point(109, 56)
        Me.lblExpense.Name = "lblExpense"
        Me.lblExpense.Size = New System.Drawing.Size(342, 14)
        Me.lblExpense.TabIndex = 3
        Me.lblExpense.Text = My.MySettings.Default.K9ExpensePath
        '
        'lblLogDb
        '
        Me.lblLogDb.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LogPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblLogDb.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.lblLogDb.ForeColor = My.MySettings.Default.linksColor
        Me.lblLogDb.Location = New System.Drawing.Point(109, 43)
        Me.lblLogDb.Name = "lblLogDb"
        Me.lblLogDb.Size = New System.Drawing.Size(342, 14)
        Me.lblLogDb.TabIndex = 2
        Me.lblLogDb.Text = My.MySettings.Default.LogPath
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "linksColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = My.MySettings.Default.linksColor
        Me.Label2.Location = New System.Drawing.Point(3, -6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(460, 58)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FixFormToolStripMenuItem
        '
        Me.FixFormToolStripMenuItem.Name = "FixFormToolStripMenuItem"
        Me.FixFormToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.FixFormToolStripMenuItem.Text = "Fix Form"
        '
        'K9Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(681, 455)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MnuStripMain)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MnuStripMain
        Me.Name = "K9Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYDERIA 2006 Software Suite"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MnuStripMain.ResumeLayout(False)
        Me.MnuStripMain.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.AlphaGradientPanel1.ResumeLayout(False)
        Me.AlphaGradientPanel2.ResumeLayout(False)
        Me.AlphaGradientPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        Me.SplitContainer3.ResumeLayout(False)
        Me.AlphaGradientPanel3.ResumeLayout(False)
        Me.AlphaGradientPanel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.AlphaGradientPanel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
