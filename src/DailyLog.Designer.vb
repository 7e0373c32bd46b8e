Partial Class DailyLog
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Log_UserLabel As System.Windows.Forms.Label
        Dim Log_EntryTypeLabel As System.Windows.Forms.Label
        Dim Log_EntryLabel As System.Windows.Forms.Label
        Dim Log_LocationLabel As System.Windows.Forms.Label
        Dim Log_ReferenceLabel As System.Windows.Forms.Label
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DailyLog))
        ReportDataSource14 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource13 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource11 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource10 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource17 = New Microsoft.Reporting.WinForms.ReportDataSource
        ReportDataSource16 = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.AgencyInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WELDEFENDataSet = New WELDEFEN.WELDEFENDataSet
        Me.LogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDailyLog = New WELDEFEN.DsDailyLog
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.HidePanel = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.MaskedTextBox1 = New System.Windows.Forms.MaskedTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.MaskedTextBox2 = New System.Windows.Forms.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.BbtnOk = New System.Windows.Forms.Button
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.lnkLower = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lnkNewShift = New System.Windows.Forms.LinkLabel
        Me.btnBuildingChk = New System.Windows.Forms.Button
        Me.btnSameAsReference = New System.Windows.Forms.Button
        Me.btnPhotos = New System.Windows.Forms.Button
        Me.lnkNotes = New System.Windows.Forms.LinkLabel
        Me.lnkRemind = New System.Windows.Forms.LinkLabel
        Me.btnEndTime = New System.Windows.Forms.Button
        Me.btnUdateCal = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbWrapOff = New System.Windows.Forms.RadioButton
        Me.rbWrapOn = New System.Windows.Forms.RadioButton
        Me.Log_StartTextBox = New System.Windows.Forms.TextBox
        Me.Log_ReferenceComboBox = New System.Windows.Forms.ComboBox
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnStart = New System.Windows.Forms.Button
        Me.Log_EntryTypeComboBox = New System.Windows.Forms.ComboBox
        Me.Log_IDTextBox = New System.Windows.Forms.TextBox
        Me.Log_EndTextBox = New System.Windows.Forms.TextBox
        Me.Log_UserTextBox = New System.Windows.Forms.TextBox
        Me.Log_EntryTextBox = New System.Windows.Forms.TextBox
        Me.Log_StampTextBox = New System.Windows.Forms.TextBox
        Me.Log_TngNumTextBox = New System.Windows.Forms.TextBox
        Me.Log_UseNumTextBox = New System.Windows.Forms.TextBox
        Me.Log_VetNumTextBox = New System.Windows.Forms.TextBox
        Me.Log_LocationTextBox = New System.Windows.Forms.ComboBox
        Me.LogDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha
        Me.LogBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.btnExit = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.btnLogNew = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.LogBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.btnDeleteLog = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.btnPreview = New System.Windows.Forms.ToolStripDropDownButton
        Me.DailyLogReport1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DailyLogReport2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CaseRelatedReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnAddCite = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.btnSynchHome = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportNewRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectBlankRecordsForDeletionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ApplyFilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrentUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TodaysRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BySelectedTypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BySelectedReferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BySelectedMonthToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ByEnteredDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.subAllByEnteredDate = New System.Windows.Forms.ToolStripMenuItem
        Me.subByHandlerByDate = New System.Windows.Forms.ToolStripMenuItem
        Me.ListingOfShiftsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CurrentUserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ByAllAfterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAllRecordsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.BySelectedHandlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAllRecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AllByReferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cboLogSelect = New System.Windows.Forms.ToolStripComboBox
        Me.cboDate = New System.Windows.Forms.ToolStripComboBox
        Me.MnuShoForshift = New System.Windows.Forms.ToolStripMenuItem
        Me.LogCiteTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTngReport = New WELDEFEN.DsTngReport
        Me.LogCiteTableTableAdapter = New WELDEFEN.DsTngReportTableAdapters.LogCiteTableTableAdapter
        Me.AgencyInfoTableAdapter = New WELDEFEN.WELDEFENDataSetTableAdapters.AgencyInfoTableAdapter
        Me.LogTableAdapter = New WELDEFEN.DsDailyLogTableAdapters.LogTableAdapter
        Log_UserLabel = New System.Windows.Forms.Label
        Log_EntryTypeLabel = New System.Windows.Forms.Label
        Log_EntryLabel = New System.Windows.Forms.Label
        Log_LocationLabel = New System.Windows.Forms.Label
        Log_ReferenceLabel = New System.Windows.Forms.Label
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDailyLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.LogDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.LogCiteTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Log_UserLabel
        '
        Log_UserLabel.AutoSize = True
        Log_UserLabel.BackColor = System.Drawing.Color.Transparent
        Log_UserLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Log_UserLabel.Location = New System.Drawing.Point(31, 197)
        Log_UserLabel.Name = "Log_UserLabel"
        Log_UserLabel.Size = New System.Drawing.Size(37, 14)
        Log_UserLabel.TabIndex = 6
        Log_UserLabel.Text = "User *"
        '
        'Log_EntryTypeLabel
        '
        Log_EntryTypeLabel.AutoSize = True
        Log_EntryTypeLabel.BackColor = System.Drawing.Color.Transparent
        Log_EntryTypeLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Log_EntryTypeLabel.Location = New System.Drawing.Point(11, 143)
        Log_EntryTypeLabel.Name = "Log_EntryTypeLabel"
        Log_EntryTypeLabel.Size = New System.Drawing.Size(56, 14)
        Log_EntryTypeLabel.TabIndex = 8
        Log_EntryTypeLabel.Text = "Entry type"
        '
        'Log_EntryLabel
        '
        Log_EntryLabel.AutoSize = True
        Log_EntryLabel.BackColor = System.Drawing.Color.Transparent
        Log_EntryLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Log_EntryLabel.Location = New System.Drawing.Point(282, 94)
        Log_EntryLabel.Name = "Log_EntryLabel"
        Log_EntryLabel.Size = New System.Drawing.Size(53, 14)
        Log_EntryLabel.TabIndex = 10
        Log_EntryLabel.Text = "Log Entry"
        '
        'Log_LocationLabel
        '
        Log_LocationLabel.AutoSize = True
        Log_LocationLabel.BackColor = System.Drawing.Color.Transparent
        Log_LocationLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Log_LocationLabel.Location = New System.Drawing.Point(287, 169)
        Log_LocationLabel.Name = "Log_LocationLabel"
        Log_LocationLabel.Size = New System.Drawing.Size(48, 14)
        Log_LocationLabel.TabIndex = 14
        Log_LocationLabel.Text = "Location"
        '
        'Log_ReferenceLabel
        '
        Log_ReferenceLabel.AutoSize = True
        Log_ReferenceLabel.BackColor = System.Drawing.Color.Transparent
        Log_ReferenceLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Log_ReferenceLabel.Location = New System.Drawing.Point(9, 170)
        Log_ReferenceLabel.Name = "Log_ReferenceLabel"
        Log_ReferenceLabel.Size = New System.Drawing.Size(58, 14)
        Log_ReferenceLabel.TabIndex = 20
        Log_ReferenceLabel.Text = "Reference"
        '
        'AgencyInfoBindingSource
        '
        Me.AgencyInfoBindingSource.DataMember = "AgencyInfo"
        Me.AgencyInfoBindingSource.DataSource = Me.WELDEFENDataSet
        '
        'WELDEFENDataSet
        '
        Me.WELDEFENDataSet.DataSetName = "WELDEFENDataSet"
        Me.WELDEFENDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogBindingSource
        '
        Me.LogBindingSource.DataMember = "Log"
        Me.LogBindingSource.DataSource = Me.DsDailyLog
        '
        'DsDailyLog
        '
        Me.DsDailyLog.DataSetName = "DsDailyLog"
        Me.DsDailyLog.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.HidePanel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkLower)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkNewShift)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnBuildingChk)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnSameAsReference)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnPhotos)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkNotes)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkRemind)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnEndTime)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnUdateCal)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_StartTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_ReferenceComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnEnd)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnStart)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_EntryTypeComboBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_IDTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_EndTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Log_UserLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_UserTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Log_EntryTypeLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Log_EntryLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_EntryTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_StampTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Log_LocationLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Log_ReferenceLabel)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_TngNumTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_UseNumTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_VetNumTextBox)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Log_LocationTextBox)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.LogDataGridView)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ReportViewer3)
        Me.SplitContainer1.Size = New System.Drawing.Size(670, 354)
        Me.SplitContainer1.SplitterDistance = 247
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 0
        '
        'HidePanel
        '
        Me.HidePanel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HidePanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HidePanel.Location = New System.Drawing.Point(3, 55)
        Me.HidePanel.Name = "HidePanel"
        Me.HidePanel.Size = New System.Drawing.Size(664, 178)
        Me.HidePanel.TabIndex = 98
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.BbtnOk)
        Me.Panel1.Controls.Add(Me.MonthCalendar1)
        Me.Panel1.Location = New System.Drawing.Point(222, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 10)
        Me.Panel1.TabIndex = 84
        Me.Panel1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.MaskedTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(261, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(171, 66)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Date/Time Entry"
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BeepOnError = True
        Me.MaskedTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox1.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox1.Location = New System.Drawing.Point(8, 35)
        Me.MaskedTextBox1.Mask = "00/00/00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(77, 21)
        Me.MaskedTextBox1.TabIndex = 5
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(93, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(65, 14)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Military Time"
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BeepOnError = True
        Me.MaskedTextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskedTextBox2.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.MaskedTextBox2.Location = New System.Drawing.Point(97, 35)
        Me.MaskedTextBox2.Mask = "00:00"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(61, 21)
        Me.MaskedTextBox2.TabIndex = 6
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(7, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 14)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Enter Date"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(266, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 55)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Select a date to insert."
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnCancel.Location = New System.Drawing.Point(348, 133)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(85, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'BbtnOk
        '
        Me.BbtnOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BbtnOk.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BbtnOk.Image = CType(resources.GetObject("BbtnOk.Image"), System.Drawing.Image)
        Me.BbtnOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BbtnOk.Location = New System.Drawing.Point(261, 133)
        Me.BbtnOk.Name = "BbtnOk"
        Me.BbtnOk.Size = New System.Drawing.Size(85, 23)
        Me.BbtnOk.TabIndex = 3
        Me.BbtnOk.Text = "Insert"
        Me.BbtnOk.UseVisualStyleBackColor = True
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(10, 3)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 0
        '
        'lnkLower
        '
        Me.lnkLower.AutoSize = True
        Me.lnkLower.Location = New System.Drawing.Point(341, 195)
        Me.lnkLower.Name = "lnkLower"
        Me.lnkLower.Size = New System.Drawing.Size(124, 14)
        Me.lnkLower.TabIndex = 97
        Me.lnkLower.TabStop = True
        Me.lnkLower.Text = "Toggle Log Entry Casing"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 14)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "End time"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 14)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Start time"
        '
        'lnkNewShift
        '
        Me.lnkNewShift.AutoSize = True
        Me.lnkNewShift.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewShift.ForeColor = System.Drawing.Color.Blue
        Me.lnkNewShift.LinkColor = System.Drawing.Color.Blue
        Me.lnkNewShift.Location = New System.Drawing.Point(11, 55)
        Me.lnkNewShift.Name = "lnkNewShift"
        Me.lnkNewShift.Size = New System.Drawing.Size(84, 15)
        Me.lnkNewShift.TabIndex = 93
        Me.lnkNewShift.TabStop = True
        Me.lnkNewShift.Text = "Start new shift"
        '
        'btnBuildingChk
        '
        Me.btnBuildingChk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBuildingChk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuildingChk.ForeColor = System.Drawing.Color.Blue
        Me.btnBuildingChk.Image = My.Resources.Resources.TaskHS
        Me.btnBuildingChk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuildingChk.Location = New System.Drawing.Point(413, 54)
        Me.btnBuildingChk.Name = "btnBuildingChk"
        Me.btnBuildingChk.Size = New System.Drawing.Size(143, 29)
        Me.btnBuildingChk.TabIndex = 91
        Me.btnBuildingChk.Text = "Log Building Check"
        Me.btnBuildingChk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnBuildingChk, resources.GetString("btnBuildingChk.ToolTip"))
        Me.btnBuildingChk.UseVisualStyleBackColor = True
        '
        'btnSameAsReference
        '
        Me.btnSameAsReference.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSameAsReference.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSameAsReference.ForeColor = System.Drawing.Color.Blue
        Me.btnSameAsReference.Location = New System.Drawing.Point(590, 167)
        Me.btnSameAsReference.Name = "btnSameAsReference"
        Me.btnSameAsReference.Size = New System.Drawing.Size(64, 22)
        Me.btnSameAsReference.TabIndex = 90
        Me.btnSameAsReference.Text = "Copy Ref."
        Me.ToolTip1.SetToolTip(Me.btnSameAsReference, "If you would like the location and reference fields to be the same simply enter " & _
                "the information into the reference field and then click here to copy that informa" & _
                "tion into the location field.")
        Me.btnSameAsReference.UseVisualStyleBackColor = True
        '
        'btnPhotos
        '
        Me.btnPhotos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPhotos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhotos.ForeColor = System.Drawing.Color.Blue
        Me.btnPhotos.Image = My.Resources.Resources.AttachmentHS
        Me.btnPhotos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPhotos.Location = New System.Drawing.Point(562, 54)
        Me.btnPhotos.Name = "btnPhotos"
        Me.btnPhotos.Size = New System.Drawing.Size(98, 30)
        Me.btnPhotos.TabIndex = 87
        Me.btnPhotos.Text = "Files"
        Me.btnPhotos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnPhotos, "Add photos, .pdf files or Word files.")
        Me.btnPhotos.UseVisualStyleBackColor = True
        '
        'lnkNotes
        '
        Me.lnkNotes.AutoSize = True
        Me.lnkNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNotes.ForeColor = System.Drawing.Color.Blue
        Me.lnkNotes.LinkColor = System.Drawing.Color.Blue
        Me.lnkNotes.Location = New System.Drawing.Point(220, 55)
        Me.lnkNotes.Name = "lnkNotes"
        Me.lnkNotes.Size = New System.Drawing.Size(86, 15)
        Me.lnkNotes.TabIndex = 86
        Me.lnkNotes.TabStop = True
        Me.lnkNotes.Text = "View My Notes"
        '
        'lnkRemind
        '
        Me.lnkRemind.AutoSize = True
        Me.lnkRemind.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRemind.ForeColor = System.Drawing.Color.Blue
        Me.lnkRemind.LinkColor = System.Drawing.Color.Blue
        Me.lnkRemind.Location = New System.Drawing.Point(99, 55)
        Me.lnkRemind.Name = "lnkRemind"
        Me.lnkRemind.Size = New System.Drawing.Size(115, 15)
        Me.lnkRemind.TabIndex = 85
        Me.lnkRemind.TabStop = True
        Me.lnkRemind.Text = "View My Reminders"
        '
        'btnEndTime
        '
        Me.btnEndTime.BackgroundImage = CType(resources.GetObject("btnEndTime.BackgroundImage"), System.Drawing.Image)
        Me.btnEndTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEndTime.Location = New System.Drawing.Point(233, 112)
        Me.btnEndTime.Name = "btnEndTime"
        Me.btnEndTime.Size = New System.Drawing.Size(26, 24)
        Me.btnEndTime.TabIndex = 5
        Me.btnEndTime.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnEndTime, "Choose a date for this field from a calendar. Also sets the 'Usage Date' field.")
        Me.btnEndTime.UseVisualStyleBackColor = True
        '
        'btnUdateCal
        '
        Me.btnUdateCal.BackgroundImage = CType(resources.GetObject("btnUdateCal.BackgroundImage"), System.Drawing.Image)
        Me.btnUdateCal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUdateCal.Location = New System.Drawing.Point(233, 86)
        Me.btnUdateCal.Name = "btnUdateCal"
        Me.btnUdateCal.Size = New System.Drawing.Size(26, 24)
        Me.btnUdateCal.TabIndex = 2
        Me.btnUdateCal.TabStop = False
        Me.ToolTip1.SetToolTip(Me.btnUdateCal, "Choose a date for this field from a calendar. Also sets the 'Usage Date' field.")
        Me.btnUdateCal.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(0, 233)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 14)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Listing of Daily Log Entries And Reminders"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbWrapOff)
        Me.GroupBox1.Controls.Add(Me.rbWrapOn)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(478, 194)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 36)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Log Entry details"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Select whether the entire narrative is displayed or condensed.")
        '
        'rbWrapOff
        '
        Me.rbWrapOff.AutoSize = True
        Me.rbWrapOff.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOff.Checked = True
        Me.rbWrapOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOff.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOff.Location = New System.Drawing.Point(105, 14)
        Me.rbWrapOff.Name = "rbWrapOff"
        Me.rbWrapOff.Size = New System.Drawing.Size(72, 18)
        Me.rbWrapOff.TabIndex = 1
        Me.rbWrapOff.TabStop = True
        Me.rbWrapOff.Text = "No details"
        Me.rbWrapOff.UseVisualStyleBackColor = False
        '
        'rbWrapOn
        '
        Me.rbWrapOn.AutoSize = True
        Me.rbWrapOn.BackColor = System.Drawing.Color.Transparent
        Me.rbWrapOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbWrapOn.ForeColor = System.Drawing.Color.Black
        Me.rbWrapOn.Location = New System.Drawing.Point(10, 14)
        Me.rbWrapOn.Name = "rbWrapOn"
        Me.rbWrapOn.Size = New System.Drawing.Size(89, 18)
        Me.rbWrapOn.TabIndex = 0
        Me.rbWrapOn.Text = "Show Details"
        Me.rbWrapOn.UseVisualStyleBackColor = False
        '
        'Log_StartTextBox
        '
        Me.Log_StartTextBox.CausesValidation = False
        Me.Log_StartTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_Start", True))
        Me.Log_StartTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_StartTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_StartTextBox.Location = New System.Drawing.Point(74, 88)
        Me.Log_StartTextBox.Name = "Log_StartTextBox"
        Me.Log_StartTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Log_StartTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Log_StartTextBox, "Enter a start time for this log event")
        '
        'Log_ReferenceComboBox
        '
        Me.Log_ReferenceComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Log_ReferenceComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Log_ReferenceComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_Reference", True))
        Me.Log_ReferenceComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_ReferenceComboBox.ForeColor = System.Drawing.Color.Black
        Me.Log_ReferenceComboBox.FormattingEnabled = True
        Me.Log_ReferenceComboBox.Location = New System.Drawing.Point(74, 167)
        Me.Log_ReferenceComboBox.MaxDropDownItems = 15
        Me.Log_ReferenceComboBox.MaxLength = 25
        Me.Log_ReferenceComboBox.Name = "Log_ReferenceComboBox"
        Me.Log_ReferenceComboBox.Size = New System.Drawing.Size(185, 22)
        Me.Log_ReferenceComboBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Log_ReferenceComboBox, "Enter a reference that can be searched on later such as a plate # or a name. Be c" & _
                "onsistent for best results.")
        '
        'btnEnd
        '
        Me.btnEnd.BackColor = System.Drawing.Color.Transparent
        Me.btnEnd.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnEnd.Image = CType(resources.GetObject("btnEnd.Image"), System.Drawing.Image)
        Me.btnEnd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnd.Location = New System.Drawing.Point(208, 113)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(23, 23)
        Me.btnEnd.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.btnEnd, "Insert current time")
        Me.btnEnd.UseVisualStyleBackColor = False
        '
        'btnStart
        '
        Me.btnStart.BackColor = System.Drawing.Color.Transparent
        Me.btnStart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnStart.Image = CType(resources.GetObject("btnStart.Image"), System.Drawing.Image)
        Me.btnStart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStart.Location = New System.Drawing.Point(208, 86)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(23, 23)
        Me.btnStart.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.btnStart, "Insert current time")
        Me.btnStart.UseVisualStyleBackColor = False
        '
        'Log_EntryTypeComboBox
        '
        Me.Log_EntryTypeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Log_EntryTypeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Log_EntryTypeComboBox.BackColor = System.Drawing.Color.White
        Me.Log_EntryTypeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_EntryType", True))
        Me.Log_EntryTypeComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_EntryTypeComboBox.ForeColor = System.Drawing.Color.Black
        Me.Log_EntryTypeComboBox.FormattingEnabled = True
        Me.Log_EntryTypeComboBox.Items.AddRange(New Object() {"***Note***", "Assist other agency", "Assist other officer", "Begin transport", "Break", "Building check", "Call response", "End Shift", "End transport", "Exit jurisdiction", "Field interview", "Interview", "K-9 Break", "K-9 Training", "K-9 Usage", "license Check", "Meeting", "Motorist assist", "Out at a residence", "Out at office", "Out of Vehicle", "OWI information", "Paper Service", "Paperwork", "Phone Conference", "Pursuit/Assist", "Range/Qualify", "Refuel", "REMINDER-Cert. Exp.", "REMINDER-Court/Hearing", "REMINDER-K-9 DEMO", "REMINDER-Meeting", "REMINDER-Misc.", "REMINDER-Special Shift", "REMINDER-Training Event", "REMINDER-Vet Appt.", "Standoff/Barricade", "Start shift", "Training", "Vehicle Service", "Vehicle Stop", "Warrant Service", "Warrant/Dl Check"})
        Me.Log_EntryTypeComboBox.Location = New System.Drawing.Point(74, 139)
        Me.Log_EntryTypeComboBox.MaxDropDownItems = 15
        Me.Log_EntryTypeComboBox.MaxLength = 50
        Me.Log_EntryTypeComboBox.Name = "Log_EntryTypeComboBox"
        Me.Log_EntryTypeComboBox.Size = New System.Drawing.Size(185, 22)
        Me.Log_EntryTypeComboBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Log_EntryTypeComboBox, "Type of Log entry")
        '
        'Log_IDTextBox
        '
        Me.Log_IDTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Log_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_ID", True))
        Me.Log_IDTextBox.Enabled = False
        Me.Log_IDTextBox.Location = New System.Drawing.Point(174, 167)
        Me.Log_IDTextBox.Name = "Log_IDTextBox"
        Me.Log_IDTextBox.Size = New System.Drawing.Size(14, 20)
        Me.Log_IDTextBox.TabIndex = 1
        Me.Log_IDTextBox.TabStop = False
        '
        'Log_EndTextBox
        '
        Me.Log_EndTextBox.BackColor = System.Drawing.Color.White
        Me.Log_EndTextBox.CausesValidation = False
        Me.Log_EndTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_End", True))
        Me.Log_EndTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_EndTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_EndTextBox.Location = New System.Drawing.Point(74, 114)
        Me.Log_EndTextBox.Name = "Log_EndTextBox"
        Me.Log_EndTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Log_EndTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Log_EndTextBox, "Clear or finish time")
        '
        'Log_UserTextBox
        '
        Me.Log_UserTextBox.BackColor = System.Drawing.Color.White
        Me.Log_UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_User", True))
        Me.Log_UserTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_UserTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_UserTextBox.Location = New System.Drawing.Point(74, 193)
        Me.Log_UserTextBox.Name = "Log_UserTextBox"
        Me.Log_UserTextBox.ReadOnly = True
        Me.Log_UserTextBox.Size = New System.Drawing.Size(185, 20)
        Me.Log_UserTextBox.TabIndex = 10
        Me.Log_UserTextBox.TabStop = False
        '
        'Log_EntryTextBox
        '
        Me.Log_EntryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Log_EntryTextBox.CharacterCasing = My.MySettings.Default.CharacterCase
        Me.Log_EntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_Entry", True))
        Me.Log_EntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("CharacterCasing", My.MySettings.Default, "CharacterCase", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Log_EntryTextBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_EntryTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_EntryTextBox.Location = New System.Drawing.Point(344, 88)
        Me.Log_EntryTextBox.MaxLength = 5000
        Me.Log_EntryTextBox.Multiline = True
        Me.Log_EntryTextBox.Name = "Log_EntryTextBox"
        Me.Log_EntryTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Log_EntryTextBox.Size = New System.Drawing.Size(311, 73)
        Me.Log_EntryTextBox.TabIndex = 8
        '
        'Log_StampTextBox
        '
        Me.Log_StampTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Log_StampTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_Stamp", True))
        Me.Log_StampTextBox.Enabled = False
        Me.Log_StampTextBox.ForeColor = System.Drawing.Color.Black
        Me.Log_StampTextBox.Location = New System.Drawing.Point(154, 167)
        Me.Log_StampTextBox.Name = "Log_StampTextBox"
        Me.Log_StampTextBox.Size = New System.Drawing.Size(14, 20)
        Me.Log_StampTextBox.TabIndex = 13
        Me.Log_StampTextBox.TabStop = False
        '
        'Log_TngNumTextBox
        '
        Me.Log_TngNumTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Log_TngNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_TngNum", True))
        Me.Log_TngNumTextBox.Enabled = False
        Me.Log_TngNumTextBox.Location = New System.Drawing.Point(118, 167)
        Me.Log_TngNumTextBox.Name = "Log_TngNumTextBox"
        Me.Log_TngNumTextBox.Size = New System.Drawing.Size(15, 20)
        Me.Log_TngNumTextBox.TabIndex = 5
        Me.Log_TngNumTextBox.TabStop = False
        '
        'Log_UseNumTextBox
        '
        Me.Log_UseNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_UseNum", True))
        Me.Log_UseNumTextBox.Enabled = False
        Me.Log_UseNumTextBox.Location = New System.Drawing.Point(227, 167)
        Me.Log_UseNumTextBox.Name = "Log_UseNumTextBox"
        Me.Log_UseNumTextBox.Size = New System.Drawing.Size(32, 20)
        Me.Log_UseNumTextBox.TabIndex = 25
        Me.Log_UseNumTextBox.TabStop = False
        '
        'Log_VetNumTextBox
        '
        Me.Log_VetNumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_VetNum", True))
        Me.Log_VetNumTextBox.Enabled = False
        Me.Log_VetNumTextBox.Location = New System.Drawing.Point(206, 167)
        Me.Log_VetNumTextBox.Name = "Log_VetNumTextBox"
        Me.Log_VetNumTextBox.Size = New System.Drawing.Size(15, 20)
        Me.Log_VetNumTextBox.TabIndex = 5
        Me.Log_VetNumTextBox.TabStop = False
        '
        'Log_LocationTextBox
        '
        Me.Log_LocationTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Log_LocationTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Log_LocationTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Log_LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LogBindingSource, "Log_Location", True))
        Me.Log_LocationTextBox.FormattingEnabled = True
        Me.Log_LocationTextBox.Location = New System.Drawing.Point(344, 167)
        Me.Log_LocationTextBox.MaxDropDownItems = 25
        Me.Log_LocationTextBox.Name = "Log_LocationTextBox"
        Me.Log_LocationTextBox.Size = New System.Drawing.Size(242, 22)
        Me.Log_LocationTextBox.TabIndex = 9
        '
        'LogDataGridView
        '
        Me.LogDataGridView.AllowUserToAddRows = False
        Me.LogDataGridView.AutoGenerateColumns = False
        Me.LogDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1})
        Me.LogDataGridView.DataSource = Me.LogBindingSource
        Me.LogDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.LogDataGridView.Name = "LogDataGridView"
        Me.LogDataGridView.RowTemplate.Height = 24
        Me.LogDataGridView.Size = New System.Drawing.Size(670, 106)
        Me.LogDataGridView.TabIndex = 0
        Me.LogDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Log_Start"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Start"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Log_End"
        Me.DataGridViewTextBoxColumn3.HeaderText = "End"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 70
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Log_EntryType"
        Me.DataGridViewTextBoxColumn5.FillWeight = 60.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Log_Entry"
        Me.DataGridViewTextBoxColumn6.FillWeight = 110.0!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Entry"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Log_Location"
        Me.DataGridViewTextBoxColumn8.FillWeight = 75.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Location"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Log_Reference"
        Me.DataGridViewTextBoxColumn9.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Log_User"
        Me.DataGridViewTextBoxColumn4.FillWeight = 70.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "User"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Log_ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Log_ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'ReportViewer1
        '
        ReportDataSource14.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource14.Value = Me.AgencyInfoBindingSource
        ReportDataSource13.Name = "DsDailyLog_Log"
        ReportDataSource13.Value = Me.LogBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptLog.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(68, 48)
        Me.ReportViewer1.TabIndex = 53
        Me.ReportViewer1.Visible = False
        '
        'ReportViewer2
        '
        ReportDataSource11.Name = "DsDailyLog_Log"
        ReportDataSource11.Value = Me.LogBindingSource
        ReportDataSource10.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource10.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptLogSummary2.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(74, 24)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(96, 38)
        Me.ReportViewer2.TabIndex = 54
        Me.ReportViewer2.Visible = False
        '
        'ReportViewer3
        '
        ReportDataSource17.Name = "DsDailyLog_Log"
        ReportDataSource17.Value = Me.LogBindingSource
        ReportDataSource16.Name = "WELDEFENDataSet_AgencyInfo"
        ReportDataSource16.Value = Me.AgencyInfoBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WELDEFEN.rptLogCaseRelated.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(176, 24)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(90, 38)
        Me.ReportViewer3.TabIndex = 55
        Me.ReportViewer3.Visible = False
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
        'LogBindingNavigator
        '
        Me.LogBindingNavigator.AddNewItem = Nothing
        Me.LogBindingNavigator.BindingSource = Me.LogBindingSource
        Me.LogBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LogBindingNavigator.DeleteItem = Nothing
        Me.LogBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnExit, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorMoveFirstItem, Me.btnLogNew, Me.BindingNavigatorSeparator1, Me.LogBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.btnDeleteLog, Me.BindingNavigatorSeparator, Me.btnPreview, Me.ToolStripSeparator3, Me.btnAddCite, Me.ToolStripSeparator1})
        Me.LogBindingNavigator.Location = New System.Drawing.Point(0, 26)
        Me.LogBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LogBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LogBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LogBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LogBindingNavigator.Name = "LogBindingNavigator"
        Me.LogBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LogBindingNavigator.Size = New System.Drawing.Size(670, 25)
        Me.LogBindingNavigator.TabIndex = 1
        Me.LogBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'btnExit
        '
        Me.btnExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Image = My.Resources.Resources.Close
        Me.btnExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(60, 22)
        Me.btnExit.Text = "Clos&e"
        Me.btnExit.ToolTipText = "Close this form"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.ForeColor = System.Drawing.Color.Blue
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'btnLogNew
        '
        Me.btnLogNew.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogNew.ForeColor = System.Drawing.Color.Blue
        Me.btnLogNew.Image = CType(resources.GetObject("btnLogNew.Image"), System.Drawing.Image)
        Me.btnLogNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLogNew.Name = "btnLogNew"
        Me.btnLogNew.Size = New System.Drawing.Size(48, 22)
        Me.btnLogNew.Text = "&Add"
        Me.btnLogNew.ToolTipText = "Add a new Daily Log Entry"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'LogBindingNavigatorSaveItem
        '
        Me.LogBindingNavigatorSaveItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Blue
        Me.LogBindingNavigatorSaveItem.Image = CType(resources.GetObject("LogBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LogBindingNavigatorSaveItem.Name = "LogBindingNavigatorSaveItem"
        Me.LogBindingNavigatorSaveItem.Size = New System.Drawing.Size(54, 22)
        Me.LogBindingNavigatorSaveItem.Text = "&Save"
        Me.LogBindingNavigatorSaveItem.ToolTipText = "Save your data"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnDeleteLog
        '
        Me.btnDeleteLog.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteLog.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteLog.Image = CType(resources.GetObject("btnDeleteLog.Image"), System.Drawing.Image)
        Me.btnDeleteLog.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteLog.Name = "btnDeleteLog"
        Me.btnDeleteLog.Size = New System.Drawing.Size(63, 22)
        Me.btnDeleteLog.Text = "&Delete"
        Me.btnDeleteLog.ToolTipText = "Delete the selected entry"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnPreview
        '
        Me.btnPreview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailyLogReport1ToolStripMenuItem, Me.DailyLogReport2ToolStripMenuItem, Me.CaseRelatedReportToolStripMenuItem})
        Me.btnPreview.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreview.ForeColor = System.Drawing.Color.Blue
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(102, 22)
        Me.btnPreview.Text = "View Report"
        '
        'DailyLogReport1ToolStripMenuItem
        '
        Me.DailyLogReport1ToolStripMenuItem.Name = "DailyLogReport1ToolStripMenuItem"
        Me.DailyLogReport1ToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.DailyLogReport1ToolStripMenuItem.Text = "Daily Log Report A"
        '
        'DailyLogReport2ToolStripMenuItem
        '
        Me.DailyLogReport2ToolStripMenuItem.Name = "DailyLogReport2ToolStripMenuItem"
        Me.DailyLogReport2ToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.DailyLogReport2ToolStripMenuItem.Text = "Daily Log Report B"
        '
        'CaseRelatedReportToolStripMenuItem
        '
        Me.CaseRelatedReportToolStripMenuItem.Name = "CaseRelatedReportToolStripMenuItem"
        Me.CaseRelatedReportToolStripMenuItem.Size = New System.Drawing.Size(293, 22)
        Me.CaseRelatedReportToolStripMenuItem.Text = "Case Summary Report (By Reference)"
        Me.CaseRelatedReportToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnAddCite
        '
        Me.btnAddCite.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCite.ForeColor = System.Drawing.Color.Blue
        Me.btnAddCite.Image = CType(resources.GetObject("btnAddCite.Image"), System.Drawing.Image)
        Me.btnAddCite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddCite.Name = "btnAddCite"
        Me.btnAddCite.Size = New System.Drawing.Size(76, 22)
        Me.btnAddCite.Text = "Citatio&ns"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowMerge = False
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSynchHome, Me.ApplyFilterToolStripMenuItem, Me.cboLogSelect, Me.cboDate, Me.MnuShoForshift})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(670, 26)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'btnSynchHome
        '
        Me.btnSynchHome.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSynchHome.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportNewRecordsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.SelectBlankRecordsForDeletionToolStripMenuItem, Me.ExportAndOverwriteAllToOracleToolStripMenuItem})
        Me.btnSynchHome.ForeColor = System.Drawing.Color.Blue
        Me.btnSynchHome.Name = "btnSynchHome"
        Me.btnSynchHome.Size = New System.Drawing.Size(132, 22)
        Me.btnSynchHome.Text = "Record Maintenance"
        Me.btnSynchHome.ToolTipText = "View Usage Record maintenance options."
        '
        'ExportNewRecordsToolStripMenuItem
        '
        Me.ExportNewRecordsToolStripMenuItem.Name = "ExportNewRecordsToolStripMenuItem"
        Me.ExportNewRecordsToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExportNewRecordsToolStripMenuItem.Text = "Export New Records"
        Me.ExportNewRecordsToolStripMenuItem.ToolTipText = resources.GetString("ExportNewRecordsToolStripMenuItem.ToolTipText")
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExportToolStripMenuItem.Text = "Export and Overwite All"
        Me.ExportToolStripMenuItem.ToolTipText = resources.GetString("ExportToolStripMenuItem.ToolTipText")
        '
        'SelectBlankRecordsForDeletionToolStripMenuItem
        '
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Name = "SelectBlankRecordsForDeletionToolStripMenuItem"
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.SelectBlankRecordsForDeletionToolStripMenuItem.Text = "Select Blank Records for Deletion"
        '
        'ExportAndOverwriteAllToOracleToolStripMenuItem
        '
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Name = "ExportAndOverwriteAllToOracleToolStripMenuItem"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Text = "Export Selected Records to Oracle"
        Me.ExportAndOverwriteAllToOracleToolStripMenuItem.Visible = False
        '
        'ApplyFilterToolStripMenuItem
        '
        Me.ApplyFilterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentUserToolStripMenuItem, Me.ByEnteredDateToolStripMenuItem, Me.ListingOfShiftsToolStripMenuItem, Me.ByAllAfterToolStripMenuItem, Me.ShowAllRecordsToolStripMenuItem, Me.AllByReferenceToolStripMenuItem})
        Me.ApplyFilterToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyFilterToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.ApplyFilterToolStripMenuItem.Image = My.Resources.Resources.FindHS
        Me.ApplyFilterToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ApplyFilterToolStripMenuItem.Name = "ApplyFilterToolStripMenuItem"
        Me.ApplyFilterToolStripMenuItem.Size = New System.Drawing.Size(85, 22)
        Me.ApplyFilterToolStripMenuItem.Text = "&Show Me"
        '
        'CurrentUserToolStripMenuItem
        '
        Me.CurrentUserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllToolStripMenuItem, Me.TodaysRecordsToolStripMenuItem, Me.BySelectedTypeToolStripMenuItem, Me.BySelectedReferenceToolStripMenuItem, Me.BySelectedMonthToolStripMenuItem1})
        Me.CurrentUserToolStripMenuItem.Name = "CurrentUserToolStripMenuItem"
        Me.CurrentUserToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.CurrentUserToolStripMenuItem.Text = "By Selected User..."
        '
        'ShowAllToolStripMenuItem
        '
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ShowAllToolStripMenuItem.Text = "Show All"
        '
        'TodaysRecordsToolStripMenuItem
        '
        Me.TodaysRecordsToolStripMenuItem.Name = "TodaysRecordsToolStripMenuItem"
        Me.TodaysRecordsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.TodaysRecordsToolStripMenuItem.Text = "Today's Records"
        '
        'BySelectedTypeToolStripMenuItem
        '
        Me.BySelectedTypeToolStripMenuItem.Name = "BySelectedTypeToolStripMenuItem"
        Me.BySelectedTypeToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.BySelectedTypeToolStripMenuItem.Text = "By Selected Type"
        '
        'BySelectedReferenceToolStripMenuItem
        '
        Me.BySelectedReferenceToolStripMenuItem.Name = "BySelectedReferenceToolStripMenuItem"
        Me.BySelectedReferenceToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.BySelectedReferenceToolStripMenuItem.Text = "By Selected Reference"
        '
        'BySelectedMonthToolStripMenuItem1
        '
        Me.BySelectedMonthToolStripMenuItem1.Name = "BySelectedMonthToolStripMenuItem1"
        Me.BySelectedMonthToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.BySelectedMonthToolStripMenuItem1.Text = "By Selected Month"
        '
        'ByEnteredDateToolStripMenuItem
        '
        Me.ByEnteredDateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.subAllByEnteredDate, Me.subByHandlerByDate})
        Me.ByEnteredDateToolStripMenuItem.Name = "ByEnteredDateToolStripMenuItem"
        Me.ByEnteredDateToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ByEnteredDateToolStripMenuItem.Text = "By Entered Date..."
        '
        'subAllByEnteredDate
        '
        Me.subAllByEnteredDate.Name = "subAllByEnteredDate"
        Me.subAllByEnteredDate.Size = New System.Drawing.Size(180, 22)
        Me.subAllByEnteredDate.Text = "Show All Records"
        '
        'subByHandlerByDate
        '
        Me.subByHandlerByDate.Name = "subByHandlerByDate"
        Me.subByHandlerByDate.Size = New System.Drawing.Size(180, 22)
        Me.subByHandlerByDate.Text = "By Selected User"
        '
        'ListingOfShiftsToolStripMenuItem
        '
        Me.ListingOfShiftsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllUsersToolStripMenuItem, Me.CurrentUserToolStripMenuItem1})
        Me.ListingOfShiftsToolStripMenuItem.Name = "ListingOfShiftsToolStripMenuItem"
        Me.ListingOfShiftsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ListingOfShiftsToolStripMenuItem.Text = "Shifts For..."
        '
        'AllUsersToolStripMenuItem
        '
        Me.AllUsersToolStripMenuItem.Name = "AllUsersToolStripMenuItem"
        Me.AllUsersToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AllUsersToolStripMenuItem.Text = "All Users"
        '
        'CurrentUserToolStripMenuItem1
        '
        Me.CurrentUserToolStripMenuItem1.Name = "CurrentUserToolStripMenuItem1"
        Me.CurrentUserToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.CurrentUserToolStripMenuItem1.Text = "Current User"
        '
        'ByAllAfterToolStripMenuItem
        '
        Me.ByAllAfterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowAllRecordsToolStripMenuItem1, Me.BySelectedHandlerToolStripMenuItem})
        Me.ByAllAfterToolStripMenuItem.Name = "ByAllAfterToolStripMenuItem"
        Me.ByAllAfterToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ByAllAfterToolStripMenuItem.Text = "All After Entered Date..."
        '
        'ShowAllRecordsToolStripMenuItem1
        '
        Me.ShowAllRecordsToolStripMenuItem1.Name = "ShowAllRecordsToolStripMenuItem1"
        Me.ShowAllRecordsToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ShowAllRecordsToolStripMenuItem1.Text = "Show All Records"
        '
        'BySelectedHandlerToolStripMenuItem
        '
        Me.BySelectedHandlerToolStripMenuItem.Name = "BySelectedHandlerToolStripMenuItem"
        Me.BySelectedHandlerToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.BySelectedHandlerToolStripMenuItem.Text = "By Selected User"
        '
        'ShowAllRecordsToolStripMenuItem
        '
        Me.ShowAllRecordsToolStripMenuItem.Name = "ShowAllRecordsToolStripMenuItem"
        Me.ShowAllRecordsToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ShowAllRecordsToolStripMenuItem.Text = "Show All Records"
        '
        'AllByReferenceToolStripMenuItem
        '
        Me.AllByReferenceToolStripMenuItem.Name = "AllByReferenceToolStripMenuItem"
        Me.AllByReferenceToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AllByReferenceToolStripMenuItem.Text = "All By Reference"
        '
        'cboLogSelect
        '
        Me.cboLogSelect.DropDownWidth = 150
        Me.cboLogSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLogSelect.ForeColor = System.Drawing.Color.Black
        Me.cboLogSelect.MaxDropDownItems = 25
        Me.cboLogSelect.Name = "cboLogSelect"
        Me.cboLogSelect.Size = New System.Drawing.Size(121, 22)
        '
        'cboDate
        '
        Me.cboDate.DropDownWidth = 150
        Me.cboDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDate.ForeColor = System.Drawing.Color.Black
        Me.cboDate.MaxDropDownItems = 25
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(121, 22)
        Me.cboDate.Visible = False
        '
        'MnuShoForshift
        '
        Me.MnuShoForshift.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuShoForshift.ForeColor = System.Drawing.Color.OrangeRed
        Me.MnuShoForshift.Name = "MnuShoForshift"
        Me.MnuShoForshift.Size = New System.Drawing.Size(195, 22)
        Me.MnuShoForshift.Text = "Show Entries for Selected Shift"
        Me.MnuShoForshift.Visible = False
        '
        'LogCiteTableBindingSource
        '
        Me.LogCiteTableBindingSource.DataMember = "LogCiteTable"
        Me.LogCiteTableBindingSource.DataSource = Me.DsTngReport
        '
        'DsTngReport
        '
        Me.DsTngReport.DataSetName = "DsTngReport"
        Me.DsTngReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LogCiteTableTableAdapter
        '
        Me.LogCiteTableTableAdapter.ClearBeforeFill = True
        '
        'AgencyInfoTableAdapter
        '
        Me.AgencyInfoTableAdapter.ClearBeforeFill = True
        '
        'LogTableAdapter
        '
        Me.LogTableAdapter.ClearBeforeFill = True
        '
        'DailyLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 354)
        Me.ControlBox = False
        Me.Controls.Add(Me.LogBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "DailyLog"
        Me.Text = "Officers Daily Log/Remiders"
        CType(Me.AgencyInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WELDEFENDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDailyLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.LogDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogBindingNavigator.ResumeLayout(False)
        Me.LogBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.LogCiteTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTngReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
