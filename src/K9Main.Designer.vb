<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class K9Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents MnuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShrinkToSystemTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerformBackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAllSuspects As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAlllVehicles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMyInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNameBase As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUsage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMedical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCerts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResume As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpenseLedgerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents K9SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgencyInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSelList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAidMan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorsAndFontsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFeedback As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSpecialOffers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TsUsersManual As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents lblStatusVersion As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStatusUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents AlphaGradientPanel2 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha4 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkUpdates As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkManual As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkExpand As System.Windows.Forms.LinkLabel
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents lnkReminders As System.Windows.Forms.LinkLabel
    Friend WithEvents AlphaGradientPanel3 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents txtInfoBar As System.Windows.Forms.RichTextBox
    Friend WithEvents lblInfbarForm As System.Windows.Forms.Label
    Friend WithEvents InfoBarFullScreen As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkView As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AlphaGradientPanel4 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents lstInfoBar As System.Windows.Forms.ListBox
    Friend WithEvents ColorWithAlpha5 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha6 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents RestoreCYDERIAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitAndSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnUsage As System.Windows.Forms.Button
    Friend WithEvents btnTraining As System.Windows.Forms.Button
    Friend WithEvents btnDailyLog As System.Windows.Forms.Button
    Friend WithEvents btnMedical As System.Windows.Forms.Button
    Friend WithEvents btnExpenses As System.Windows.Forms.Button
    Friend WithEvents btnCerts As System.Windows.Forms.Button
    Friend WithEvents btnResume As System.Windows.Forms.Button
    Friend WithEvents ColorWithAlpha8 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha7 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha3 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents AlphaGradientPanel1 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha9 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents lnkEditReminders As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFieldRecord As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents AlphaGradientPanel5 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha10 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents LblMessage As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportNamesFromIADOTSuspCDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lnkBobsArticle As System.Windows.Forms.LinkLabel
    Friend WithEvents QuickNameSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhotosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblDbLocations As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblLocK9db As System.Windows.Forms.Label
    Friend WithEvents lblExpense As System.Windows.Forms.Label
    Friend WithEvents lblLogDb As System.Windows.Forms.Label
    Friend WithEvents lblNameDb As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblUSPCA As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNapwda As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkFleck As System.Windows.Forms.LinkLabel
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoloPeople As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnBoloSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
